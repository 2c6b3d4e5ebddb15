' Handles the form events that send measuring-mode, analog-output, range and calibration settings
' to a device over SerialPort1, and the menu buttons that switch which group boxes are visible.
' Each setting goes out as one text frame: a command code, a colon, the value, a colon, the fixed
' 126 and a final colon. After each write, DTR and RTS are raised, and the three result labels are
' colored red or white depending on whether the port is open. Shared fields such as AUselector,
' the range caches, Range, AOcalPointer and AOselector carry state between handlers. Setting
' Checked or Value in code raises further handlers, so one click can send several frames in a
' fixed order.
Option Explicit On
Imports System.Math
Imports System

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Event Procedures"
    'Treatment of the events
    '----------------------------------------------------------------------------
    Private Sub CHBXmeasureAU_CheckedChanged(sender As Object, e As EventArgs) Handles CHBXmeasureAU.CheckedChanged
        '----------------------------------------------------------------------------
        If SerialPort1.IsOpen Then
            ' MaximumRange is raised to at least 0.1 before the range boxes are changed below,
            ' because NUDsetRange_ValueChanged clamps every new range to MaximumRange.
            If MaximumRange < 0.1 Then MaximumRange = 0.1D
            ' AUselector starts at 0, so when the box has just been unchecked the frame at the end
            ' carries 0; the checked branch raises it to 1.
            AUselector = 0
            If CHBXmeasureAU.Checked Then
                ' If transmission mode was on, unchecking it here runs its handler first. That
                ' handler sends 23 with 0 and puts back the ranges it cached, so the caching on
                ' the next lines stores those ranges and not the 100 percent ones.
                CHBXmeasureTransmission.Checked = False
                ' The current ranges are cached before MaxRangeInAU overwrites them, so that
                ' unchecking AU can restore them. Swapping these steps would cache the AU values
                ' instead.
                CacheMaximumRange = NUDsetMaxRange.Value
                CacheRange = NUDsetRange.Value
                ' AU mode hides the transmission table and the sample, gain, unit and max-range
                ' controls, and shows the AU result label instead of the plain one.
                TableLayoutPanel8.Hide()
                AUselector = 1   'AU
                '
                LBLsetMaxRange.Hide()
                NUDsetMaxRange.Hide()
                CMDreadSample1.Hide()
                NUDsample1.Hide()
                CMDreadSample2.Hide()
                NUDsample2.Hide()
                CMDreadSample3.Hide()
                NUDsample3.Hide()
                CMDreadSample4.Hide()
                NUDsample4.Hide()
                LBLgain.Hide()
                NUDgain.Hide()
                LBLenterUnit.Hide()
                TBXmeasuringUnit.Hide()
                LBLmeasuringResult1.Hide()
                LBLmeasuringResult2AU.Show()
                LBLUnitDisplay.Show()
                LBLUnitDisplay.Text = "AU"
                LBLunit3.Text = "AU"
                ' Changing NUDsetRange raises NUDsetRange_ValueChanged. That handler clamps the
                ' value to MaximumRange and sends its own frame 28 before the frame 23 below goes
                ' out.
                NUDsetMaxRange.Value = MaxRangeInAU
                NUDsetRange.Value = MaxRangeInAU
            End If
            '
            If Not CHBXmeasureAU.Checked Then
                ' The unchecked branch shows the calibration controls again and swaps the AU
                ' result label back for the plain one.
                AUselector = 0   'non AU
                TableLayoutPanel8.Show()
                LBLsetMaxRange.Show()
                NUDsetMaxRange.Show()
                CMDreadSample1.Show()
                NUDsample1.Show()
                CMDreadSample2.Show()
                NUDsample2.Show()
                CMDreadSample3.Show()
                NUDsample3.Show()
                CMDreadSample4.Show()
                NUDsample4.Show()
                LBLgain.Show()
                NUDgain.Show()
                LBLenterUnit.Show()
                TBXmeasuringUnit.Show()
                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()
                ' Restoring the cached ranges also goes through NUDsetRange_ValueChanged, so the
                ' device gets the earlier full-scale value back as frame 28 before the frame 23
                ' with 0.
                NUDsetMaxRange.Value = CacheMaximumRange
                NUDsetRange.Value = CacheRange
            End If
            ' In dual-wavelength mode the transmission option and its table stay hidden after AU
            ' is turned off. This overrides the TableLayoutPanel8.Show call above.
            If Not CHBXmeasureAU.Checked And RDBdualWavelength.Checked Then
                CHBXmeasureTransmission.Hide()
                TableLayoutPanel8.Hide()
            End If
            Try
                Const Delimiter As String = ":"
                Const SystemSetAU As String = "23"
                ' With AU checked the joined frame reads 23:1:126:, and with it unchecked
                ' 23:0:126:.
                SettingsArray1 = {SystemSetAU, Delimiter, AUselector, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        ' These checks run whether or not the block above ran. The result labels turn red when the
        ' port is closed and white when it is open; every handler that writes to the port ends
        ' with this same status cue.
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If

    End Sub
    '
    '
    '
    Private Sub CHBXmeasureTransmission_CheckedChanged(sender As Object, e As EventArgs) Handles CHBXmeasureTransmission.CheckedChanged
        '----------------------------------
        If SerialPort1.IsOpen Then

            AUselector = 0  ' measuring in AU is off for all cases below
            ' (2) CBX Transmission is checked - Measuring in AU is of course switched off
            If CHBXmeasureTransmission.Checked Then
                ' When AU was checked, this runs the AU handler now. That handler sends 23 with 0
                ' and restores the ranges it cached, so the caching on the next lines stores
                ' those and not the AU ones. The frame with 2 follows it.
                CHBXmeasureAU.Checked = False
                CacheMaximumRange = NUDsetMaxRange.Value
                CacheRange = NUDsetRange.Value
                ' Transmission mode hides the AU table and all controls except the range box.
                ' Values are shown as a percentage with a fixed full scale of 100.
                TableLayoutPanel3.Hide()
                '
                AUselector = 2
                CMDreadSample1.Hide()
                NUDsample1.Hide()
                CMDreadSample2.Hide()
                NUDsample2.Hide()
                CMDreadSample3.Hide()
                NUDsample3.Hide()
                CMDreadSample4.Hide()
                NUDsample4.Hide()
                LBLgain.Hide()
                NUDgain.Hide()
                LBLenterUnit.Hide()
                TBXmeasuringUnit.Hide()
                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()
                LBLsetMaxRange.Hide()
                NUDsetMaxRange.Hide()
                LBLUnitDisplay.Text = "%"
                LBLunit3.Text = "%"
                ' Both range boxes are set to 100 only after the old values are cached.
                ' NUDsetRange_ValueChanged then sends 100 times ten, which is 1000, as frame 28,
                ' unless MaximumRange is lower and clamps it.
                NUDsetMaxRange.Value = 100
                NUDsetRange.Value = 100
            End If
            If Not CHBXmeasureTransmission.Checked Then
                'show all commandbuttons and textboxes in Calibration - measuid if AU or not based on AU
                AUselector = 0
                ' The unchecked branch shows the AU table and calibration controls again. The AU
                ' result label stays hidden, because AU mode was switched off when transmission
                ' was turned on.
                TableLayoutPanel3.Show()
                CMDreadSample1.Show()
                NUDsample1.Show()
                CMDreadSample2.Show()
                NUDsample2.Show()
                CMDreadSample3.Show()
                NUDsample3.Show()
                CMDreadSample4.Show()
                NUDsample4.Show()
                LBLgain.Show()
                NUDgain.Show()
                LBLenterUnit.Show()
                TBXmeasuringUnit.Show()
                LBLmeasuringResult2AU.Hide()
                LBLmeasuringResult1.Show()
                LBLUnitDisplay.Show()
                LBLsetMaxRange.Show()
                NUDsetMaxRange.Show()
                ' Restoring the cached ranges raises NUDsetRange_ValueChanged, which sends the
                ' restored range as frame 28 before this handler sends 23:0:126:.
                NUDsetMaxRange.Value = CacheMaximumRange
                NUDsetRange.Value = CacheRange
            End If
            '
            Try
                Const Delimiter As String = ":"
                Const SystemSetAU As String = "23"
                SettingsArray1 = {SystemSetAU, Delimiter, AUselector, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub CMDsystemSet_Click(sender As Object, e As EventArgs) Handles CMDsystemSet.Click
        '--------------------------------------------
        If MessageBox.Show(ProceedText, "", MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.No Then
            ' Answering No leaves the button color, the label and the port untouched.
            Exit Sub
        End If
        '
        CMDsystemSet.BackColor = Color.Purple
        ' The purple button color and the label change before the port check, so they change even
        ' when nothing can be sent. The menu handlers reset the button to crimson.
        LBL_SystemSetHide.Show()
        LBL_SystemSetHide.Text = LBL_SystemSetHideText


        If SerialPort1.IsOpen Then
            '
            Dim RawSystemSetValue As Integer = 1
            Try
                Const Delimiter As String = ":"
                Const SystemSet As String = "5"
                ' With the fixed value 1, the frame reads 5:1:126:.
                SettingsArray1 = {SystemSet, Delimiter, RawSystemSetValue, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub NUD_AOspan_ValueChanged(sender As Object, e As EventArgs) Handles NUD_AOspan.ValueChanged
        '--------------------------------------------
        If SerialPort1.IsOpen Then
            '
            If NUD_AOspan.Value < 0.75 Then
                ' Raising the value to the 0.75 minimum raises this handler again through
                ' ValueChanged. The nested call sends 750, and then this call carries on and sends
                ' 750 a second time.
                NUD_AOspan.Value = 0.75D
            End If
            ' The span is sent in thousandths of the box value: 1.25 becomes 1250 in frame 19.
            AOspan = 1000 * NUD_AOspan.Value
            Try
                Const Delimiter As String = ":"
                Const AO_SPAN As String = "19"
                SettingsArray1 = {AO_SPAN, Delimiter, AOspan, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If

    End Sub
    '
    '
    '
    Private Sub NUD_AOzero_ValueChanged(sender As Object, e As EventArgs) Handles NUD_AOzero.ValueChanged
        '--------------------------------------------
        '
        If SerialPort1.IsOpen Then
            '
            AOzero = NUD_AOzero.Value + 127
            ' AOzero was computed just above, only while the port is open, as the box value plus
            ' 127. For example, a box value of -5 becomes 122 and 0 becomes 127 in frame 20.
            Try
                Const Delimiter As String = ":"
                '
                Const AO_ZERO As String = "20"
                SettingsArray1 = {AO_ZERO, Delimiter, AOzero, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                '
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub CBXsetAO_4mA_CheckedChanged(sender As Object, e As EventArgs) Handles CBXsetAO_4mA.CheckedChanged
        '-------------------------------------------------------------
        If CBXsetAO_4mA.Checked Then
            ' The zero box is visible only while the 4 mA point is selected.
            NUD_AOzero.Show()
        Else
            NUD_AOzero.Hide()
        End If
        If CBXsetAO_4mA.Checked Then
            ' If the 20 mA box was checked, unchecking it runs its handler, which sends 31:0:126:
            ' before this handler sends 31:4:126:. The test box is cleared and its value box
            ' hidden, so only one of the three stays active.
            CBXsetAO_20mA.Checked = False
            ChBX_AOtest.Checked = False
            NUD_AOtestValue.Hide()
        End If
        If SerialPort1.IsOpen Then
            ' AOcalPointer is 4 when the box is checked and 0 when it is cleared. Clearing the box
            ' therefore tells the device that no calibration point is selected.
            If CBXsetAO_4mA.Checked Then AOcalPointer = 4 Else AOcalPointer = 0
            '
            Try
                Const Delimiter As String = ":"
                Const setAOpoint As String = "31"
                SettingsArray1 = {setAOpoint, Delimiter, AOcalPointer, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
        '
    End Sub
    '
    '
    '
    Private Sub CBXsetAO_20mA_CheckedChanged(sender As Object, e As EventArgs) Handles CBXsetAO_20mA.CheckedChanged
        '--------------------------------------------------------------
        If CBXsetAO_20mA.Checked Then
            ' The span box is visible only while the 20 mA point is selected.
            NUD_AOspan.Show()
        Else
            NUD_AOspan.Hide()
        End If
        If CBXsetAO_20mA.Checked Then
            ' If the 4 mA box was checked, unchecking it runs its handler, which sends 31:0:126:
            ' before this handler sends 31:20:126:.
            CBXsetAO_4mA.Checked = False
            ChBX_AOtest.Checked = False
            NUD_AOtestValue.Hide()
        End If
        '
        If SerialPort1.IsOpen Then
            ' AOcalPointer is 20 when the box is checked and 0 when it is cleared, sent as frame
            ' 31.
            If CBXsetAO_20mA.Checked Then AOcalPointer = 20 Else AOcalPointer = 0
            '
            Try
                Const Delimiter As String = ":"
                Const setAOpoint As String = "31"
                SettingsArray1 = {setAOpoint, Delimiter, AOcalPointer, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub RDB_0to20_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_0to20.CheckedChanged
        '-----------------------------------------------------
        'RDB_0To20.Checked: AOselector = 0 -> send 0 to firmware
        'RDB_4To20.Checked: AOselector = 4 -> send 4 to firmware
        If SerialPort1.IsOpen Then
            ' This handler runs both when the button is checked and when it is unchecked. When
            ' unchecked, AOselector keeps its current value, and that value is sent again as frame
            ' 21.
            If RDB_0to20.Checked Then AOselector = 0
            Try
                Const Delimiter As String = ":"
                Const setAOrange As String = "21"
                SettingsArray1 = {setAOrange, Delimiter, AOselector, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub RDB_4to20_CheckedChanged(sender As Object, e As EventArgs) Handles RDB_4to20.CheckedChanged
        '-----------------------------------------------------
        If SerialPort1.IsOpen Then
            ' When this button is unchecked, AOselector is left as it is and sent again. When
            ' checked, the frame reads 21:4:126:.
            If RDB_4to20.Checked Then AOselector = 4
            '
            Try
                Const Delimiter As String = ":"
                Const setAOrange As String = "21"
                SettingsArray1 = {setAOrange, Delimiter, AOselector, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub NUDsetRange_ValueChanged(sender As Object, e As EventArgs) Handles NUDsetRange.ValueChanged
        '--------------------------------------------
        If SerialPort1.IsOpen Then
            'Prevent from writing out of the possible range
            If NUDsetRange.Value > MaximumRange Then NUDsetRange.Value = MaximumRange
            ' The clamp above resets the box to MaximumRange, which raises this handler again. The
            ' nested call sends the clamped value, and then this call sends it once more.
            Range = NUDsetRange.Value
            ' Hysteresis is limited to one fifth of the range and the setpoint to the full range.
            ' For example, a range of 2.5 allows at most 0.5 hysteresis and shows the label "0 -
            ' 2.5".
            NUDhysterese.Maximum = Range * 0.2
            NUDsetpoint.Maximum = Range
            LBLRange3.Text = "0 - " & Range
            ' The range is sent in tenths: 2.5 becomes 25 in frame 28. The shared Range field
            ' keeps this tenfold value after the handler returns.
            Range = Range * 10
            Try
                Const Delimiter As String = ":"
                Const setFSO As String = "28"
                SettingsArray1 = {setFSO, Delimiter, Range, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub CMDgetTransmitterSettings_Click(sender As Object, e As EventArgs) Handles CMDgetTransmitterSettings.Click
        '---------------------------------------------------------
        LBL_ReceiveData.Show()
        ' The receive label is shown before the port check, so it appears even when no request can
        ' be sent.
        If SerialPort1.IsOpen Then
            ' The frame 30:1:126: asks for the transmitter's parameters. This handler only writes
            ' the request and reads no reply.
            Dim GetParametersValue As Integer = 1
            Try
                Const Delimiter As String = ":"
                Const getParameters As String = "30"
                SettingsArray1 = {getParameters, Delimiter, GetParametersValue, Delimiter, "126", Delimiter}
                Dim Command As String = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
            Catch ex As Exception
                'Catches ex as Exception and contains data
            End Try
            ' MerkerButtonGetSetting makes the two group boxes appear only on the first request
            ' made while the port is open. Later requests leave their visibility as the menu
            ' handlers set it.
            If MerkerButtonGetSetting = 0 Then
                GroupBox3.Show()
                GroupBox4.Show()
            End If
            MerkerButtonGetSetting = 1
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub CMDapplySettings_Click(sender As Object, e As EventArgs) Handles CMDapplySettings.Click
        '-----------------------------------------------------
        If SerialPort1.IsOpen Then
            Dim Command As String
            ' FinishFlag is 1, so the closing frame reads 33:1:126:.
            Dim FinishFlag As Byte = 1
            Try
                Const Delimiter As String = ":"
                'Callibration targets on 16 bits (3 octets format)
                Const sendRefChannelZeroSignal As String = "34"
                ' The four calibration fields, which this handler only reads, go out in a fixed
                ' order. The reference and measuring channel zero signals (34, 35) come first,
                ' then the two dark currents (36, 37).
                SettingsArray1 = {sendRefChannelZeroSignal, Delimiter, RefChannelZeroSignal, Delimiter, "126", Delimiter}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
                Const sendMeasChannelZeroSignal As String = "35"
                SettingsArray1 = {sendMeasChannelZeroSignal, Delimiter, MeasChannelZeroSignal, Delimiter, "126", Delimiter}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
                'dark currents
                Const sendRefChannelDarkCurrent As String = "36"
                SettingsArray1 = {sendRefChannelDarkCurrent, Delimiter, RefChDarkCurrent, Delimiter, "126", Delimiter}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
                Const sendMeasChannelDarkCurrent As String = "37"
                SettingsArray1 = {sendMeasChannelDarkCurrent, Delimiter, MeasChDarkCurrent, Delimiter, "126", Delimiter}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
                ' The finish frame goes out after the four calibration values. If any write
                ' throws, the frames still to come, including this one, are skipped, and the
                ' error is shown.
                Const sendFinishPoint As String = "33"
                SettingsArray1 = {sendFinishPoint, Delimiter, FinishFlag, Delimiter, "126", Delimiter}
                Command = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
                SerialPort1.Write(Command)
                SerialPort1.DtrEnable = True
                SerialPort1.RtsEnable = True
                ' Set only when every frame above was written.
                MarkerDataTransfered = 1
            Catch ex As Exception
                'Catches ex as Exception and contains data
                MsgBox("Cannot send to the transmitter. Original error: " & ex.Message)
            End Try
        End If
        If SerialPort1.IsOpen = False Then
            LBLmeasuringResult1.BackColor = Color.Red
            LBLmeasuringResult2AU.BackColor = Color.Red
            LBLUnitDisplay.BackColor = Color.Red
        End If
        If SerialPort1.IsOpen Then
            LBLmeasuringResult1.BackColor = Color.White
            LBLmeasuringResult2AU.BackColor = Color.White
            LBLUnitDisplay.BackColor = Color.White
        End If
    End Sub
    '
    '
    '
    Private Sub CMDbasicSettings_Click(sender As Object, e As EventArgs) Handles CMDbasicSettings.Click
        '----------------------------------------------
        'de-activate grp boxes
        GroupBox1.Hide()
        ' Basic settings shows group box 3 and the connection and access controls, and hides the
        ' measuring screen box and its labels.
        GroupBox2.Hide()
        GroupBox3.Show()
        GroupBox5.Hide()
        LBLcylenix.Hide()
        LBLphotometry.Hide()
        'activate all other share items needed
        CMDConnect.Show()
        CMDdisconnect.Show()
        CMDaccessMesuringScreen.Show()
        CBXcomport.Show()
        LBLselectComPort.Show()
        LBLaccessCode.Show()
        CMDfactoryAccess.Show()
        TBXfactoryAccessCode.Show()
        CMDreadFromFile.Show()
        CMDgetTransmitterSettings.Show()
        'De-activate all the data received markers: they are valid only after connection(s) time
        CMDreadSample1.BackColor = Color.Crimson
        CMDreadSample2.BackColor = Color.Crimson
        CMDreadSample3.BackColor = Color.Crimson
        CMDreadSample4.BackColor = Color.Crimson
        CMDsystemSet.BackColor = Color.Crimson
        'set the menu buttons
        CMDbasicSettings.Enabled = False
        CMDcalMenu.Enabled = True
        CMDhardwareSettings.Enabled = True
        'deactivate any AO testing done
        ChBX_AOtest.Checked = False
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
    End Sub
    '
    '
    '
    Private Sub CMDcalMenu_Click(sender As Object, e As EventArgs) Handles CMDcalMenu.Click
        '---------------------------------------------------------
        'de-activate grp boxes
        GroupBox1.Hide()
        ' The calibration menu shows only group box 2 and hides the port selection and connection
        ' buttons.
        GroupBox3.Hide()
        GroupBox2.Show()
        'de-activate any aother share items if they are viewed in hardware/basic settings
        CMDConnect.Hide()
        CMDdisconnect.Hide()
        CBXcomport.Hide()
        LBLselectComPort.Hide()
        CMDgetTransmitterSettings.Hide()
        'set the menu buttons
        CMDbasicSettings.Enabled = True
        CMDcalMenu.Enabled = False
        CMDhardwareSettings.Enabled = True
        'deactivate any AO testing done
        ChBX_AOtest.Checked = False
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
    End Sub
    '
    '
    '
    Private Sub CMDhardwareSettings_Click(sender As Object, e As EventArgs) Handles CMDhardwareSettings.Click
        '-----------------------------------------------------------------

        'de-activate grp boxes
        GroupBox2.Hide()
        ' The hardware menu shows only group box 1. It resets the received-data marks to crimson,
        ' as basic settings does.
        GroupBox3.Hide()
        GroupBox1.Show()
        '
        CMDConnect.Hide()
        CMDdisconnect.Hide()
        CBXcomport.Hide()
        LBLselectComPort.Hide()
        CMDreadSample1.BackColor = Color.Crimson
        CMDreadSample2.BackColor = Color.Crimson
        CMDreadSample3.BackColor = Color.Crimson
        CMDreadSample4.BackColor = Color.Crimson
        CMDsystemSet.BackColor = Color.Crimson
        'deactivate any AO testing done
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
        ChBX_AOtest.Checked = False
        'not allow to read analog input (even if it has no db effect, again keep coherence)
        CMDgetTransmitterSettings.Hide()

        '
        CMDbasicSettings.Enabled = True
        CMDcalMenu.Enabled = True
        CMDhardwareSettings.Enabled = False

        'conditional... (view the table behind)
        If CHBXmeasureAU.Checked Then
            ' Each table's visibility follows its checkbox first. The MeasuringMode checks below
            ' then run after this and hide tables regardless: mode 3 hides both, and mode 2 hides
            ' table 8.
            TableLayoutPanel8.Hide()
        Else
            TableLayoutPanel8.Show()
        End If
        If CHBXmeasureTransmission.Checked Then
            TableLayoutPanel3.Hide()
        Else
            TableLayoutPanel3.Show()
        End If
        ' The colon puts both Hide calls inside the single-line If, so both run only when
        ' MeasuringMode is 3.
        If MeasuringMode = 3 Then TableLayoutPanel3.Hide() : TableLayoutPanel8.Hide()
        If MeasuringMode = 2 Then TableLayoutPanel8.Hide()


    End Sub
    '
    '
    '
    Private Sub CMDaccessMesuringScreen_Click(sender As Object, e As EventArgs) Handles CMDaccessMesuringScreen.Click
        '---------------------------------------------------------------
        'De-activation of all the stuff which is not needed in parameter menu
        'de-activate grp boxes
        GroupBox2.Hide()
        ' The measuring screen hides all three settings group boxes, along with the connection,
        ' file, factory-access and menu controls.
        GroupBox3.Hide()
        GroupBox1.Hide()
        'CMD won't react, but textbox should be diactivated
        CMDdisconnect.Hide()
        CMDConnect.Hide()
        CBXcomport.Hide()
        LBLselectComPort.Hide()
        CMDgetTransmitterSettings.Hide()
        'not allow to read analog input (even if it has no db effect, again keep coherence)
        CMDreadFromFile.Hide()
        CMDcalMenu.Hide()
        CMDhardwareSettings.Hide()
        CMDfactoryAccess.Hide()
        LBLaccessCode.Hide()
        TBXfactoryAccessCode.Hide()
        'deactivate any AO testing done
        CBXsetAO_4mA.Checked = False
        CBXsetAO_20mA.Checked = False
        ChBX_AOtest.Checked = False
        'activate measuring screen groupbox
        GroupBox5.Show()
        LBLcylenix.Show()
        LBLphotometry.Text = LBLphotometryText
        LBLphotometry.Show()
        '
        CMDbasicSettings.Enabled = True
        ' The access button hides itself, and basic settings stays enabled as the way back.
        ' Clicking basic settings shows this button again.
        CMDaccessMesuringScreen.Hide()
    End Sub


#End Region
End Class
