' Sends instrument settings to the transmitter over SerialPort1 and keeps the settings controls
' and captions in step with them. Each numeric control's ValueChanged handler scales its value to
' a whole-number form, builds an "id:value:126:" frame in the shared SettingsArray1, writes it
' only while the port is open, asserts DTR and RTS, then colours the three measurement labels red
' for a closed port or white for an open one. The read-sample buttons copy
' ReceivedRawMeasuringValue into a sample control, and that assignment fires the control's
' handler, which sends the frame. The four calibration points come from MaximumRange as 25, 60, 85
' and 100 percent. Two access-code paths reveal hidden menu buttons.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Derives four calibration concentrations from MaximumRange and sends them as settings 24 to
    ''' 27, lowest first. The same fractions are used by Update_ReadButtonLanguage, so any change to
    ''' them must be made in both places.
    ''' </summary>
    Private Sub Calculate_Transfer_ConcentrationValues()

        ' CInt rounds to the nearest integer, with halves going to the even neighbour, so a
        ' MaximumRange of 2.5 gives 2 and 3.5 gives 4.
        Range1 = CInt(MaximumRange)

        ' The floor of 1 keeps every point above zero. The display method uses a floor of 5
        ' instead, so for small ranges the sent points and the shown points differ.
        If Range1 < 1 Then Range1 = 1


        ' Every frame is "id:value:126:", built from SettingsArray1 in that order. A failing Write
        ' jumps to the Catch, so the points after it are not sent, and the error is shown.
        Try
            ' For a Range1 of 200 the four points are 50, 120, 170 and 200. These products are not
            ' rounded here, so a Range1 of 10 sends 2.5 and 8.5 as the first and third values.
            Concentration1 = (Range1 * 0.25)
            SettingsArray1 = {"24", ":", Concentration1, ":", "126", ":"}
            Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(Command)
            ' DTR and RTS are asserted after every frame in this file, not only once when the port
            ' is opened.
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            ' This is the second point, at 60 percent of the range. It uses frame id 25.
            Concentration2 = (Range1 * 0.6)
            SettingsArray1 = {"25", ":", Concentration2, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            ' This is the third point, at 85 percent of the range. It uses frame id 26.
            Concentration3 = (Range1 * 0.85)
            SettingsArray1 = {"26", ":", Concentration3, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            ' Multiplying by 1.0 makes the top point equal to Range1 itself. It uses frame id 27.
            Concentration4 = (Range1 * 1.0)
            SettingsArray1 = {"27", ":", Concentration4, ":", "126", ":"}
            Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(Command)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True


        Catch ex As Exception
            ' The exception text is appended, so the user sees the port's own reason for the
            ' failure.
            MsgBox("Cannot send to the transmitter. Original error: " & ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Sets the zero and sample button captions in the language chosen by LanguagePointerII. It
    ''' also loads the four concentration controls with the range-derived points, rounded to
    ''' integers.
    ''' </summary>
    Private Sub Update_ReadButtonLanguage()

        Dim ConcentrationPoint As Integer
        Dim RoundedMaximumRange As Integer

        RoundedMaximumRange = CInt(MaximumRange)

        ' Here the floor is 5. A MaximumRange of 3 becomes 5, and the points then come out as 1,
        ' 3, 4 and 5.
        If RoundedMaximumRange < 5 Then RoundedMaximumRange = 5

        ' LanguagePointerII is compared as a string against "1" to "6". Any other value matches no
        ' branch, so the captions and the concentration controls keep whatever they held before.
        If LanguagePointerII = "1" Then

            CMDsystemSet.Text = "Read Zero Sample"
            ' CInt rounds halves to even. For a range of 10 the points are CInt(2.5)=2, 6,
            ' CInt(8.5)=8 and 10.
            ConcentrationPoint = CInt(RoundedMaximumRange * 0.25)
            CMDreadSample1.Text = "Read Sample 1"
            ' Assigning a NumericUpDown value outside its Minimum to Maximum range throws, so
            ' NUD_Conc1 to NUD_Conc4 must allow values up to the rounded range.
            NUD_Conc1.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.6)
            CMDreadSample2.Text = "Read Sample 2"
            NUD_Conc2.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.85)
            CMDreadSample3.Text = "Read Sample 3"
            NUD_Conc3.Value = ConcentrationPoint

            ConcentrationPoint = RoundedMaximumRange
            CMDreadSample4.Text = "Read Sample 4"
            NUD_Conc4.Value = ConcentrationPoint

        End If

        ' Every language branch repeats the same point arithmetic and changes only the caption
        ' text, so a change to the fractions has to be made in all six branches.
        If LanguagePointerII = "2" Then

            CMDsystemSet.Text = "Lese Nullpunkt"
            ConcentrationPoint = CInt(RoundedMaximumRange * 0.25)
            CMDreadSample1.Text = "Lese Probe 1"
            NUD_Conc1.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.6)
            CMDreadSample2.Text = "Lese Probe 2"
            NUD_Conc2.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.85)
            CMDreadSample3.Text = "Lese Probe 3"
            NUD_Conc3.Value = ConcentrationPoint

            ConcentrationPoint = RoundedMaximumRange
            CMDreadSample4.Text = "Lese Probe 4"
            NUD_Conc4.Value = ConcentrationPoint


        End If

        If LanguagePointerII = "3" Then


            CMDsystemSet.Text = "Lecture du zéro"
            ConcentrationPoint = CInt(RoundedMaximumRange * 0.25)
            CMDreadSample1.Text = "Lire échantillon 1"
            NUD_Conc1.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.6)
            CMDreadSample2.Text = "Lire échantillon 2"
            NUD_Conc2.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.85)
            CMDreadSample3.Text = "Lire échantillon 3"
            NUD_Conc3.Value = ConcentrationPoint

            ConcentrationPoint = RoundedMaximumRange
            CMDreadSample4.Text = "Lire échantillon 4"
            NUD_Conc4.Value = ConcentrationPoint

        End If

        If LanguagePointerII = "4" Then


            CMDsystemSet.Text = "Leer muestra cero"
            ConcentrationPoint = CInt(RoundedMaximumRange * 0.25)
            CMDreadSample1.Text = "Leer muestra 1"
            NUD_Conc1.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.6)
            CMDreadSample2.Text = "Leer muestra 2"
            NUD_Conc2.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.85)
            CMDreadSample3.Text = "Leer muestra 3"
            NUD_Conc3.Value = ConcentrationPoint

            ConcentrationPoint = RoundedMaximumRange
            CMDreadSample4.Text = "Leer muestra 4"
            NUD_Conc4.Value = ConcentrationPoint

        End If

        If LanguagePointerII = "5" Then


            CMDsystemSet.Text = "Leggere punto zero"
            ConcentrationPoint = CInt(RoundedMaximumRange * 0.25)
            CMDreadSample1.Text = "Leggere campione 1"
            NUD_Conc1.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.6)
            CMDreadSample2.Text = "Leggere campione 2"
            NUD_Conc2.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.85)
            CMDreadSample3.Text = "Leggere campione 3"
            NUD_Conc3.Value = ConcentrationPoint

            ConcentrationPoint = RoundedMaximumRange
            CMDreadSample4.Text = "Leggere campione 4"
            NUD_Conc4.Value = ConcentrationPoint

        End If

        If LanguagePointerII = "6" Then


            CMDsystemSet.Text = "Lees het nulpunt"
            ConcentrationPoint = CInt(RoundedMaximumRange * 0.25)
            CMDreadSample1.Text = "lees monster 1"
            NUD_Conc1.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.6)
            CMDreadSample2.Text = "lees monster 2"
            NUD_Conc2.Value = ConcentrationPoint

            ConcentrationPoint = CInt(RoundedMaximumRange * 0.85)
            CMDreadSample3.Text = "lees monster 3"
            NUD_Conc3.Value = ConcentrationPoint

            ConcentrationPoint = RoundedMaximumRange
            CMDreadSample4.Text = "lees monster 4"
            NUD_Conc4.Value = ConcentrationPoint

        End If

    End Sub

    ''' <summary>
    ''' Sends the damping as setting 7, and shows it in LBLDamp3.
    ''' </summary>
    Private Sub NUDdamp_ValueChanged(sender As Object, e As EventArgs) Handles NUDdamp.ValueChanged
        ' Raising a value below 1 to 1 changes Value, which raises ValueChanged again. The nested
        ' call runs this handler in full before the outer call carries on.
        If NUDdamp.Value < 1 Then NUDdamp.Value = 1
        If SerialPort1.IsOpen = True Then
            ' CByte needs a value from 0 to 255, and this conversion sits outside the Try. With
            ' the floor above, the damping has to lie between 1 and 255.
            Damping = CByte(NUDdamp.Value)
            LBLDamp3.Text = Damping

            Try
                ' Damping is stored and sent only while the port is open. A change made while it
                ' is closed updates neither the Damping field nor the label.
                SettingsArray1 = {"7", ":", Damping, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        ' Every handler in this file ends with this same pair of checks. The labels turn red when
        ' the port is closed and white when it is open, even if the write before it failed.
        If SerialPort1.IsOpen = False Then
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
    ''' Sends the offset as setting 8, shifted so that the value on the wire is never negative.
    ''' </summary>
    Private Sub NUDoffset_ValueChanged(sender As Object, e As EventArgs) Handles NUDoffset.ValueChanged

        ' The -50 to 50 limits are applied on each change rather than once at start-up.
        NUDoffset.Maximum = 50
        NUDoffset.Minimum = -50
        If SerialPort1.IsOpen = True Then
            ' Adding 50 and scaling by 100 maps -50 to 50 onto 0 to 10000. An offset of -12.5
            ' becomes 3750, and an offset of 0 becomes 5000.
            Offset = (CDbl(NUDoffset.Value) + 50) * 100

            Try
                SettingsArray1 = {"8", ":", Offset, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends the gain as setting 9, scaled by 1000.
    ''' </summary>
    Private Sub NUDgain_ValueChanged(sender As Object, e As EventArgs) Handles NUDgain.ValueChanged

        If SerialPort1.IsOpen = True Then
            ' The 0.5 to 2 clamp runs only while the port is open. With the port closed, the
            ' control keeps any value its own limits allow.
            If NUDgain.Value < 0.5 Then NUDgain.Value = 0.5D
            If NUDgain.Value > 2 Then NUDgain.Value = 2
            ' The scaling turns the 0.5 to 2 range into 500 to 2000, so a gain of 1.25 is sent as
            ' 1250.
            Gain = NUDgain.Value * 1000
            Try
                SettingsArray1 = {"9", ":", Gain, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
                Gain = NUDgain.Value / 1000
            Catch ex As Exception

            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends the setpoint as setting 10, scaled by 10.
    ''' </summary>
    Private Sub NUDsetpoint_ValueChanged(sender As Object, e As EventArgs) Handles NUDsetpoint.ValueChanged

        If SerialPort1.IsOpen = True Then
            Setpoint = NUDsetpoint.Value
            ' The label shows the unscaled setpoint. The multiplication happens after this line,
            ' so only the frame carries the value times ten.
            LBLSetpt3.Text = Setpoint
            ' A setpoint of 12.3 becomes 123 on the wire.
            Setpoint = Setpoint * 10

            Try
                SettingsArray1 = {"10", ":", Setpoint, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception

            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends the hysteresis as setting 11, scaled by 100.
    ''' </summary>
    Private Sub NUDhysterese_ValueChanged(sender As Object, e As EventArgs) Handles NUDhysterese.ValueChanged
        If SerialPort1.IsOpen = True Then
            Hysterese = NUDhysterese.Value
            LBLHyst3.Text = Hysterese
            ' The label gets the raw value first, and the frame then carries it times 100, so 0.5
            ' is sent as 50.
            Hysterese = Hysterese * 100
            Try
                SettingsArray1 = {"11", ":", Hysterese, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends the lamp voltage adjustment as setting 16.
    ''' </summary>
    Private Sub NUDlampVoltage_ValueChanged(sender As Object, e As EventArgs) Handles NUDlampVoltage.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' CInt drops any fraction with rounding to even, so 7.5 is sent as 8 and 6.5 as 6.
            GainLampVoltage = CInt(NUDlampVoltage.Value)
            Try
                SettingsArray1 = {"16", ":", GainLampVoltage, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends the measuring-channel signal adjustment as setting 17. A value below 1 is raised to 1,
    ''' and the result must fit CByte.
    ''' </summary>
    Private Sub NUDadjustMeasChSignal_ValueChanged(sender As Object, e As EventArgs) Handles NUDadjustMeasChSignal.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' Raising the value to 1 raises ValueChanged again, so the nested call sends the
            ' clamped value.
            If NUDadjustMeasChSignal.Value < 1 Then NUDadjustMeasChSignal.Value = 1
            GainMeasChSignal = CByte(NUDadjustMeasChSignal.Value)
            Try
                SettingsArray1 = {"17", ":", GainMeasChSignal, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends the reference-channel signal adjustment as setting 18. It follows the same floor-of-1
    ''' and byte-size rules as the measuring channel.
    ''' </summary>
    Private Sub NUDadjustRefChSignal_ValueChanged(sender As Object, e As EventArgs) Handles NUDadjustRefChSignal.ValueChanged
        If SerialPort1.IsOpen = True Then
            If NUDadjustRefChSignal.Value < 1 Then NUDadjustRefChSignal.Value = 1
            GainRefChSignal = CByte(NUDadjustRefChSignal.Value)
            Try
                SettingsArray1 = {"18", ":", GainRefChSignal, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Sends sample 1 as setting 12, multiplied by 1000.
    ''' </summary>
    Private Sub NUDsample1_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample1.ValueChanged
        If SerialPort1.IsOpen = True Then
            ' With the 65 cap, the product can be at most 65000. A value of 12.345 is sent as
            ' 12345.
            If NUDsample1.Value > 65 Then NUDsample1.Value = 65
            Sample1 = NUDsample1.Value * 1000
            If Sample1 > 65000 Then Sample1 = 65000
            Try
                SettingsArray1 = {"12", ":", Sample1, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Asks for confirmation with ProceedText, then takes the current raw measurement as sample 1.
    ''' Answering No leaves everything unchanged.
    ''' </summary>
    Private Sub CMDreadSample1_Click(sender As Object, e As EventArgs) Handles CMDreadSample1.Click
        If MessageBox.Show(ProceedText,
                                         "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub

        ' The purple colour marks the button as read. Nothing in this file sets it back.
        CMDreadSample1.BackColor = Color.Purple
        Sample1 = ReceivedRawMeasuringValue
        ' Assigning the value raises NUDsample1_ValueChanged when the value differs. With the port
        ' open, that handler caps it at 65, overwrites Sample1 with the control value times 1000,
        ' and sends setting 12. A raw value above the control's Maximum throws here instead.
        NUDsample1.Value = Sample1

    End Sub

    ''' <summary>
    ''' Sends sample 2 as setting 13. It uses the same 65 cap and the same scaling by 1000 as sample
    ''' 1.
    ''' </summary>
    Private Sub NUDsample2_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample2.ValueChanged
        If SerialPort1.IsOpen = True Then
            If NUDsample2.Value > 65 Then NUDsample2.Value = 65
            Sample2 = NUDsample2.Value * 1000
            If Sample2 > 65000 Then Sample2 = 65000
            Try
                SettingsArray1 = {"13", ":", Sample2, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Takes the raw measurement as sample 2 after confirmation. Through NUDsample2's handler, that
    ''' also sends it.
    ''' </summary>
    Private Sub CMDreadSample2_Click(sender As Object, e As EventArgs) Handles CMDreadSample2.Click
        If MessageBox.Show(ProceedText,
                                         "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub


        CMDreadSample2.BackColor = Color.Purple
        Sample2 = ReceivedRawMeasuringValue
        NUDsample2.Value = Sample2


    End Sub

    ''' <summary>
    ''' Sends sample 3 as setting 14. It uses the same cap and scaling as the other samples.
    ''' </summary>
    Private Sub NUDsample3_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample3.ValueChanged
        If SerialPort1.IsOpen = True Then
            If NUDsample3.Value > 65 Then NUDsample3.Value = 65
            Sample3 = NUDsample3.Value * 1000
            If Sample3 > 65000 Then Sample3 = 65000
            Try
                SettingsArray1 = {"14", ":", Sample3, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Takes the raw measurement as sample 3 after confirmation. Through NUDsample3's handler, that
    ''' also sends it.
    ''' </summary>
    Private Sub CMDreadSample3_Click(sender As Object, e As EventArgs) Handles CMDreadSample3.Click
        If MessageBox.Show(ProceedText,
                                         "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub


        CMDreadSample3.BackColor = Color.Purple
        Sample3 = ReceivedRawMeasuringValue
        NUDsample3.Value = Sample3


    End Sub

    ''' <summary>
    ''' Sends sample 4 as setting 15. It uses the same cap and scaling as the other samples.
    ''' </summary>
    Private Sub NUDsample4_ValueChanged(sender As Object, e As EventArgs) Handles NUDsample4.ValueChanged
        If SerialPort1.IsOpen = True Then
            If NUDsample4.Value > 65 Then NUDsample4.Value = 65
            Sample4 = NUDsample4.Value * 1000
            If Sample4 > 65000 Then Sample4 = 65000
            Try
                SettingsArray1 = {"15", ":", Sample4, ":", "126", ":"}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
            End Try
        End If


        If SerialPort1.IsOpen = False Then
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
    ''' Takes the raw measurement as sample 4 after confirmation. Through NUDsample4's handler, that
    ''' also sends it.
    ''' </summary>
    Private Sub CMDreadSample4_Click(sender As Object, e As EventArgs) Handles CMDreadSample4.Click
        If MessageBox.Show(ProceedText,
                                         "", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then Exit Sub


        CMDreadSample4.BackColor = Color.Purple
        Sample4 = ReceivedRawMeasuringValue
        NUDsample4.Value = Sample4

    End Sub

    ''' <summary>
    ''' Checks the typed access code when Enter is pressed. The shorter code reveals the calibration
    ''' menu button, and the longer code reveals it together with the hardware settings button.
    ''' </summary>
    Public Sub TBXfactoryAccessCode_KeyDown(sender As Object, e As KeyEventArgs) Handles TBXfactoryAccessCode.KeyDown
        ' Passwort is copied from the box only on Enter. Both comparisons still run on every key
        ' press, against whatever Passwort last held.
        If (e.KeyCode = Keys.Enter) Then Passwort = TBXfactoryAccessCode.Text
        ' A match clears both the box and Passwort, so the comparison below cannot match in the
        ' same call.
        If Passwort = "1212" Then

            CMDcalMenu.Show()
            TBXfactoryAccessCode.Text = ""
            Passwort = ""

        End If

        ' This code shows both buttons. Nothing here hides them again.
        If Passwort = "101010" Then

            CMDcalMenu.Show()
            CMDhardwareSettings.Show()
            TBXfactoryAccessCode.Text = ""
            Passwort = ""


        End If

    End Sub

    ''' <summary>
    ''' Applies the same two access codes from a button click. Here the text is read straight away,
    ''' with no Enter key needed.
    ''' </summary>
    Private Sub CMDfactoryAccess_Click(sender As Object, e As EventArgs) Handles CMDfactoryAccess.Click
        Passwort = TBXfactoryAccessCode.Text
        If Passwort = "1212" Then

            CMDcalMenu.Show()
            TBXfactoryAccessCode.Text = ""
            Passwort = ""

        End If

        If Passwort = "101010" Then

            CMDcalMenu.Show()
            CMDhardwareSettings.Show()
            TBXfactoryAccessCode.Text = ""
            Passwort = ""


        End If
    End Sub


End Class
