' Saves the instrument settings shown on the form to a colon-separated text file, reads such a
' file back into the controls, and sends mode and error-output choices to the device over
' SerialPort1. Saving turns option buttons into 0/1 flags, builds a 40-value field list in
' SettingsArray1 and writes it through TBXsettings. Reading splits the file text on colons and
' assigns the fields back by position, so both methods must keep the same field order.
' SettingsArray1 is also shared scratch: the serial handlers overwrite it with short frames of the
' form code:value:126:. Each serial handler sends only while the port is open, and colors the
' result labels red when the port is closed and white when it is open.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Flags are read from the controls first because the field list stores them as 0/1 numbers
    ''' rather than as Checked states. TBXsettings serves only as a staging buffer and is cleared
    ''' again at the end.
    ''' </summary>
    Private Sub CMDsafeToFile_Click(sender As Object, e As EventArgs) Handles CMDsafeToFile.Click
        TBXsettings.Clear()

        ' Each flag becomes 1 when its control is checked and 0 otherwise. RDB7 belongs to the 22
        ' mA button and RDB8 to the 20 mA button, and the reader maps them back the same way.
        If RDBSingleWavelenght.Checked = True Then RDB1 = 1 Else RDB1 = 0
        If RDBdualWavelength.Checked = True Then RDB2 = 1 Else RDB2 = 0
        If RDBscatteredLight.Checked = True Then RDB3 = 1 Else RDB3 = 0
        If RDB_0to20.Checked = True Then RDB4 = 1 Else RDB4 = 0
        If RDB_4to20.Checked = True Then RDB5 = 1 Else RDB5 = 0
        If RDB_AOonError2mA.Checked = True Then RDB6 = 1 Else RDB6 = 0
        If RDB_AOonError20mA.Checked = True Then RDB8 = 1 Else RDB8 = 0
        If RDB_AOonError22mA.Checked = True Then RDB7 = 1 Else RDB7 = 0
        If CHBXmeasureAU.Checked = True Then CHBX1 = 1 Else CHBX1 = 0
        If CHBXmeasureTransmission.Checked = True Then CHBX2 = 1 Else CHBX2 = 0
        If RDBcleaning.Checked = True Then MarkerSystemFailORcleaning = 1 Else MarkerSystemFailORcleaning = 0
        ' This assignment decides the stored marker: 0 when RDBSysFail is checked and 1 otherwise,
        ' whatever the cleaning button shows.
        If RDBSysFail.Checked = True Then MarkerSystemFailORcleaning = 0 Else MarkerSystemFailORcleaning = 1

        ' Values sit at even indices and ":" at odd ones, 80 elements for 40 fields, so field k
        ' lands at index 2k and becomes Settings(k) when read back. A new field must be added at
        ' the same position here, in the concatenation below and in CMDreadFromFile_Click. The
        ' measuring-unit text must hold no colon, or every later field shifts by one on reading.
        SettingsArray1 = {NUDsetMaxRange.Value, ":", TBXmeasuringUnit.Text, ":", NUDdamp.Value, ":", NUDoffset.Value, ":", NUDgain.Value, ":", NUDsetpoint.Value,
            ":", NUDhysterese.Value, ":", NUDadjustMeasChSignal.Value, ":", NUDadjustRefChSignal.Value,
             ":", NUDlampVoltage.Value, ":", NUD_AOzero.Value, ":", NUD_AOspan.Value, ":", RefChannelZeroSignal, ":", MeasChannelZeroSignal, ":",
            RefChDarkCurrent, ":", MeasChDarkCurrent, ":", RDB1, ":", RDB2, ":", RDB3, ":", RDB4, ":", RDB5, ":", RDB6, ":", RDB7, ":", NUDsetRange.Value,
           ":", CHBX1, ":", NUDsample1.Value, ":", NUDsample2.Value, ":", NUDsample3.Value, ":", NUDsample4.Value, ":", MaxRangeInAU, ":", CHBX2, ":",
           MarkerSystemFailORcleaning, ":", NUDcleaningIntervall.Value, ":", NUDcleaningDuration.Value, ":", NUDcleaningDelay.Value, ":", RDB8, ":",
           NUD_Conc1.Value, ":", NUD_Conc2.Value, ":", NUD_Conc3.Value, ":", NUD_Conc4.Value, ":"}

        TBXsettings.Clear()

        ' Joins all 80 elements, so the text ends with a colon; for example, a maximum range of
        ' 100 and unit FNU make it start "100:FNU:". Elements added to the array without extending
        ' this chain are left out of the file.
        TBXsettings.Text = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5) & SettingsArray1(6) & SettingsArray1(7) & SettingsArray1(8) & SettingsArray1(9) & SettingsArray1(10) & SettingsArray1(11) & SettingsArray1(12) & SettingsArray1(13) & SettingsArray1(14) & SettingsArray1(15) & SettingsArray1(16) & SettingsArray1(17) & SettingsArray1(18) & SettingsArray1(19) & SettingsArray1(20) & SettingsArray1(21) & SettingsArray1(22) & SettingsArray1(23) & SettingsArray1(24) & SettingsArray1(25) & SettingsArray1(26) & SettingsArray1(27) & SettingsArray1(28) & SettingsArray1(29) & SettingsArray1(30) & SettingsArray1(31) & SettingsArray1(32) & SettingsArray1(33) & SettingsArray1(34) & SettingsArray1(35) & SettingsArray1(36) & SettingsArray1(37) & SettingsArray1(38) & SettingsArray1(39) & SettingsArray1(40) & SettingsArray1(41) & SettingsArray1(42) & SettingsArray1(43) & SettingsArray1(44) & SettingsArray1(45) & SettingsArray1(46) & SettingsArray1(47) & SettingsArray1(48) & SettingsArray1(49) & SettingsArray1(50) & SettingsArray1(51) & SettingsArray1(52) & SettingsArray1(53) & SettingsArray1(54) & SettingsArray1(55) & SettingsArray1(56) & SettingsArray1(57) & SettingsArray1(58) & SettingsArray1(59) & SettingsArray1(60) & SettingsArray1(61) & SettingsArray1(62) & SettingsArray1(63) & SettingsArray1(64) & SettingsArray1(65) & SettingsArray1(66) & SettingsArray1(67) & SettingsArray1(68) & SettingsArray1(69) & SettingsArray1(70) & SettingsArray1(71) & SettingsArray1(72) & SettingsArray1(73) & SettingsArray1(74) & SettingsArray1(75) & SettingsArray1(76) & SettingsArray1(77) & SettingsArray1(78) & SettingsArray1(79)

        Try
            ' The dialog opens in this folder and offers .txt files only, and the empty FileName
            ' makes the user type or pick a name each time.
            SaveFileDialog1.InitialDirectory = "C:\Cylenix_TURBIsmart\"
            SaveFileDialog1.Filter = "ConfigFiles |*.txt"
            SaveFileDialog1.FilterIndex = 1
            SaveFileDialog1.FileName = ""

            ' A cancelled dialog writes nothing and leaves the settings unsaved.
            If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Try

            Dim Konfigdatei As String

            Konfigdatei = SaveFileDialog1.FileName

            ' Passing False overwrites an existing file instead of appending, so a saved file
            ' holds only this one settings record.
            My.Computer.FileSystem.WriteAllText(Konfigdatei, TBXsettings.Text, False)
            ' Set only after the write returned without an exception, so a cancelled or failed
            ' save leaves the marker unchanged.
            MarkerDataSafed = 1

        Catch ex As Exception
            ' Any error from the dialog or the write is reported here, and the method still goes
            ' on to clear the buffer.
            MsgBox("Cannot write file to disk. Original error: " & ex.Message)
        End Try

        TBXsettings.Clear()

    End Sub

    ''' <summary>
    ''' Loads a file saved by CMDsafeToFile_Click, pushes the values into the controls and state
    ''' variables, and then sends the maximum AU range to the device. That send runs whenever the
    ''' dialog returned OK, even when the read failed.
    ''' </summary>
    Private Sub CMDreadFromFile_Click(sender As Object, e As EventArgs) Handles CMDreadFromFile.Click

        TBXsettings.Clear()

        OpenFileDialog1.InitialDirectory = "C:\Cylenix_TURBIsmart\"
        OpenFileDialog1.Filter = "ConfigFiles |*.txt"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.FileName = ""
        Dim data As String
        Dim Settings() As String
        Dim SettingsFile As IO.Stream = Nothing
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try

                ' The stream from OpenFile serves only as a check that the file could be opened.
                ' The text itself is read again by name, and the stream is closed in Finally.
                SettingsFile = OpenFileDialog1.OpenFile
                If SettingsFile IsNot Nothing Then

                    TBXsettings.Text = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)

                End If
            Catch Ex As Exception

                MsgBox("Cannot read file from disk. Original error: " & Ex.Message)

            Finally

                If SettingsFile IsNot Nothing Then

                    SettingsFile.Close()

                End If
                ' Parsing sits in Finally, so it runs after a successful read and after a failed
                ' one alike. The trailing colon written by the save gives Split one extra empty
                ' element at index 40, which is never read.
                data = TBXsettings.Text
                Settings = Split(data, ":")

                ' A file with fewer than 40 fields, or a text left empty by a failed read, is
                ' reported, and the fields read up to there keep their new values.
                Try
                    ' Strings are converted implicitly to the control and variable types. A value
                    ' outside a NumericUpDown's Minimum to Maximum range, or text that is not a
                    ' number, throws and stops the assignments at that field.
                    NUDsetMaxRange.Value = Settings(0)
                    TBXmeasuringUnit.Text = Settings(1)
                    NUDdamp.Value = Settings(2)
                    NUDoffset.Value = Settings(3)
                    NUDgain.Value = Settings(4)
                    NUDsetpoint.Value = Settings(5)
                    NUDhysterese.Value = Settings(6)
                    NUDadjustMeasChSignal.Value = Settings(7)
                    NUDadjustRefChSignal.Value = Settings(8)
                    NUDlampVoltage.Value = Settings(9)
                    NUD_AOzero.Value = Settings(10)
                    NUD_AOspan.Value = Settings(11)
                    RefChannelZeroSignal = Settings(12)
                    MeasChannelZeroSignal = Settings(13)
                    RefChDarkCurrent = Settings(14)
                    MeasChDarkCurrent = Settings(15)

                    ' Flags come back as the stored numbers; the checked states are set from them
                    ' further down, after all fields have been read.
                    RDB1 = Settings(16)
                    RDB2 = Settings(17)
                    RDB3 = Settings(18)
                    RDB4 = Settings(19)
                    RDB5 = Settings(20)
                    RDB6 = Settings(21)
                    RDB7 = Settings(22)
                    NUDsetRange.Value = Settings(23)
                    CHBX1 = Settings(24)
                    NUDsample1.Value = Settings(25)
                    NUDsample2.Value = Settings(26)
                    NUDsample3.Value = Settings(27)
                    NUDsample4.Value = Settings(28)
                    MaxRangeInAU = Settings(29)
                    CHBX2 = Settings(30)
                    MarkerSystemFailORcleaning = Settings(31)
                    NUDcleaningIntervall.Value = Settings(32)
                    NUDcleaningDuration.Value = Settings(33)
                    NUDcleaningDelay.Value = Settings(34)
                    RDB8 = Settings(35)
                    NUD_Conc1.Value = Settings(36)
                    NUD_Conc2.Value = Settings(37)
                    NUD_Conc3.Value = Settings(38)
                    NUD_Conc4.Value = Settings(39)

                    ' The zero signals and dark currents have no input control, so these labels
                    ' are the only display of the loaded values.
                    LBLrefSignalRefsCh.Text = "Ref. Signal Reference Ch.: " & RefChannelZeroSignal
                    LBLrefSignalMeasCh.Text = "Ref. Signal Measuring Ch.: " & MeasChannelZeroSignal
                    LBLdarkCurrentCh2.Text = "Dark Current Ref. Ch.: " & RefChDarkCurrent
                    LBLdarkCurrentCh1.Text = "Dark Current Meas. Ch.: " & MeasChDarkCurrent

                    ' Setting Checked raises the matching CheckedChanged handler, so with the port
                    ' open, loading a file also sends the measuring mode and the error-output
                    ' current to the device.
                    If RDB1 = 1 Then RDBSingleWavelenght.Checked = True Else RDBSingleWavelenght.Checked = False
                    If RDB2 = 1 Then RDBdualWavelength.Checked = True Else RDBdualWavelength.Checked = False
                    If RDB3 = 1 Then RDBscatteredLight.Checked = True Else RDBscatteredLight.Checked = False
                    If RDB4 = 1 Then RDB_0to20.Checked = True Else RDB_0to20.Checked = False
                    If RDB5 = 1 Then RDB_4to20.Checked = True Else RDB_4to20.Checked = False
                    If RDB6 = 1 Then RDB_AOonError2mA.Checked = True Else RDB_AOonError2mA.Checked = False
                    If RDB8 = 1 Then RDB_AOonError20mA.Checked = True Else RDB_AOonError20mA.Checked = False
                    If RDB7 = 1 Then RDB_AOonError22mA.Checked = True Else RDB_AOonError22mA.Checked = False
                    If CHBX1 = 1 Then CHBXmeasureAU.Checked = True Else CHBXmeasureAU.Checked = False
                    If CHBX2 = 1 Then CHBXmeasureTransmission.Checked = True Else CHBXmeasureTransmission.Checked = False
                    ' Taken together with the next line: marker 0 checks RDBSysFail, clears
                    ' RDBcleaning and hides the cleaning panel, and marker 1 checks RDBcleaning
                    ' and shows the panel. Any other value leaves RDBcleaning cleared and the
                    ' panel hidden, because the next line hides it again.
                    If MarkerSystemFailORcleaning = 0 Then RDBSysFail.Checked = True : TLPcleaningParameter.Hide() Else RDBcleaning.Checked = False : TLPcleaningParameter.Show()
                    If MarkerSystemFailORcleaning = 1 Then RDBcleaning.Checked = True : TLPcleaningParameter.Show() Else RDBcleaning.Checked = False : TLPcleaningParameter.Hide()
                Catch Ex As Exception
                    MsgBox("Cannot read file from disk. Original error: " & Ex.Message)
                End Try

            End Try

            Dim Command As String
            Try

                ' The frame is a command code, a value and the fixed field 126, each followed by a
                ' colon; with MaxRangeInAU = 2 the text sent is "32:2:126:".
                SettingsArray1 = {32, ":", MaxRangeInAU, ":", 126, ":"}
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                ' When the port is closed, Write throws, the empty Catch swallows it and the label
                ' update below is skipped. LBLmaxRangeAU therefore shows the new range only after
                ' a successful send.
                SerialPort1.Write(Command)
                ' DTR and RTS are switched on after the write and stay on; every command sender in
                ' this file does the same.
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

                LBLmaxRangeAU.Text = MaxRangeInAU

            Catch ex As Exception

            End Try

        End If

    End Sub

    ''' <summary>
    ''' With the port open, checking this button selects mode 1, shows the AU and transmission
    ''' controls and sends "29:1:126:". CheckedChanged also fires when the button is cleared, and
    ''' then MeasuringMode keeps its earlier value, which is sent again.
    ''' </summary>
    Private Sub RDBSingleWavelenght_CheckedChanged(sender As Object, e As EventArgs) Handles RDBSingleWavelenght.CheckedChanged

        If SerialPort1.IsOpen = True Then

            If RDBSingleWavelenght.Checked = True Then

                MeasuringMode = 1

                CMDsystemSet.Show()
                TableLayoutPanel3.Show()
                CHBXmeasureAU.Show()
                TableLayoutPanel8.Show()
                CHBXmeasureTransmission.Show()
                LBLmaxRangeAU.Show()
                LBLmaxRangeInAU.Show()

            End If

            ' The send happens on both check and uncheck events. Errors from Write are ignored, so
            ' a failed send leaves no trace on the form.
            Try

                SettingsArray1 = {29, ":", MeasuringMode, ":", 126, ":"}
                Dim Command As String
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try

        End If

        ' Colors the result labels red while the port is closed and white while it is open, so the
        ' display shows the connection state after any mode change. With the port closed, nothing
        ' else in this handler runs.
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Drawing.Color.Red
            LBLmeasuringResult2AU.BackColor = Drawing.Color.Red
            LBLUnitDisplay.BackColor = Drawing.Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Drawing.Color.White
            LBLmeasuringResult2AU.BackColor = Drawing.Color.White
            LBLUnitDisplay.BackColor = Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' Mode 2 keeps the AU option but hides TableLayoutPanel8 and clears the transmission check
    ''' box, so transmission cannot stay selected in this mode.
    ''' </summary>
    Private Sub RDBdualWavelength_CheckedChanged(sender As Object, e As EventArgs) Handles RDBdualWavelength.CheckedChanged

        If SerialPort1.IsOpen = True Then

            If RDBdualWavelength.Checked = True Then

                MeasuringMode = 2

                CHBXmeasureAU.Show()

                CMDsystemSet.Show()
                TableLayoutPanel3.Show()
                TableLayoutPanel8.Hide()
                LBLmaxRangeAU.Show()
                LBLmaxRangeInAU.Show()
                CHBXmeasureTransmission.Checked = False

            End If

            Try

                SettingsArray1 = {29, ":", MeasuringMode, ":", 126, ":"}
                Dim Command As String
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try

        End If

        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Drawing.Color.Red
            LBLmeasuringResult2AU.BackColor = Drawing.Color.Red
            LBLUnitDisplay.BackColor = Drawing.Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Drawing.Color.White
            LBLmeasuringResult2AU.BackColor = Drawing.Color.White
            LBLUnitDisplay.BackColor = Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' Mode 3 hides the AU panel, its result label and the maximum-range labels, and clears both
    ''' the AU and transmission check boxes. Only the primary result and its unit stay visible.
    ''' </summary>
    Private Sub RDBscatteredLight_CheckedChanged(sender As Object, e As EventArgs) Handles RDBscatteredLight.CheckedChanged

        If SerialPort1.IsOpen = True Then

            If RDBscatteredLight.Checked = True Then

                MeasuringMode = 3

                CHBXmeasureAU.Checked = False
                CMDsystemSet.Show()
                TableLayoutPanel3.Hide()

                TableLayoutPanel8.Hide()
                CHBXmeasureTransmission.Checked = False
                CHBXmeasureAU.Checked = False

                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()

                LBLmaxRangeAU.Hide()
                LBLmaxRangeInAU.Hide()

            End If

            Try

                SettingsArray1 = {29, ":", MeasuringMode, ":", 126, ":"}
                Dim Command As String
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try

        End If

        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Drawing.Color.Red
            LBLmeasuringResult2AU.BackColor = Drawing.Color.Red
            LBLUnitDisplay.BackColor = Drawing.Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Drawing.Color.White
            LBLmeasuringResult2AU.BackColor = Drawing.Color.White
            LBLUnitDisplay.BackColor = Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' When checked, sets the error-output value to 2 and sends it as "22:2:126:". On the uncheck
    ''' event AOonError still holds its previous value, which is sent again.
    ''' </summary>
    Private Sub RDB_AOonError2mA_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_AOonError2mA.CheckedChanged

        If SerialPort1.IsOpen = True Then

            If RDB_AOonError2mA.Checked = True Then AOonError = 2

            Try

                SettingsArray1 = {22, ":", AOonError, ":", 126, ":"}
                Dim Command As String
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try

        End If

        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Drawing.Color.Red
            LBLmeasuringResult2AU.BackColor = Drawing.Color.Red
            LBLUnitDisplay.BackColor = Drawing.Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Drawing.Color.White
            LBLmeasuringResult2AU.BackColor = Drawing.Color.White
            LBLUnitDisplay.BackColor = Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' Same frame as the 2 mA handler with the value 20, giving "22:20:126:".
    ''' </summary>
    Private Sub RDB_AOonError20mA_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_AOonError20mA.CheckedChanged

        If SerialPort1.IsOpen = True Then

            If RDB_AOonError20mA.Checked = True Then AOonError = 20

            Try

                SettingsArray1 = {22, ":", AOonError, ":", 126, ":"}
                Dim Command As String
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try

        End If

        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Drawing.Color.Red
            LBLmeasuringResult2AU.BackColor = Drawing.Color.Red
            LBLUnitDisplay.BackColor = Drawing.Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Drawing.Color.White
            LBLmeasuringResult2AU.BackColor = Drawing.Color.White
            LBLUnitDisplay.BackColor = Drawing.Color.White
        End If

    End Sub

    ''' <summary>
    ''' Same frame with the value 22, giving "22:22:126:". With the port closed AOonError is not
    ''' changed, so the choice reaches the device only when a button is changed again while the port
    ''' is open.
    ''' </summary>
    Private Sub RDB_AOonError22mA_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_AOonError22mA.CheckedChanged

        If SerialPort1.IsOpen = True Then

            If RDB_AOonError22mA.Checked = True Then AOonError = 22

            Try

                SettingsArray1 = {22, ":", AOonError, ":", 126, ":"}
                Dim Command As String
                Command = SettingsArray1(0) & SettingsArray1(1) & SettingsArray1(2) & SettingsArray1(3) & SettingsArray1(4) & SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True

            Catch ex As Exception

            End Try

        End If

        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Drawing.Color.Red
            LBLmeasuringResult2AU.BackColor = Drawing.Color.Red
            LBLUnitDisplay.BackColor = Drawing.Color.Red
        End If
        If SerialPort1.IsOpen = True Then
            LBLmeasuringResult1.BackColor = Drawing.Color.White
            LBLmeasuringResult2AU.BackColor = Drawing.Color.White
            LBLUnitDisplay.BackColor = Drawing.Color.White
        End If

    End Sub

End Class
