<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Program to configure TURBIsmart transmitter
#Region "declarations"

    ''' <summary>
    ''' Class-level Dim declares Private fields. Each starts at zero, or at Nothing for strings and
    ''' arrays, and keeps its value across every event handler for as long as the form instance
    ''' lives.
    ''' </summary>
    Dim CalibrationPointer As Integer
    ''' <summary>
    ''' MaximumRange and Range are Decimal, so fractional values are held exactly in base ten. Their
    ''' 16-bit byte pairs are declared further down.
    ''' </summary>
    Dim MaximumRange As Decimal
    Dim Range As Decimal
    ''' <summary>
    ''' Range1 is an Integer next to the Decimal Range. Assigning Range to it with CInt rounds half
    ''' to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim Range1 As Integer
    Dim MaxRangeInAU As Decimal
    ''' <summary>
    ''' Byte holds 0 to 255. CByte on a value outside that range throws OverflowException, and
    ''' CByte(2.5D) rounds to even and gives 2.
    ''' </summary>
    Dim Damping As Byte
    Dim Offset As Decimal
    Dim Setpoint As Decimal
    ''' <summary>
    ''' A high and low byte pair can carry a whole number from 0 to 65535 only. Decimal fields with
    ''' fractions or negative values cannot pass through such a pair unchanged.
    ''' </summary>
    Dim SetpointLowByte As Byte
    Dim SetpointHighByte As Byte
    Dim Hysterese As Decimal
    Dim HighByteOffset As Byte
    Dim LowByteOffset As Byte
    Dim HighByteHysterese As Byte
    Dim LowByteHysterese As Byte
    Dim ReceivedMeasuringValue As Decimal
    ''' <summary>
    ''' Double is binary floating point. Converting between it and the Decimal
    ''' ReceivedMeasuringValue can change trailing digits, for example 0.1D becomes the nearest
    ''' Double and not exactly one tenth.
    ''' </summary>
    Dim ReceivedMeasuringValueII As Double
    ''' <summary>
    ''' Each received raw value has a Decimal field and a low and high Byte. For example, 1000
    ''' splits into high byte 3 and low byte 232, since 3 × 256 + 232 = 1000.
    ''' </summary>
    Dim ReceivedRawMeasuringValue As Decimal
    Dim ReceivedRawMeasuringValueLowByte As Byte
    Dim ReceivedRawMeasuringValueHighByte As Byte
    Dim ReceivedRawMeasChSignal As Decimal
    Dim ReceivedRawMeasChSignalLowByte As Byte
    Dim ReceivedRawMeasChSignalHighByte As Byte
    Dim ReceivedRawRefChSignal As Decimal
    Dim ReceivedRawRefChSignalLowByte As Byte
    Dim ReceivedRawRefChSignalHighByte As Byte
    ''' <summary>
    ''' AOselector, AOcalPointer, AOonError and MeasuringMode are single Bytes with no second byte.
    ''' </summary>
    Dim AOselector As Byte
    Dim AOcalPointer As Byte
    ''' <summary>
    ''' AOzero has no high and low byte pair, unlike AOspan. It is therefore limited to the Byte
    ''' range of 0 to 255.
    ''' </summary>
    Dim AOzero As Byte
    ''' <summary>
    ''' AOspan is an Integer paired with AOspanLowByte and AOspanHighByte further down.
    ''' </summary>
    Dim AOspan As Integer
    Dim AOonError As Byte
    Dim MeasuringMode As Byte
    Dim GainLampVoltage As Integer
    Dim ReceivedLampVoltage As Decimal
    Dim ReceivedLampVoltageLowByte As Byte
    Dim ReceivedLampVoltageHighByte As Byte
    ''' <summary>
    ''' ReceivedUnit is an Integer, although its two bytes together reach at most 65535.
    ''' </summary>
    Dim ReceivedUnit As Integer
    Dim ReceivedUnitLowByte As Byte
    Dim ReceivedUnitHighByte As Byte
    ''' <summary>
    ''' Sample1 to Sample4 and Concentration1 to Concentration4 each have their own low and high
    ''' Byte further down, in the same numbering.
    ''' </summary>
    Dim Sample1 As Decimal
    Dim Sample2 As Decimal
    Dim Sample3 As Decimal
    Dim Sample4 As Decimal
    Dim Concentration1 As Decimal
    Dim Concentration2 As Decimal
    Dim Concentration3 As Decimal
    Dim Concentration4 As Decimal
    ''' <summary>
    ''' Declared with empty parentheses and no size, so the array is Nothing until an array is
    ''' assigned. Indexing it before then throws NullReferenceException.
    ''' </summary>
    Dim SettingsArray1() As String
    Dim Gain As Decimal
    ''' <summary>
    ''' These two gains are single Bytes, unlike the Decimal Gain, which has a byte pair.
    ''' </summary>
    Dim GainMeasChSignal As Byte
    Dim GainRefChSignal As Byte
    Dim LanguagePointerII As Byte
    Dim Passwort As String
    ''' <summary>
    ''' Unit1 to Unit4 are four separate Bytes. The two Strings after them start as Nothing.
    ''' </summary>
    Dim Unit1 As Byte
    Dim Unit2 As Byte
    Dim Unit3 As Byte
    Dim Unit4 As Byte
    Dim TransferUnit As String
    Dim UnitComplete As String
    Dim DataTransfer As String
    ''' <summary>
    ''' The zero signals and dark currents are Integers. Each has a high and low Byte declared
    ''' further down.
    ''' </summary>
    Dim RefChannelZeroSignal As Integer
    Dim MeasChannelZeroSignal As Integer
    Dim RefChDarkCurrent As Integer
    Dim MeasChDarkCurrent As Integer
    Dim StopByte As Byte
    ''' <summary>
    ''' Decimal is a value type, so assigning MaximumRange or Range to these fields copies the
    ''' value. Later changes to the originals leave the copies unchanged.
    ''' </summary>
    Dim CacheMaximumRange As Decimal
    Dim CacheRange As Decimal
    ''' <summary>
    ''' RDB1 to RDB8 and CHBX1 and CHBX2 are Bytes starting at 0.
    ''' </summary>
    Dim RDB1 As Byte
    Dim RDB2 As Byte
    Dim RDB3 As Byte
    Dim RDB4 As Byte
    Dim RDB5 As Byte
    Dim RDB6 As Byte
    Dim RDB7 As Byte
    Dim RDB8 As Byte
    Dim CHBX1 As Byte
    Dim CHBX2 As Byte
    ''' <summary>
    ''' Low and high fields are declared low-first in some pairs and high-first in others.
    ''' Declaration order has no effect on the values.
    ''' </summary>
    Dim MaxRangeInAUlowByte As Byte
    Dim MaxRangeInAUhighByte As Byte
    Dim MeasChDarkCurrentLowByte As Byte
    Dim MeasChDarkCurrentHighByte As Byte
    Dim RefChDarkCurrentLowByte As Byte
    Dim RefChDarkCurrentHighByte As Byte
    Dim MeasChannelZeroSignalHighByte As Byte
    Dim MeasChannelZeroSignalLowByte As Byte
    Dim RefChannelZeroSignalHighByte As Byte
    Dim RefChannelZeroSignalLowByte As Byte
    Dim RangeLowByte As Byte
    Dim RangeHighByte As Byte
    Dim OffsetLowByte As Byte
    Dim OffsetHighByte As Byte
    Dim GainLowByte As Byte
    Dim GainHighByte As Byte
    Dim HystereseLowByte As Byte
    Dim HystereseHighByte As Byte
    Dim MaximumRangeLowByte As Byte
    Dim MaximumRangeHighByte As Byte
    Dim Sample1LowByte As Byte
    Dim Sample1HighByte As Byte
    Dim Sample2LowByte As Byte
    Dim Sample2HighByte As Byte
    Dim Sample3LowByte As Byte
    Dim Sample3HighByte As Byte
    Dim Sample4LowByte As Byte
    Dim Sample4HighByte As Byte
    Dim Concentration1LowByte As Byte
    Dim Concentration1HighByte As Byte
    Dim Concentration2LowByte As Byte
    Dim Concentration2HighByte As Byte
    Dim Concentration3LowByte As Byte
    Dim Concentration3HighByte As Byte
    Dim Concentration4LowByte As Byte
    Dim Concentration4HighByte As Byte
    Dim GainLampVoltageLowByte As Byte
    Dim GainLampVoltageHighByte As Byte
    Dim AOspanLowByte As Byte
    Dim AOspanHighByte As Byte
    ''' <summary>
    ''' These String fields start as Nothing. Assigning Nothing to a control's Text property shows
    ''' empty text.
    ''' </summary>
    Dim ExitText As String
    Dim LBL_ReceiveDataText As String
    Dim LBL_SystemSetHideText As String
    Dim ProceedText As String
    Dim ConnectText As String
    Dim ComportText As String
    Dim DisconnectText As String
    Dim GetSettingsText As String
    Dim NUDsetRangeText As String
    Dim TBXmeasuringUnitText As String
    Dim NUDdampText As String
    Dim NUDoffsetText As String
    Dim NUDgainText As String
    Dim NUDsetpointText As String
    Dim NUDhystereseText As String
    Dim CMDapplySettingsText As String
    Dim CMDsafeToFileText As String
    Dim CMDreadFromFileText As String
    Dim TBXfactoryAccessCodeText As String
    Dim CMDfactoryAccessText As String
    Dim CMDbasicSettingsText As String
    Dim CMDcalMenuText As String
    Dim CMDhardwareSettingsText As String
    Dim NUDsetMaxRangeText As String
    Dim LBLmaxRangeAUText As String
    Dim LBLrawReadingDisplayText As String
    Dim CMDreadSample1Text As String
    Dim CMDreadSample2Text As String
    Dim CMDreadSample3Text As String
    Dim CMDreadSample4Text As String
    Dim NUDsample1Text As String
    Dim NUDsample2Text As String
    Dim NUDsample3Text As String
    Dim NUDsample4Text As String
    Dim CHBXmeasureAUText As String
    Dim RDBSingleWavelenghtText As String
    Dim RDBdualWavelengthText As String
    Dim RDBscatteredLightText As String
    Dim NUDadjustMeasChSignalText As String
    Dim NUDadjustRefChSignalText As String
    Dim NUDlampVoltageText As String
    Dim CBXsetAO_4mAText As String
    Dim CBXsetAO_20mAText As String
    Dim CMDsystemSetText As String
    Dim RDB_0to20Text As String
    Dim RDB_4to20Text As String
    Dim RDB_AOonError2mAText As String
    Dim RDB_AOonError22mAText As String
    Dim TableLayoutPanel7Text As String
    ''' <summary>
    ''' AOtestValue is an Integer placed among the text strings.
    ''' </summary>
    Dim AOtestValue As Integer
    Dim LBLsystemFail_FailText As String
    Dim LBLsystemFail_OKText As String
    Dim LBLalarmStatus_OffText As String
    Dim LBLalarmStatus_OnText As String
    Dim LBLphotometryText As String
    Dim CHBXmeasureTransmissionText As String
    ''' <summary>
    ''' A single Byte, starting at 0 like every other numeric field here.
    ''' </summary>
    Dim MarkerSystemFailORcleaning As Byte
    ''' <summary>
    ''' These cleaning times are Integer, which can exceed what their byte pairs can hold. A value
    ''' above 65535 cannot be carried by the two bytes without loss.
    ''' </summary>
    Dim CleaningInterval As Integer
    ''' <summary>
    ''' Each cleaning time gets its own low and high Byte, in interval, duration and delay order.
    ''' </summary>
    Dim CleaningIntervalLowByte As Byte
    Dim CleaningIntervalHighByte As Byte
    Dim CleaningDuration As Integer
    Dim CleaningDurationLowByte As Byte
    Dim CleaningDurationHighByte As Byte
    Dim CleaningDelay As Integer
    Dim CleaningDelayLowByte As Byte
    Dim CleaningDelayHighByte As Byte
    Dim RDBcleaningText As String
    Dim RDBSysFailText As String
    Dim NUDcleaningIntervallText As String
    Dim NUDcleaningDurationText As String
    Dim NUDcleaningDelayText As String
    Dim CMDeraseEEpromText As String
    Dim ChBX_AOtestText As String
    Dim CMDhardwareTestText As String
    Dim CMDreturnHardwareSettingsText As String
