' Runs the serial link between the form and a measuring transmitter: it lists the ports at load,
' opens one at 115200 baud on Connect, and sends a final command before closing on Disconnect.
' Incoming bytes reach SerialPort1_DataReceived from the port's own event or, under Mono, from
' Timer1's tick. The first byte of each frame sorts it into a measuring frame, a system set frame
' or a full settings frame, and its fields fill the form's labels and controls. Outgoing commands
' are text made of a command, a colon, a value, a colon, 126 and a colon. They are built through
' the shared SettingsArray1 and written when the unit text or the maximum range changes while the
' port is open. Shared fields such as AUselector, MeasuringMode and UnitComplete are set from a
' settings frame, so each measuring frame is shown with the units and mode of the last settings
' frame read.
Imports System.IO.Ports
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Lists the serial ports in numeric order. Single-digit numbers get a space after COM so they
    ''' sort before two-digit ones, and the space is removed after sorting. COM10 and COM3 become
    ''' COM3, COM10. A name that does not begin with COM, such as /dev/ttyS0 under Mono, is listed
    ''' as it is.
    ''' </summary>
    Private Sub ComPorts_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim intCounter As Integer
        ' The names are reordered below before being listed; with no ports the list stays empty,
        ' so no item can ever enable Connect.
        Dim portnames() As String = IO.Ports.SerialPort.GetPortNames()
        CBXcomport.Items.Clear()

        If portnames.Length > 0 Then
            For intCounter = 0 To portnames.Length - 1
                If portnames(intCounter).StartsWith("COM") AndAlso CType(portnames(intCounter).Substring(3), Integer) < 10 Then
                    portnames(intCounter) = "COM " & portnames(intCounter).Substring(3)
                End If
            Next
            Array.Sort(portnames)
            For intCounter = 0 To portnames.Length - 1
                ' Trim drops the inserted space, so each entry is again the exact name the system
                ' reported, which is what Connect opens.
                If portnames(intCounter).StartsWith("COM") Then portnames(intCounter) = "COM" & portnames(intCounter).Substring(3).Trim()
            Next
        End If


        For Each port As String In portnames
            CBXcomport.Items.Add(port)
        Next
        ' All three buttons start disabled; picking a port enables Connect, and a successful
        ' Connect enables the others.
        CMDdisconnect.Enabled = False
        CMDConnect.Enabled = False
        CMDgetTransmitterSettings.Enabled = False
    End Sub

    Private Sub CBXcomport_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBXcomport.SelectedIndexChanged
        ' SelectedItem is an Object compared with a string; VB treats Nothing as an empty string
        ' here, so clearing the selection does not enable Connect.
        If CBXcomport.SelectedItem <> "" Then
            CMDConnect.Enabled = True
            CMDdisconnect.Enabled = False
        End If
    End Sub

    Private Sub CMD_Connect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMDConnect.Click

        ' Apply is enabled outside the Try, and the Catch below turns it off again when the port
        ' fails to open.
        CMDapplySettings.Enabled = True

        Try
            ' The buttons are switched to the connected state before Open is tried; if Open or a
            ' later step throws, the Catch puts each of them back, including the timer and the
            ' port list.
            CMDConnect.Enabled = False
            CMDdisconnect.Enabled = True
            CBXcomport.Enabled = False
            CMDgetTransmitterSettings.Enabled = True
            ' The timer runs only while connected, and its tick polls the port under Mono.
            Timer1.Enabled = True
            ' The list holds the names as the system gives them (COMn, or a device path under
            ' Mono), so the selected text is used as the port name directly.
            SerialPort1.PortName = CBXcomport.Text
            ' The rate is fixed; the other port settings keep the values SerialPort1 already has.
            SerialPort1.BaudRate = 115200
            SerialPort1.Open()
            ' DTR and RTS are raised once the port is open, and each write elsewhere in this class
            ' sets them again afterwards.
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            ' A write that cannot finish within 10 s throws, and each write site in this class
            ' sits inside a Try.
            SerialPort1.WriteTimeout = 10000
            ' A frame that comes in parts is read whole: ReadByte waits 0.2 s at most for its rest,
            ' which takes a few milliseconds, so that a part whose rest never comes is dropped
            ' before the next frame and that frame is read from its first byte.
            SerialPort1.ReadTimeout = 200
        Catch ex As Exception
            ' The message joins the fixed prompt with the exception text, and the Catch then
            ' restores the disconnected state.
            MessageBox.Show("Can Not open Comport, select active Comport first! " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            CMDConnect.Enabled = True
            CMDdisconnect.Enabled = False
            CMDgetTransmitterSettings.Enabled = False
            CMDapplySettings.Enabled = False
            Timer1.Enabled = False
            CBXcomport.Enabled = True
        End Try

    End Sub

    Private Sub CMD_Disconnect_Click(sender As Object, e As EventArgs) Handles CMDdisconnect.Click

        ' The two group boxes are hidden and the marker reset, so they start out hidden on the
        ' next connection.
        GroupBox3.Hide()
        GroupBox4.Hide()
        MerkerButtonGetSetting = 0
        Dim i As Byte
        i = 1
        Dim TransferSetting As String
        Try

            ' The message is the six parts joined in order: command 38, colon, the value 1, colon,
            ' 126, colon. Chr(58) is the colon.
            SettingsArray1 = {"38", Chr(58), i, Chr(58), "126", Chr(58)}
            TransferSetting = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            ' A failed write is swallowed by the empty Catch, so the controls below are still
            ' reset and the port is still closed.
            SerialPort1.Write(TransferSetting)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

        Catch ex As Exception

        End Try
        ' Every control returns to the state it has after a port is picked: Connect on, the other
        ' buttons off and the port list usable again.
        Timer1.Enabled = False
        CMDConnect.Enabled = True
        CMDdisconnect.Enabled = False
        CMDgetTransmitterSettings.Enabled = False
        CMDapplySettings.Enabled = False
        CBXcomport.Enabled = True
        ' Close comes last, after the command above has been written.
        SerialPort1.Close()

    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' Any exception in this handler, such as a read timeout or a value outside a
        ' NumericUpDown's Minimum to Maximum, lands in the empty Catch at the end. The rest of the
        ' frame is then dropped, and the fields already applied keep their new values.
        Try
            ' The open check runs on both passes, so bytes queued by BeginInvoke are not read
            ' after Disconnect has closed the port.
            If SerialPort1.IsOpen Then
                ' SerialPort raises DataReceived on a worker thread, so the handler runs again on
                ' the form's thread, which alone may write to the controls.
                If InvokeRequired Then
                    ' BeginInvoke returns at once, so the worker thread is not held while the form
                    ' parses the frame.
                    BeginInvoke(New SerialDataReceivedEventHandler(AddressOf SerialPort1_DataReceived), sender, e)
                    Exit Sub
                End If
                Dim i, Bytes As Integer
                Dim d As Decimal

                ' Bytes counts what is waiting now; the type byte below can raise it to the full
                ' frame length.
                Bytes = SerialPort1.BytesToRead
                ' Index 0 is never used: frame byte n is stored at buffer(n), so the first byte is
                ' buffer(1) and a 63-byte frame ends at buffer(63).
                Dim buffer(Bytes + 1) As Byte

                ' A measuring frame is 13 bytes, a system set frame 12 and a settings frame 63. A
                ' frame may come in more than one chunk, so its first byte gives its length and
                ' ReadByte waits for the bytes still to come (see ReadTimeout in Connect).
                If Bytes > 0 Then
                    buffer(1) = SerialPort1.ReadByte
                    ' With 5 bytes waiting and a first byte other than 94 or 35, Bytes becomes 13
                    ' and buffer(2) to buffer(13) are read; Math.Max never makes Bytes smaller
                    ' than the count already waiting.
                    Bytes = Math.Max(Bytes, If(buffer(1) = 94, 63, If(buffer(1) = 35, 12, 13)))
                    ' ReDim Preserve keeps buffer(1), already read, while the array grows to the
                    ' frame length.
                    ReDim Preserve buffer(Bytes + 1)
                    For i = 2 To Bytes
                        buffer(i) = SerialPort1.ReadByte
                    Next

                    ' The string literals are converted to numbers for the comparison, so this
                    ' tests the byte against 94 and 35; any other first byte is taken as a
                    ' measuring frame.
                    If buffer(1) <> "94" And buffer(1) <> "35" Then
                        'measuring values ******************************************************************

                        d = BitConverter.ToInt32(buffer, 2)

                        ' d is bytes 2 to 5 as a signed 32-bit value in hundredths: a raw 1234 is
                        ' kept here as 1234 and shown below as 12.34.
                        ReceivedMeasuringValueII = Convert.ToDouble(d) 'not divided by 100

                        'Ueber den Eingang der Daten wird immer der Messwert (Receive Measuring) angezeigt.
                        LBLmeasuringResult1.Text = d / 100

                        ' The unit shown comes from AUselector and UnitComplete as last set by a
                        ' settings frame or the unit text box; a selector other than 0, 1 or 2
                        ' leaves the labels as they were.
                        If AUselector = 0 Then
                            LBLUnitDisplay.Text = UnitComplete
                            LBLunit3.Text = UnitComplete
                        End If
                        If AUselector = 1 Then
                            LBLUnitDisplay.Text = "AU"
                            LBLunit3.Text = "AU"
                        End If
                        If AUselector = 2 Then
                            LBLUnitDisplay.Text = "%"
                            LBLunit3.Text = "%"
                        End If

                        ' The setpoint and hysteresis are taken from the controls on every frame,
                        ' so an edit applies from the next measuring frame on.
                        Setpoint = NUDsetpoint.Value
                        Hysterese = NUDhysterese.Value


                        ' The alarm label changes only outside the band Setpoint ± Hysterese. With
                        ' setpoint 50 and hysteresis 2, 47.5 turns it off, 52.5 turns it on, and
                        ' 49 or 51 leave the last state shown.
                        If d / 100 < Setpoint - Hysterese Then
                            LBLalarmStatus.Text = LBLalarmStatus_OffText
                            LBLalarmStatus.BackColor = Color.Green
                            LBLalarmStatus.ForeColor = Color.White
                        End If

                        If d / 100 > Setpoint + Hysterese Then
                            LBLalarmStatus.Text = LBLalarmStatus_OnText
                            LBLalarmStatus.BackColor = Color.Yellow
                            LBLalarmStatus.ForeColor = Color.Black
                        End If

                        ReceivedRawMeasuringValueLowByte = buffer(6)
                        ReceivedRawMeasuringValueHighByte = buffer(7)
                        ' Two-byte fields in this frame are little-endian: the byte at the higher
                        ' index is multiplied by 256. Bytes 6 and 7 of E8 03 hex give 1000, shown
                        ' as 1 AU.
                        ReceivedRawMeasuringValue = (&H100 * ReceivedRawMeasuringValueHighByte) Or
                        ReceivedRawMeasuringValueLowByte
                        ReceivedRawMeasuringValue = ReceivedRawMeasuringValue / 1000

                        ' A mode below 3 shows the raw value in AU and mode 3 in div; a higher
                        ' mode leaves the label unchanged.
                        If MeasuringMode < 3 Then LBLrawReadingDisplay.Text = ReceivedRawMeasuringValue & " AU"
                        If MeasuringMode = 3 Then LBLrawReadingDisplay.Text = ReceivedRawMeasuringValue & " div"

                        LBLmeasuringResult2AU.Text = d / 100

                        ReceivedRawRefChSignalLowByte = buffer(10)
                        ReceivedRawRefChSignalHighByte = buffer(11)
                        ' Bytes 10 and 11 hold the reference channel, shown as CH2; bytes 8 and 9
                        ' below hold the measuring channel, shown as Ch1.
                        ReceivedRawRefChSignal = (&H100 * ReceivedRawRefChSignalHighByte) Or
                        ReceivedRawRefChSignalLowByte

                        LBLsignalCh2.Text = "Signal CH2: " & ReceivedRawRefChSignal
                        LBLch2Signal.Text = "Signal CH2: " & ReceivedRawRefChSignal

                        ReceivedRawMeasChSignalLowByte = buffer(8)
                        ReceivedRawMeasChSignalHighByte = buffer(9)
                        ReceivedRawMeasChSignal = (&H100 * ReceivedRawMeasChSignalHighByte) Or
                        ReceivedRawMeasChSignalLowByte


                        LBLsignalCh1.Text = "Signal Ch1: " & ReceivedRawMeasChSignal
                        LBLch1Signal.Text = "Signal Ch1: " & ReceivedRawMeasChSignal

                        ReceivedLampVoltageLowByte = buffer(12)
                        ReceivedLampVoltageHighByte = buffer(13)
                        ReceivedLampVoltage = (&H100 * ReceivedLampVoltageHighByte) Or
                        ReceivedLampVoltageLowByte

                        ' The lamp output is in hundredths: 1200 is shown as 12.
                        LBLlampVoltage1.Text = "Lamp output: " & ReceivedLampVoltage / 100

                        ' Single-wavelength mode replaces the measuring-channel value with 5 after
                        ' it has been shown, so only the reference channel can trip the fail check
                        ' below.
                        If MeasuringMode = 1 Then ReceivedRawMeasChSignal = 5

                        ' A signal below 4 on either channel shows the fail text, and the next
                        ' test is its exact opposite, so every frame sets one of the two states.
                        ' With reference 10 and measuring 3, the fail text is shown.
                        If ReceivedRawRefChSignal < 4 Or ReceivedRawMeasChSignal < 4 Then
                            LBLsystemFail.Text = LBLsystemFail_FailText
                            LBLsystemFail.BackColor = Color.Red
                            LBLsystemFail.ForeColor = Color.Black
                        End If

                        If ReceivedRawRefChSignal >= 4 And ReceivedRawMeasChSignal >= 4 Then
                            LBLsystemFail.Text = LBLsystemFail_OKText
                            LBLsystemFail.BackColor = Color.Green
                            LBLsystemFail.ForeColor = Color.White
                        End If

                        buffer(1) = 0
                        Exit Sub
                    End If

                    ' A 12-byte system set frame; unlike the measuring and settings frames, its
                    ' two-byte fields put the high byte first.
                    If buffer(1) = "35" Then
                        'system set ******************************************************************

                        RefChannelZeroSignalLowByte = buffer(3)
                        RefChannelZeroSignalHighByte = buffer(2)
                        ' Bytes 2 and 3 of 01 F4 hex give 256 + 244 = 500.
                        RefChannelZeroSignal = (&H100 * RefChannelZeroSignalHighByte) Or RefChannelZeroSignalLowByte
                        LBLrefSignalRefsCh.Text = "Ref. Signal Reference Ch.: " & RefChannelZeroSignal

                        MeasChannelZeroSignalLowByte = buffer(5)
                        MeasChannelZeroSignalHighByte = buffer(4)
                        MeasChannelZeroSignal = (&H100 * MeasChannelZeroSignalHighByte) Or MeasChannelZeroSignalLowByte
                        LBLrefSignalMeasCh.Text = "Ref. Signal Measuring Ch.: " & MeasChannelZeroSignal


                        RefChDarkCurrentLowByte = buffer(7)
                        RefChDarkCurrentHighByte = buffer(6)
                        RefChDarkCurrent = (&H100 * RefChDarkCurrentHighByte) Or RefChDarkCurrentLowByte
                        ' The zero signals and dark currents are shown as raw counts, without
                        ' scaling.
                        LBLdarkCurrentCh2.Text = "Dark Current Ref. Ch.: " & RefChDarkCurrent


                        MeasChDarkCurrentLowByte = buffer(9)
                        MeasChDarkCurrentHighByte = buffer(8)
                        MeasChDarkCurrent = (&H100 * MeasChDarkCurrentHighByte) Or MeasChDarkCurrentLowByte
                        LBLdarkCurrentCh1.Text = "Dark Current Meas. Ch.: " & MeasChDarkCurrent


                        MaxRangeInAUlowByte = buffer(11)
                        MaxRangeInAUhighByte = buffer(10)
                        MaxRangeInAU = (&H100 * MaxRangeInAUhighByte) Or MaxRangeInAUlowByte
                        ' The maximum AU arrives in thousandths: 2500 becomes 2.5.
                        MaxRangeInAU = MaxRangeInAU / 1000

                        LBLmaxRangeAU.Text = MaxRangeInAU
                        buffer(1) = 0

                        ' A last byte of 1 hides this label; any other value leaves it as it is,
                        ' and this handler never shows it again.
                        If buffer(12) = 1 Then LBL_SystemSetHide.Hide()
                        Exit Sub

                    End If

                    ' Only a first byte of 94 gets here, since the other two frame kinds exit
                    ' above. The label is shown while the fields are applied and hidden only after
                    ' the last one, so a frame that throws partway leaves it visible.
                    LBL_ReceiveData.Show()
                    LBL_ReceiveData.Text = LBL_ReceiveDataText
                    ' Bytes is at least 63 here, so for a 63-byte frame the stop byte is
                    ' buffer(63).
                    StopByte = buffer(Bytes)
                    ' A value other than 126 in the last byte refuses the frame before any field is
                    ' applied, and leaves the warning label visible.
                    If Not StopByte = 126 Then
                        LBL_ReceiveData.Text = "Data transfer incorrect, " & vbNewLine & "please try again"
                        Exit Sub
                    End If

                    'understand unit system*****************************************************************
                    Unit1 = buffer(4)
                    Unit2 = buffer(5)
                    Unit3 = buffer(6)
                    Unit4 = buffer(7)

                    ' Each of bytes 4 to 7 becomes one character through Chr, so the unit is
                    ' always four characters, padding included.
                    UnitComplete = Chr(Unit1) & Chr(Unit2) & Chr(Unit3) & Chr(Unit4)
                    ' When the text differs, setting it raises TBXmeasuringUnit_TextChanged, which
                    ' writes the four characters back to the device as commands 1 to 4 while the
                    ' port is open.
                    TBXmeasuringUnit.Text = UnitComplete
                    LBL_Unit1.Text = UnitComplete
                    LBL_Unit2.Text = UnitComplete
                    LBL_Unit3.Text = UnitComplete
                    LBL_Unit4.Text = UnitComplete

                    'damping******************************************************************************
                    Damping = buffer(8)
                    ' Damping is one byte used unscaled, 0 to 255, and it must lie within
                    ' NUDdamp's range or the Catch ends the parse here.
                    NUDdamp.Value = Damping
                    LBLDamp3.Text = Damping

                    'offset*******************************************************************************
                    OffsetLowByte = buffer(9)
                    OffsetHighByte = buffer(10)
                    Offset = (&H100 * OffsetHighByte) Or OffsetLowByte
                    ' Offset is stored in hundredths with 50 added: a raw 4500 gives 45.00 - 50 =
                    ' -5.00, and 5000 gives 0.
                    Offset = (Offset / 100) - 50.0
                    NUDoffset.Value = Offset

                    'gain*********************************************************************************
                    GainLowByte = buffer(11)
                    GainHighByte = buffer(12)
                    Gain = (&H100 * GainHighByte) Or GainLowByte
                    ' Gain is in thousandths: 1000 gives 1.000.
                    Gain = Gain / 1000
                    NUDgain.Value = Gain

                    'setpoint*****************************************************************************
                    SetpointLowByte = buffer(13)
                    SetpointHighByte = buffer(14)
                    Setpoint = (&H100 * SetpointHighByte) Or SetpointLowByte
                    ' Setpoint is in tenths: 505 gives 50.5.
                    Setpoint = Setpoint / 10
                    LBLSetpt3.Text = Setpoint
                    NUDsetpoint.Value = Setpoint


                    'hysterese****************************************************************************
                    HystereseLowByte = buffer(15)
                    HystereseHighByte = buffer(16)
                    Hysterese = (&H100 * HystereseHighByte) Or HystereseLowByte
                    ' Hysteresis is in hundredths: 150 gives 1.5.
                    Hysterese = Hysterese / 100
                    LBLHyst3.Text = Hysterese
                    NUDhysterese.Value = Hysterese

                    'maximum range********************************************************************************
                    MaximumRangeLowByte = buffer(17)
                    MaximumRangeHighByte = buffer(18)
                    MaximumRange = (&H100 * MaximumRangeHighByte) Or MaximumRangeLowByte
                    ' Maximum range is in tenths: 40000 gives 4000, the top value
                    ' NUDsetMaxRange_ValueChanged allows.
                    MaximumRange = MaximumRange / 10
                    ' When the value differs, this raises NUDsetMaxRange_ValueChanged, which
                    ' clamps the range control and writes command 6 back to the device. It runs
                    ' before the range from bytes 2 and 3 is loaded, so that clamp does not cut
                    ' the range set further down.
                    NUDsetMaxRange.Value = MaximumRange

                    'resample 1**************************************************************************************
                    Sample1LowByte = buffer(19)
                    Sample1HighByte = buffer(20)
                    Sample1 = (&H100 * Sample1HighByte) Or Sample1LowByte
                    ' The four resample values are in thousandths, so 1500 gives 1.5; the four
                    ' concentrations after them are in tenths.
                    Sample1 = Sample1 / 1000
                    NUDsample1.Value = Sample1

                    'resample2****************************************************************************************
                    Sample2LowByte = buffer(21)
                    Sample2HighByte = buffer(22)
                    Sample2 = (&H100 * Sample2HighByte) Or Sample2LowByte
                    Sample2 = Sample2 / 1000
                    NUDsample2.Value = Sample2

                    'resample 3***************************************************************************************
                    Sample3LowByte = buffer(23)
                    Sample3HighByte = buffer(24)
                    Sample3 = (&H100 * Sample3HighByte) Or Sample3LowByte
                    Sample3 = Sample3 / 1000
                    NUDsample3.Value = Sample3

                    'resample 4 ************************************************************************************
                    Sample4LowByte = buffer(25)
                    Sample4HighByte = buffer(26)
                    Sample4 = (&H100 * Sample4HighByte) Or Sample4LowByte
                    Sample4 = Sample4 / 1000
                    NUDsample4.Value = Sample4

                    'CONC 1*****************************************************************************************
                    Concentration1LowByte = buffer(27)
                    Concentration1HighByte = buffer(28)
                    Concentration1 = (&H100 * Concentration1HighByte) Or Concentration1LowByte
                    Concentration1 = Concentration1 / 10
                    NUD_Conc1.Value = Concentration1

                    'CONC 2***********************************************************************************
                    Concentration2LowByte = buffer(29)
                    Concentration2HighByte = buffer(30)
                    Concentration2 = (&H100 * Concentration2HighByte) Or Concentration2LowByte
                    Concentration2 = Concentration2 / 10
                    NUD_Conc2.Value = Concentration2

                    'CONC 3**********************************************************************************
                    Concentration3LowByte = buffer(31)
                    Concentration3HighByte = buffer(32)
                    Concentration3 = (&H100 * Concentration3HighByte) Or Concentration3LowByte
                    Concentration3 = Concentration3 / 10
                    NUD_Conc3.Value = Concentration3

                    'CONC 4**********************************************************************************
                    Concentration4LowByte = buffer(33)
                    Concentration4HighByte = buffer(34)
                    Concentration4 = (&H100 * Concentration4HighByte) Or Concentration4LowByte
                    Concentration4 = Concentration4 / 10
                    NUD_Conc4.Value = Concentration4


                    'measure transmission or AU********************************************************************
                    AUselector = buffer(35)

                    ' AUselector also picks the unit shown with each later measuring frame; 0
                    ' clears both boxes, and any value other than 0, 1 or 2 leaves them untouched.
                    If AUselector = 0 Then
                        CHBXmeasureAU.Checked = False
                        CHBXmeasureTransmission.Checked = False
                    End If
                    If AUselector = 1 Then
                        CHBXmeasureAU.Checked = True
                        CHBXmeasureTransmission.Checked = False
                    End If
                    If AUselector = 2 Then
                        CHBXmeasureAU.Checked = False
                        CHBXmeasureTransmission.Checked = True
                    End If

                    'measurement mode***************************************************************************
                    MeasuringMode = buffer(36)
                    ' Each measuring frame reads MeasuringMode again: mode 1 changes the fail
                    ' check and mode 3 shows the raw value in div. A mode outside 1 to 3 checks no
                    ' button.
                    If MeasuringMode = 1 Then RDBSingleWavelenght.Checked = True
                    If MeasuringMode = 2 Then RDBdualWavelength.Checked = True
                    If MeasuringMode = 3 Then RDBscatteredLight.Checked = True

                    'gain meas channel *************************************************************************
                    GainMeasChSignal = buffer(37)
                    ' Both channel gains are single bytes used unscaled.
                    NUDadjustMeasChSignal.Value = GainMeasChSignal


                    'gain ReferenzCh****************************************************************************
                    GainRefChSignal = buffer(38)
                    NUDadjustRefChSignal.Value = GainRefChSignal

                    'gain Lampenversorgung*******************************************************************
                    GainLampVoltageLowByte = buffer(39)
                    GainLampVoltageHighByte = buffer(40)
                    ' Lamp gain is a two-byte value passed on unscaled.
                    GainLampVoltage = (&H100 * GainLampVoltageHighByte) Or GainLampVoltageLowByte
                    NUDlampVoltage.Value = GainLampVoltage

                    'Analog Output Zero***********************************************************************
                    AOzero = buffer(41)
                    ' The byte holds the zero with 127 added, so 127 shows as 0 and 120 as -7.
                    NUD_AOzero.Value = AOzero - 127

                    'Analog Output Span************************************************************************
                    AOspanLowByte = buffer(42)
                    AOspanHighByte = buffer(43)
                    AOspan = (&H100 * AOspanHighByte) Or AOspanLowByte
                    ' Span is in thousandths: 1000 shows as 1.
                    NUD_AOspan.Value = AOspan / 1000


                    'Analog Output Selector******************************************************************
                    AOselector = buffer(44)
                    ' Only 0 and 4 select a button; any other value leaves the current choice.
                    If AOselector = 0 Then RDB_0to20.Checked = True
                    If AOselector = 4 Then RDB_4to20.Checked = True

                    'AnalogOutput on Error********************************************************************
                    AOonError = buffer(45)
                    ' Only 22, 20 and 2 select a button; any other value leaves the current
                    ' choice.
                    If AOonError = 22 Then RDB_AOonError22mA.Checked = True
                    If AOonError = 20 Then RDB_AOonError20mA.Checked = True
                    If AOonError = 2 Then RDB_AOonError2mA.Checked = True
                    ''RefChannelZeroSignal******************************************************************** 
                    RefChannelZeroSignalLowByte = buffer(46)
                    ' Bytes 46 to 55 carry the same zero signals, dark currents and maximum AU as
                    ' the system set frame, but low byte first like the rest of this frame.
                    RefChannelZeroSignalHighByte = buffer(47)
                    RefChannelZeroSignal = (&H100 * RefChannelZeroSignalHighByte) Or RefChannelZeroSignalLowByte
                    LBLrefSignalRefsCh.Text = "Ref. Signal Reference Ch.: " & RefChannelZeroSignal

                    'MeasChannelZeroSignal*******************************************************************
                    MeasChannelZeroSignalLowByte = buffer(48)
                    MeasChannelZeroSignalHighByte = buffer(49)
                    MeasChannelZeroSignal = (&H100 * MeasChannelZeroSignalHighByte) Or MeasChannelZeroSignalLowByte
                    LBLrefSignalMeasCh.Text = "Ref. Signal Measuring Ch.: " & MeasChannelZeroSignal


                    RefChDarkCurrentLowByte = buffer(50)
                    RefChDarkCurrentHighByte = buffer(51)
                    RefChDarkCurrent = (&H100 * RefChDarkCurrentHighByte) Or RefChDarkCurrentLowByte
                    LBLdarkCurrentCh2.Text = "Dark Current Ref. Ch.: " & RefChDarkCurrent


                    MeasChDarkCurrentLowByte = buffer(52)
                    MeasChDarkCurrentHighByte = buffer(53)
                    MeasChDarkCurrent = (&H100 * MeasChDarkCurrentHighByte) Or MeasChDarkCurrentLowByte
                    LBLdarkCurrentCh1.Text = "Dark Current Meas. Ch.: " & MeasChDarkCurrent


                    MaxRangeInAUlowByte = buffer(54)
                    MaxRangeInAUhighByte = buffer(55)
                    MaxRangeInAU = (&H100 * MaxRangeInAUhighByte) Or MaxRangeInAUlowByte
                    MaxRangeInAU = MaxRangeInAU / 1000

                    ' Range is in tenths, from bytes 2 and 3, and it is loaded after the maximum
                    ' range above: 1000 gives 100, shown as "0 - 100".
                    RangeLowByte = buffer(2)
                    RangeHighByte = buffer(3)
                    Range = (&H100 * RangeHighByte) Or RangeLowByte
                    Range = Range / 10
                    LBLRange3.Text = "0 - " & Range
                    NUDsetRange.Value = Range

                    LBLmaxRangeAU.Text = MaxRangeInAU

                    ' 1 checks cleaning and 0 checks system fail; other values change neither.
                    MarkerSystemFailORcleaning = buffer(56)
                    If MarkerSystemFailORcleaning = 1 Then RDBcleaning.Checked = True
                    If MarkerSystemFailORcleaning = 0 Then RDBSysFail.Checked = True
                    CleaningIntervalLowByte = buffer(57)
                    CleaningIntervalHighByte = buffer(58)
                    ' The cleaning interval, duration and delay are two-byte values used unscaled.
                    CleaningInterval = (&H100 * CleaningIntervalHighByte) Or CleaningIntervalLowByte
                    NUDcleaningIntervall.Value = CleaningInterval

                    CleaningDurationLowByte = buffer(59)
                    CleaningDurationHighByte = buffer(60)
                    CleaningDuration = (&H100 * CleaningDurationHighByte) Or CleaningDurationLowByte
                    NUDcleaningDuration.Value = CleaningDuration

                    CleaningDelayLowByte = buffer(61)
                    CleaningDelayHighByte = buffer(62)
                    CleaningDelay = (&H100 * CleaningDelayHighByte) Or CleaningDelayLowByte
                    NUDcleaningDelay.Value = CleaningDelay

                    buffer(1) = 0

                    LBL_ReceiveData.Hide()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Under Mono SerialPort raises no DataReceived, so each tick hands the bytes that wait to
    ''' SerialPort1_DataReceived. Elsewhere the event does it, and the tick leaves the port alone.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then
            ' The call passes Nothing for e, which the handler never reads; the handler's
            ' InvokeRequired check moves the work to the form's thread if the tick arrives
            ' elsewhere.
            SerialPort1_DataReceived(SerialPort1, Nothing)
        End If
    End Sub

    Private Sub TBXmeasuringUnit_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TBXmeasuringUnit.TextChanged
        Dim letter1, letter2, letter3, letter4 As Char
        Dim unit1, unit2, unit3, unit4 As Byte
        Dim markerunit1letters As Integer

        ' UnitComplete takes the text even while the port is closed, so the unit shown with later
        ' measuring frames follows the box either way.
        UnitComplete = TBXmeasuringUnit.Text

        If Not SerialPort1.IsOpen Then
            ' With the port closed, nothing is sent and the four unit labels are not updated; only
            ' the colour step at the end runs.
            GoTo jummpOver1
        End If
        Try

            ' An empty box is sent as four spaces.
            If UnitComplete = "" Then UnitComplete = "    "

            ' Shorter text is padded with spaces to four letters. A length above 4 matches no
            ' case, so each letter keeps the default Char and code 0 is sent for it.
            markerunit1letters = UnitComplete.Length

            If markerunit1letters = 4 Then
                letter1 = UnitComplete(0)
                letter2 = UnitComplete(1)
                letter3 = UnitComplete(2)
                letter4 = UnitComplete(3)
            End If

            If markerunit1letters = 3 Then
                letter1 = UnitComplete(0)
                letter2 = UnitComplete(1)
                letter3 = UnitComplete(2)
                letter4 = " "c
            End If

            If markerunit1letters = 2 Then
                letter1 = UnitComplete(0)
                letter2 = UnitComplete(1)
                letter3 = " "c
                letter4 = " "c
            End If

            If markerunit1letters = 1 Then
                letter1 = UnitComplete(0)
                letter2 = " "c
                letter3 = " "c
                letter4 = " "c
            End If

            ' Asc gives each letter's character code, so "mg" is sent as 109, 103, 32, 32.
            unit1 = Asc(letter1)
            unit2 = Asc(letter2)
            unit3 = Asc(letter3)
            unit4 = Asc(letter4)

            ' Commands 1 to 4 each carry one letter code, in this order, as four separate writes.
            SettingsArray1 = {"1", Chr(58), unit1, Chr(58), "126", Chr(58)}
            TransferUnit = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(TransferUnit)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            SettingsArray1 = {"2", Chr(58), unit2, Chr(58), "126", Chr(58)}
            TransferUnit = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(TransferUnit)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            SettingsArray1 = {"3", Chr(58), unit3, Chr(58), "126", Chr(58)}
            TransferUnit = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(TransferUnit)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

            SettingsArray1 = {"4", Chr(58), unit4, Chr(58), "126", Chr(58)}
            TransferUnit = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(TransferUnit)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True

        Catch ex As Exception

        End Try

        LBL_Unit1.Text = UnitComplete
        LBL_Unit2.Text = UnitComplete
        LBL_Unit3.Text = UnitComplete
        LBL_Unit4.Text = UnitComplete

        jummpOver1:

        ' The result and unit labels turn red while the port is closed and white while it is open,
        ' whether or not anything was sent.
        If Not SerialPort1.IsOpen Then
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

    Private Sub NUDsetMaxRange_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NUDsetMaxRange.ValueChanged
        Dim TransferSetting As String
        If Not SerialPort1.IsOpen Then
            GoTo jumpover9
        End If

        ' The maximum range is kept between 1 and 4000, and the range control is lowered to it
        ' when it is above.
        If NUDsetMaxRange.Value < 1 Then NUDsetMaxRange.Value = 1
        If NUDsetMaxRange.Value > 4000 Then NUDsetMaxRange.Value = 4000
        MaximumRange = NUDsetMaxRange.Value
        If NUDsetRange.Value > MaximumRange Then NUDsetRange.Value = MaximumRange

        Calculate_Transfer_ConcentrationValues()
        Update_ReadButtonLanguage()

        ' Hysteresis may reach a fifth of the maximum range, so 100 allows up to 20; the setpoint
        ' may reach the maximum range itself.
        NUDhysterese.Maximum = MaximumRange * 0.2
        NUDsetpoint.Maximum = MaximumRange
        ' Command 6 carries the range in tenths, the scale the settings frame uses: 250.5 is sent
        ' as 2505, and the division after the write puts MaximumRange back to 250.5 for the rest
        ' of the form.
        MaximumRange = MaximumRange * 10
        Try
            SettingsArray1 = {"6", Chr(58), MaximumRange, Chr(58), "126", Chr(58)}
            TransferSetting = SettingsArray1(0) + SettingsArray1(1) + SettingsArray1(2) + SettingsArray1(3) + SettingsArray1(4) + SettingsArray1(5)
            SerialPort1.Write(TransferSetting)
            SerialPort1.DtrEnable = True
            SerialPort1.RtsEnable = True
        Catch ex As Exception

        End Try
        MaximumRange = MaximumRange / 10
        jumpover9:

        ' The colours follow the port state, as at the end of TBXmeasuringUnit_TextChanged.
        If Not SerialPort1.IsOpen Then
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

End Class
