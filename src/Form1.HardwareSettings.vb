' Sends hardware settings and test commands to a transmitter over SerialPort1 whenever the user
' changes a control on the form. Each sending handler fills the shared SettingsArray1 with a
' command number, a value and 126, separated by colons, joins its six elements in order, writes
' the result to the port and then sets DTR and RTS. Most handlers then recolour the three result
' labels: red when the port is closed and white when it is open. The closing handler sends command
' 38 before the window goes. Several handlers change other checkboxes, which raises those boxes'
' own CheckedChanged handlers and so sends further commands.
Imports System.IO.Ports 'added to use USB port

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before the form closes and either sends command 38 with value 1 and lets the close go
    ''' ahead, or cancels the close when the user declines.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim Command As String
        ' Value carried by command 38 on every path that lets the form close.
        Dim EndCalibration As Byte = 1

        ' The equals test binds tighter than Or, so this reads as MarkerDataSafed Or
        ' (MarkerDataTransfered = 1); either condition skips the exit question.
        If MarkerDataSafed Or MarkerDataTransfered = 1 Then
            ' Exceptions from building or writing the command are ignored here, so a closed or
            ' failed port never stops the form from closing.
            Try
                ' SettingsArray1 is shared by every handler in the form and is rebuilt in full
                ' before each send, so no earlier command's values leak into this one.
                SettingsArray1 = {"38", ":", EndCalibration, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        Else
            ' Yes sends the same command 38 as above and lets the close continue; any other answer
            ' keeps the form open.
            If MsgBox(ExitText, MsgBoxStyle.YesNo, Text) = MsgBoxResult.Yes Then
                Try
                    SettingsArray1 = {"38", ":", EndCalibration, ":", "126", ":"}
                    Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                    SerialPort1.Write(Command)
                    SerialPort1.DtrEnable = True
                    SerialPort1.RtsEnable = True
                Catch ex As Exception
                End Try
            Else
                ' Cancelling keeps the form open, and nothing is sent on this path.
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets MarkerSystemFailORcleaning to 0 when this button becomes checked and reports the marker
    ''' to the transmitter as command 39.
    ''' </summary>
    Private Sub RDBSysFail_CheckedChanged(sender As Object, e As EventArgs) Handles RDBSysFail.CheckedChanged
        If RDBSysFail.Checked = True Then
            TLPcleaningParameter.Hide()
            ' 0 selects the system-fail choice; the cleaning button's handler sets 1, and the
            ' cleaning parameters are hidden to match.
            MarkerSystemFailORcleaning = 0
        End If

        ' This part also runs when the button is unchecked and sends whatever the marker holds at
        ' that moment, so switching between the two buttons can send command 39 twice.
        If SerialPort1.IsOpen = True Then
            Try
                Dim Command As String
                SettingsArray1 = {"39", ":", MarkerSystemFailORcleaning, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        ' The label colour is decided after the send attempt, so it shows the port state at the
        ' end of the handler.
        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the system-fail handler: marks cleaning with 1, shows the cleaning parameters and
    ''' sends command 39.
    ''' </summary>
    Private Sub RDBcleaning_CheckedChanged(sender As Object, e As EventArgs) Handles RDBcleaning.CheckedChanged
        If RDBcleaning.Checked = True Then
            TLPcleaningParameter.Show()
            MarkerSystemFailORcleaning = 1
        End If

        If SerialPort1.IsOpen = True Then
            Try
                Dim Command As String
                SettingsArray1 = {"39", ":", MarkerSystemFailORcleaning, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sends the cleaning interval as command 40 while the port is open.
    ''' </summary>
    Private Sub NUDcleaningIntervall_ValueChanged(sender As Object, e As EventArgs) Handles NUDcleaningIntervall.ValueChanged
        '----this var conversion can also be in sending procedure, but this is clearer
        If SerialPort1.IsOpen = True Then
            ' The field is updated only when the port is open; with a closed port CleaningInterval
            ' keeps its earlier value even though the control has changed.
            CleaningInterval = NUDcleaningIntervall.Value

            Try
                Dim Command As String
                SettingsArray1 = {"40", ":", CleaningInterval, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sends the cleaning duration as command 41; as with the interval, CleaningDuration changes
    ''' only while the port is open.
    ''' </summary>
    Private Sub NUDcleaningDuration_ValueChanged(sender As Object, e As EventArgs) Handles NUDcleaningDuration.ValueChanged
        '----this var conversion can also be in sending procedure, but this is clearer
        If SerialPort1.IsOpen = True Then
            CleaningDuration = NUDcleaningDuration.Value

            Try
                Dim Command As String
                SettingsArray1 = {"41", ":", CleaningDuration, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sends the cleaning delay as command 42; CleaningDelay changes only while the port is open.
    ''' </summary>
    Private Sub NUDcleaningDelay_ValueChanged(sender As Object, e As EventArgs) Handles NUDcleaningDelay.ValueChanged
        '----this var conversion can also be in sending procedure, but this is clearer
        If SerialPort1.IsOpen = True Then
            CleaningDelay = NUDcleaningDelay.Value

            Try
                Dim Command As String
                SettingsArray1 = {"42", ":", CleaningDelay, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Switches analogue output test mode on or off and reports it as command 31.
    ''' </summary>
    Private Sub ChBX_AOtest_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_AOtest.CheckedChanged
        If ChBX_AOtest.Checked = True Then
            NUD_AOtestValue.Show()
        Else
            NUD_AOtestValue.Hide()
        End If

        ' Test mode and the 4 mA and 20 mA calibration boxes exclude each other, so those boxes
        ' are cleared and the span and zero inputs hidden when testing starts.
        If ChBX_AOtest.Checked = True Then
            CBXsetAO_4mA.Checked = False
            CBXsetAO_20mA.Checked = False
            NUD_AOspan.Hide()
            NUD_AOzero.Hide()
        End If

        If SerialPort1.IsOpen = True Then

            If ChBX_AOtest.Checked = True Then
                ' Command 31 carries 8 for test mode and 0 for leaving it; AOcalPointer is only
                ' changed while the port is open.
                AOcalPointer = 8
            Else
                AOcalPointer = 0
            End If

            Try
                Dim Command As String
                SettingsArray1 = {"31", ":", AOcalPointer, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sends the test output value from NUD_AOtestValue as command 43; AOtestValue changes only
    ''' while the port is open.
    ''' </summary>
    Private Sub NUD_AOtestValue_ValueChanged(sender As Object, e As EventArgs) Handles NUD_AOtestValue.ValueChanged
        '----this var conversion can also be in sending procedure, but this is clearer
        If SerialPort1.IsOpen = True Then

            AOtestValue = NUD_AOtestValue.Value

            Try
                Dim Command As String
                SettingsArray1 = {"43", ":", AOtestValue, ":", "126", ":"}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)


                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Asks for confirmation and then sends command 44 with value 1; answering No returns before
    ''' anything is sent.
    ''' </summary>
    Private Sub CMDeraseEEprom_Click(sender As Object, e As EventArgs) Handles CMDeraseEEprom.Click
        If MessageBox.Show(ProceedText, "", MessageBoxButtons.YesNo) = DialogResult.No Then
            Exit Sub
        End If

        If SerialPort1.IsOpen = True Then
            Dim EEpromErase As Byte = 1
            Dim Command As String

            ' Unlike the other sending handlers, a failure here is shown to the user with the
            ' exception message instead of being ignored.
            Try
                SettingsArray1 = {"44", ":", EEpromErase, ":", "126", ":"} 'EEpromErase
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                MsgBox("Cannot send to the transmitter. Original error: " & ex.Message)
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Switches the view to the hardware test group by hiding GroupBox1 and GroupBox4 and showing
    ''' GroupBox6, and clears the 4 mA and 20 mA boxes.
    ''' </summary>
    Private Sub CMDhardwareTest_Click(sender As Object, e As EventArgs) Handles CMDhardwareTest.Click
        GroupBox1.Hide()
        GroupBox4.Hide()
        GroupBox6.Show()
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
    End Sub

    ''' <summary>
    ''' Returns from the hardware test view to the settings groups and clears every test checkbox.
    ''' </summary>
    Private Sub CMDreturnHardwareSettings_Click(sender As Object, e As EventArgs) Handles CMDreturnHardwareSettings.Click
        GroupBox6.Hide()
        GroupBox1.Show()
        GroupBox4.Show()

        ' Clearing a box that was checked raises its CheckedChanged handler, so with an open port
        ' this sends command 31 with 0 and, for each relay box that was checked, command 45 or 46
        ' with 3.
        ChBX_AOtest.Checked = False
        ChBX_Rel_1_on.Checked = False
        ChBX_Rel_1_off.Checked = False
        ChBX_Rel_2_on.Checked = False
        ChBX_Rel_2_off.Checked = False
    End Sub

    ''' <summary>
    ''' Sets relay 1 on for testing with command 45 value 1, or releases it with value 3 when the
    ''' box is cleared; the on and off boxes are kept mutually exclusive.
    ''' </summary>
    Private Sub ChBX_Rel_1_on_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_1_on.CheckedChanged
        If SerialPort1.IsOpen = True Then

            ' TestValue is 1 when the box is checked and 3 when it is not; the two tests cover
            ' both states, so the byte's default of 0 is never sent from here.
            Dim TestValue As Byte
            If ChBX_Rel_1_on.Checked = True Then
                ' If the off box was checked, clearing it runs its handler first, which sends 45
                ' with 3; this handler then sends 45 with 1, so the last command for relay 1 is
                ' "on".
                ChBX_Rel_1_off.Checked = False
                TestValue = 1
            End If

            If ChBX_Rel_1_on.Checked = False Then
                TestValue = 3
            End If

            Try
                Dim Command As String
                SettingsArray1 = {"45", ":", TestValue, ":", "126", ":"} 'move rel 1 on
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sets relay 1 off with command 45 value 0, or value 3 when the box is cleared.
    ''' </summary>
    Private Sub ChBX_Rel_1_off_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_1_off.CheckedChanged
        If SerialPort1.IsOpen = True Then

            Dim TestValue As Byte
            If ChBX_Rel_1_off.Checked = True Then
                ' Clearing a checked on box first runs its handler, which sends 45 with 3, before
                ' this handler sends 45 with 0.
                ChBX_Rel_1_on.Checked = False
                TestValue = 0
            End If

            If ChBX_Rel_1_off.Checked = False Then
                TestValue = 3
            End If

            Try
                Dim Command As String
                SettingsArray1 = {"45", ":", TestValue, ":", "126", ":"} 'move rel 1 off
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as relay 1 but for relay 2 with command 46: 1 for on, 3 when cleared.
    ''' </summary>
    Private Sub ChBX_Rel_2_on_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_2_on.CheckedChanged
        If SerialPort1.IsOpen = True Then

            Dim TestValue As Byte
            If ChBX_Rel_2_on.Checked = True Then
                ' Clearing a checked off box first sends 46 with 3 from its handler; the 46 with 1
                ' sent below then comes last.
                ChBX_Rel_2_off.Checked = False
                TestValue = 1
            End If

            If ChBX_Rel_2_on.Checked = False Then
                TestValue = 3
            End If

            Try
                Dim Command As String
                SettingsArray1 = {"46", ":", TestValue, ":", "126", ":"} 'move rel 2 on
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sets relay 2 off with command 46 value 0, or value 3 when the box is cleared.
    ''' </summary>
    Private Sub ChBX_Rel_2_off_CheckedChanged(sender As Object, e As EventArgs) Handles ChBX_Rel_2_off.CheckedChanged
        If SerialPort1.IsOpen = True Then

            Dim TestValue As Byte
            If ChBX_Rel_2_off.Checked = True Then
                ' As with relay 1, clearing a checked on box sends 46 with 3 from its handler
                ' before this handler sends 46 with 0.
                ChBX_Rel_2_on.Checked = False
                TestValue = 0
            End If

            If ChBX_Rel_2_off.Checked = False Then
                TestValue = 3
            End If

            Try
                Dim Command As String
                SettingsArray1 = {"46", ":", TestValue, ":", "126", ":"} 'move rel 2 off
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If

        If Not SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If

        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Sends concentration 1 as command 24, scaled by ten; there is no IsOpen check or label
    ''' colouring here, so with a closed port the write throws and the exception is ignored.
    ''' </summary>
    Private Sub NUD_Conc1_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Conc1.ValueChanged
        Try
            Concentration1 = NUD_Conc1.Value
            ' The value goes out as ten times the control value, for example a control value of 12
            ' is sent as 120.
            Concentration1 *= 10

            Dim Command As String
            SettingsArray1 = {"24", ":", Concentration1, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True
        Catch ex As Exception
        End Try

        ' Undone after the Try block, so it runs even when the write fails; in the example above
        ' the field holds 12 again.
        Concentration1 /= 10
    End Sub

    ''' <summary>
    ''' Same as concentration 1 but as command 25: scaled by ten for sending, restored afterwards,
    ''' and no port check.
    ''' </summary>
    Private Sub NUD_Conc2_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Conc2.ValueChanged
        Try
            Concentration2 = NUD_Conc2.Value
            Concentration2 *= 10

            Dim Command As String
            SettingsArray1 = {"25", ":", Concentration2, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True
        Catch ex As Exception
        End Try

        ' Runs whether or not the send succeeded, so Concentration2 again matches the control
        ' value.
        Concentration2 /= 10
    End Sub

    ''' <summary>
    ''' Concentration 3 sent as command 26 with the same scale-by-ten and restore steps.
    ''' </summary>
    Private Sub NUD_Conc3_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Conc3.ValueChanged
        Try
            Concentration3 = NUD_Conc3.Value
            Concentration3 *= 10

            Dim Command As String
            SettingsArray1 = {"26", ":", Concentration3, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True
        Catch ex As Exception
        End Try

        ' Restores the unscaled value after every attempt, successful or not.
        Concentration3 /= 10
    End Sub

    ''' <summary>
    ''' Concentration 4 sent as command 27 with the same scale-by-ten and restore steps.
    ''' </summary>
    Private Sub NUD_Conc4_ValueChanged(sender As Object, e As EventArgs) Handles NUD_Conc4.ValueChanged
        Try
            Concentration4 = NUD_Conc4.Value
            Concentration4 *= 10

            Dim Command As String
            SettingsArray1 = {"27", ":", Concentration4, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)

            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True
        Catch ex As Exception
        End Try

        ' Restores the unscaled value after every attempt, successful or not.
        Concentration4 /= 10
    End Sub

    ''' <summary>
    ''' Has no body, so clicking this label does nothing.
    ''' </summary>
    Private Sub LBL_SampleConc_Click(sender As Object, e As EventArgs) Handles LBL_SampleConc.Click

    End Sub

    ''' <summary>
    ''' Has no body, so clicking this label does nothing.
    ''' </summary>
    Private Sub LBL_ReceiveData_Click(sender As Object, e As EventArgs) Handles LBL_ReceiveData.Click

    End Sub

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Releases the designer's component container when disposing explicitly; base disposal sits in
    ''' Finally so it still runs if disposing the components throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