#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, methods can attach to these controls through Handles clauses. Assigning a
    ''' new control to one of these fields detaches those handlers from the old control and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents TLPcleaningParameter As TableLayoutPanel
    Friend WithEvents NUDcleaningIntervall As NumericUpDown
    Friend WithEvents NUDcleaningDuration As NumericUpDown
    Friend WithEvents NUDcleaningDelay As NumericUpDown
    ''' <summary>
    ''' TBXsettings is a TextBox. ChBX_AOtest and NUD_AOtestValue are a CheckBox and a
    ''' NumericUpDown.
    ''' </summary>
    Friend WithEvents TBXsettings As TextBox
    Friend WithEvents ChBX_AOtest As CheckBox
    Friend WithEvents NUD_AOtestValue As NumericUpDown
    Friend WithEvents LBLch2Signal As Label
    Friend WithEvents LBLch1Signal As Label
    Friend WithEvents CMDeraseEEprom As Button
    Friend WithEvents CMDhardwareTest As Button
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents CMDreturnHardwareSettings As Button
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel10 As TableLayoutPanel
    ''' <summary>
    ''' Four CheckBoxes, with an on box and an off box for each of two relays.
    ''' </summary>
    Friend WithEvents ChBX_Rel_2_on As CheckBox
    Friend WithEvents ChBX_Rel_2_off As CheckBox
    Friend WithEvents ChBX_Rel_1_on As CheckBox
    Friend WithEvents ChBX_Rel_1_off As CheckBox
    ''' <summary>
    ''' RDB_AOonError20mA is the only RadioButton among these control fields.
    ''' </summary>
    Friend WithEvents RDB_AOonError20mA As RadioButton
    ''' <summary>
    ''' NUD_Conc1 to NUD_Conc4 and LBL_Unit1 to LBL_Unit4 are declared out of numeric order, and
    ''' declaration order has no effect on layout.
    ''' </summary>
    Friend WithEvents NUD_Conc1 As NumericUpDown
    Friend WithEvents NUD_Conc4 As NumericUpDown
    Friend WithEvents NUD_Conc3 As NumericUpDown
    Friend WithEvents NUD_Conc2 As NumericUpDown
    Friend WithEvents LBL_Unit3 As Label
    Friend WithEvents LBL_Unit2 As Label
    Friend WithEvents LBL_Unit1 As Label
    Friend WithEvents LBL_Unit4 As Label
    Friend WithEvents LBL_SampleConc As Label
    ''' <summary>
    ''' These two Labels share names with the Strings LBL_SystemSetHideText and LBL_ReceiveDataText
    ''' declared above.
    ''' </summary>
    Friend WithEvents LBL_SystemSetHide As Label
    Friend WithEvents LBL_ReceiveData As Label

End Class
