Imports System.IO.Ports
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form first loads. It hides the menu panels, fills captions and tooltip
    ''' strings for the selected language, binds the tooltips, stores the language number as a byte,
    ''' and makes sure the data folder exists. The tooltip step reads strings the language blocks
    ''' fill, so keep this order.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every menu panel and helper control starts hidden. Nothing in this handler shows any of
        ' them again, so they stay hidden until another handler does.
        TBXsettings.Hide()
        ' In every language block, GroupBox1 is captioned as Hardware Settings, GroupBox2 as
        ' Calibration, GroupBox3 as Basic Settings and GroupBox6 as Hardware Test. GroupBox4 and
        ' GroupBox5 get no caption here.
        GroupBox1.Hide()
        ' Hide sets Visible to False on the box. A hidden container also hides whatever controls
        ' are placed inside it, whatever their own Visible values are. When another handler later
        ' shows a box, its children appear again with the visibility they had before.
        GroupBox2.Hide()
        ' In the English and German blocks this box carries the same caption as CMDbasicSettings,
        ' and GroupBox2 and GroupBox1 match CMDcalMenu and CMDhardwareSettings. In the other
        ' languages the button and box wordings differ. For example, French uses Paramètres de
        ' base on the button and Réglages de base on the box.
        GroupBox3.Hide()
        GroupBox4.Hide()
        GroupBox5.Hide()
        ' GroupBox6 is the box the hardware test captions refer to. CMDhardwareTest and
        ' CMDreturnHardwareSettings get captions and tooltips in the language blocks, so their
        ' texts should stay in step with this box's caption when it is renamed.
        GroupBox6.Hide()
        ' The analog output zero and span boxes start hidden, and so does the test value box
        ' further down.
        NUD_AOzero.Hide()
        ' Neither NUD_AOzero nor NUD_AOspan appears in any language block or in the SetToolTip
        ' list. Both keep their designer settings and get no tooltip from this handler.
        NUD_AOspan.Hide()
        ' These two labels are hidden now, but their wait texts are still set per language below.
        ' LBL_ReceiveData gets one directly, and LBL_SystemSetHideText and LBL_ReceiveDataText
        ' hold copies.
        LBL_SystemSetHide.Hide()
        LBL_ReceiveData.Hide()
        ' The second result label is hidden here but still gets a white background further down.
        ' BackColor is kept on a hidden control and takes effect as soon as another handler shows
        ' it.
        LBLmeasuringResult2AU.Hide()

        ' Both buttons still get a caption in all six language blocks and a tooltip in the list
        ' below. Whenever another handler shows them, they already read in the selected language.
        CMDcalMenu.Hide()               'hide calibration menu as long as access code is not entered
        CMDhardwareSettings.Hide()      'hide hardware setting menu as long as access code is not entered
        ' Both labels start hidden, and this handler does not show them.
        LBLcylenix.Hide()
        ' LBLphotometryText is filled in each language block, but this handler writes it neither
        ' to this label's Text nor to the tooltip list. The label keeps its designer caption for
        ' as long as this handler is the only code run.
        LBLphotometry.Hide()

        ' Disabled at start, and this handler never enables it. It still gets a caption and a
        ' tooltip. WinForms shows no tooltip over a disabled control, so the tooltip only appears
        ' once the button is enabled.
        CMDbasicSettings.Enabled = False
        ' The test value box gets no caption and no tooltip here. The only hint about the output
        ' range comes from ChBX_AOtestText, which is attached to the ChBX_AOtest check box.
        NUD_AOtestValue.Hide()
        ' Load runs after the designer code, so these white backgrounds replace whatever the
        ' designer set for the three result labels.
        LBLmeasuringResult1.BackColor = Color.White
        LBLmeasuringResult2AU.BackColor = Color.White
        ' LBLUnitDisplay gets no caption from any language block. Only its background is set here,
        ' so its text comes from the designer or from later code.
        LBLUnitDisplay.BackColor = Color.White


        ' Language 1 is English. The six blocks are separate If statements, not ElseIf. Their
        ' values are distinct, so at most one runs. A value outside 1 to 6 runs none of them:
        ' captions keep their designer text and the tooltip strings keep whatever they held before
        ' this handler.
        If Start.LanguagePointer = 1 Then
            ' Each block assigns two kinds of target. Control captions take effect at once. String
            ' members ending in Text are read by the tooltip block below or are left for other
            ' code. A name a block leaves out keeps its earlier value, so a new caption or tooltip
            ' string has to be added to all six blocks.
            LBLselectComPort.Text = "Select COM Port"
            ' The button's caption here and its tooltip ConnectText further down are set in the
            ' same block. For languages 1 to 6, the label and the hint therefore always appear in
            ' one language.
            CMDConnect.Text = "Connect"
            ' The caption pairs with DisconnectText, which the tooltip list attaches to this same
            ' button. Editing one without the other leaves caption and hint out of step in that
            ' language.
            CMDdisconnect.Text = "Disconnect"
            ' The trailing " >" is part of the caption text in every language block. Keep it when
            ' editing a translation so that all six versions of the label look alike.
            LBLsetMaxRange.Text = "Set maximum Range >"
            ' The measuring range is captioned twice: once here as an instruction, and once in
            ' LBLRange2 as a short title. The tooltip for the entry box itself comes from
            ' NUDsetRangeText and is attached to NUDsetRange.
            LBLsetRange.Text = "Set measuring Range"
            ' The matching tooltip TBXmeasuringUnitText states a four-character limit. That limit
            ' is text only, because this handler sets no MaxLength on TBXmeasuringUnit.
            LBLenterUnit.Text = "Enter measuring Unit"
            ' LBLdamp here and LBLDamp2 further down both name the damping value. Neither label
            ' gets a tooltip; only the NUDdamp box does, through NUDdampText.
            LBLdamp.Text = "Set Damping"
            ' The offset label has no tooltip of its own. The hint about zeroing the reading is
            ' attached to NUDoffset through NUDoffsetText.
            LBLoffset.Text = "Adjust Zero Offset"
            ' The gain label pairs with NUDgain, whose tooltip NUDgainText quotes the accepted
            ' gain range in words only.
            LBLgain.Text = "Adjust Gain"
            ' The setpoint and hysteresis labels each have a short twin further down, LBLSetpt2
            ' and LBLHyst2. All four are labels without tooltips.
            LBLsetpoint.Text = "Set Relay Setpoint"
            LBLhysterese.Text = "Set Relay Hysterese"
            ' The caption is set in all six blocks, but this button has no entry in the tooltip
            ' list below, so it never shows a hint from this handler.
            CMDaccessMesuringScreen.Text = "Access Measuring Screen"
            ' The label only names the lamp control. The warning about too much lamp power is in
            ' NUDlampVoltageText and appears over NUDlampVoltage.
            LBLlampVoltage.Text = "Lamp Output"
            ' Neither this label nor LBL_SampleConc appears in the tooltip list. Each gets only a
            ' caption.
            LBLmeasuringValue.Text = "Measuring Values"
            LBL_SampleConc.Text = "Sample Concentrations"
            ' The same wait message is also stored in LBL_ReceiveDataText below. Change both when
            ' editing it.
            LBL_ReceiveData.Text = "Receiving data please wait!"
            ' The channel 1 and channel 2 gain captions pair with NUDadjustMeasChSignal and
            ' NUDadjustRefChSignal. The control names use Meas and Ref, while captions and
            ' tooltips speak of channel 1 and channel 2.
            LBLadjustMeasSignal.Text = "Adjust Gain Channel 1"
            LBLadjustRefSignal.Text = "Adjust Gain Channel 2"
            ' Other texts quote this caption between dashes: CMDsystemSetText, LBLmaxRangeAUText
            ' and TableLayoutPanel7Text. Renaming the button means updating those strings in the
            ' same block.
            CMDsystemSet.Text = "Read Zero Sample"
            ' The caption goes on LBLmaxRangeInAU. The tooltip text LBLmaxRangeAUText is attached
            ' to a different label, LBLmaxRangeAU, so the two names must not be mixed up when
            ' editing.
            LBLmaxRangeInAU.Text = "Maximum physical Range >"
            ' The same split applies here: the caption goes on LBLrawReading, while
            ' LBLrawReadingDisplayText becomes the tooltip of LBLrawReadingDisplay.
            LBLrawReading.Text = "Raw Reading >"
            ' The sample tooltips and NUDsample texts refer to these buttons as -read sample ...-.
            ' Keep the wording in step if the captions change.
            CMDreadSample1.Text = "Read Sample 1"
            ' Each of the four sample buttons gets a caption in every block. Their numbers 1 to 4
            ' line up with CMDreadSample1Text to CMDreadSample4Text and with NUDsample1 to
            ' NUDsample4 in the tooltip list.
            CMDreadSample2.Text = "Read Sample 2"
            CMDreadSample3.Text = "Read Sample 3"
            CMDreadSample4.Text = "Read Sample 4"
            ' This label names the entry box TBXfactoryAccessCode. The label gets a caption, and
            ' the box gets its tooltip from TBXfactoryAccessCodeText.
            LBLaccessCode.Text = "Enter Access Code"
            ' The expert access button and the code box end their tooltip texts with the same
            ' closing note in every language, so that note has to be edited in both strings.
            CMDfactoryAccess.Text = "Expert Access"
            ' The save and read buttons form a pair. Their tooltips CMDsafeToFileText and
            ' CMDreadFromFileText describe storing settings in a file on the PC and importing them
            ' again.
            CMDsafeToFile.Text = "Safe Settings to File"
            CMDreadFromFile.Text = "Read Settings from File"
            ' This button's tooltip is GetSettingsText, one of the connection texts, rather than a
            ' member named after the button.
            CMDgetTransmitterSettings.Text = "Get measuring Transmitter Settings"
            ' CMDeraseEEpromText quotes this caption and the Basic Settings caption by name.
            ' Update it when either caption changes.
            CMDapplySettings.Text = "Apply Settings to Transmitter"
            ' The absorption and transmission check boxes both get captions and tooltips here.
            ' Each tooltip says that mode needs no calibration samples. Nothing in this handler
            ' makes the two boxes exclude each other.
            CHBXmeasureAU.Text = "Measure Absorption (AU)"
            ' In this block the caption equals GroupBox3's caption, and CMDeraseEEpromText quotes
            ' it as -Basic Settings-.
            CMDbasicSettings.Text = "Basic Settings"
            ' This caption equals GroupBox1's caption in this block, and CMDreturnHardwareSettings
            ' quotes the same words.
            CMDhardwareSettings.Text = "Hardware Settings"
            CMDcalMenu.Text = "Calibration"
            ' The three radio buttons get the sensor-type captions, and their tooltips describe
            ' single channel, dual channel and scattered light sensors. The name
            ' RDBSingleWavelenght is used exactly as it stands, both here and in SetToolTip.
            RDBSingleWavelenght.Text = "Single Channel Absorption"
            RDBdualWavelength.Text = "Dual Channel Absorption"
            RDBscatteredLight.Text = "Scattered Light"
            ' The group box captions set here only show once another handler makes the boxes
            ' visible, since all of them were hidden at the top of Load.
            GroupBox6.Text = "Hardware Test"
            GroupBox3.Text = "Basic Settings"
            GroupBox2.Text = "Calibration"
            GroupBox1.Text = "Hardware Settings"
            ' The button caption adds Access to the GroupBox6 caption. Its tooltip comes from
            ' CMDhardwareTestText.
            CMDhardwareTest.Text = "Access Hardware Test"
            ' LBLRange2, LBLUnit2, LBLDamp2, LBLSetpt2 and LBLHyst2 are short titles for the
            ' quantities captioned above as instructions. None of these five labels gets a
            ' tooltip.
            LBLRange2.Text = "Measuring Range"
            LBLUnit2.Text = "Measuring Unit"
            LBLDamp2.Text = "Damping"
            LBLSetpt2.Text = "Relay Setpoint"
            LBLHyst2.Text = "Relay Hysterese"
            ' This check box is named CHBXmeasureTransmission and gets CHBXmeasureTransmissionText
            ' as its tooltip. It is a separate control from CHBXmeasureAU.
            CHBXmeasureTransmission.Text = "Measure Transmisson (%)"
            ' The cleaning labels pair with NUDcleaningIntervall, NUDcleaningDuration and
            ' NUDcleaningDelay, whose tooltips state the maximum values in words.
            LBLcleaningInterval.Text = "Set Cleaning Interval (Minutes)"
            LBLcleaningDuration.Text = "Set Cleaning Duration (Sec.)"
            LBLdelayTime.Text = "Set Measuring delay after Cleaning (Sec.)"
            ' This label heads RDBSysFail and RDBcleaning. Both of their tooltip texts speak of
            ' relay 2 in every language.
            LBLrel4function.Text = "Specify relay function"
            RDBSysFail.Text = "System fail"
            RDBcleaning.Text = "Cleaning"
            ' The caption holds two spaces before EEprom in all six language blocks. An edit to
            ' one language should keep the others alike.
            CMDeraseEEprom.Text = "Erase  EEprom"
            ' The caption quotes GroupBox1's caption, Hardware Settings, so a rename of that box
            ' caption calls for the same change here.
            CMDreturnHardwareSettings.Text = "Return to Hardware Settings"
            ' The four relay check boxes get captions only. None of them is in the tooltip list.
            ChBX_Rel_1_on.Text = "Relay 1 on"
            ChBX_Rel_1_off.Text = "Relay 1 off"
            ChBX_Rel_2_on.Text = "Relay 2 on"
            ChBX_Rel_2_off.Text = "Relay 2 off"
            ' The caption is AO Test in English and German. The tooltip ChBX_AOtestText is
            ' attached to this box, not to the hidden NUD_AOtestValue.
            ChBX_AOtest.Text = "AO Test"
            ' The 4mA and 20mA calibration boxes each get a caption here and a tooltip from
            ' CBXsetAO_4mAText and CBXsetAO_20mAText.
            CBXsetAO_4mA.Text = "Calibrate AO Signal 4mA"
            CBXsetAO_20mA.Text = "Calibrate AO Signal 20mA"
            ' This label heads the three error-current radio buttons RDB_AOonError2mA,
            ' RDB_AOonError20mA and RDB_AOonError22mA captioned below.
            LBLselectErrorSignal.Text = "Select AO Error Signal"
            ' This label heads RDB_0to20 and RDB_4to20. Those two buttons get tooltips in the list
            ' below, but no language block sets their captions.
            LBLselectAOsignal.Text = "Select Analog Out Signal"
            ' All three error-current buttons get captions, but only the 2mA and 22mA buttons have
            ' tooltip strings and SetToolTip calls. RDB_AOonError20mA shows no hint.
            RDB_AOonError2mA.Text = "AO at Error 2mA"
            RDB_AOonError20mA.Text = "AO at Error 20mA"
            RDB_AOonError22mA.Text = "AO at Error 22mA"

            ' These wait messages are only stored here, not shown. Since they are not local
            ' variables, they keep their values after Load returns.
            LBL_SystemSetHideText = "Please wait!"
            ' In English this stored text differs from the caption given to LBL_ReceiveData only
            ' in the capital D of Data.
            LBL_ReceiveDataText = "Receiving Data please wait!"

            ' The prompt, exit, connection and status texts set in each block are not read
            ' anywhere in this handler. Only the members passed to SetToolTip below are used here.
            ProceedText = "Do you like to proceed?"
            ' ProceedText and ExitText are filled in every block but are not handed to SetToolTip.
            ' Whatever shows them reads the values this handler leaves behind.
            ExitText = "Exit progam without safeing data or applying to transmitter?"
            ' ConnectText, ComportText, DisconnectText and GetSettingsText are the first four
            ' strings passed to SetToolTip below. They go to CMDConnect, CBXcomport, CMDdisconnect
            ' and CMDgetTransmitterSettings.
            ConnectText = "Click to connect to Transmitter, make sure that the correct ComPort is selected!"
            ' CBXcomport gets this tooltip but no caption from any block. LBLselectComPort is the
            ' label that names the port choice.
            ComportText = "Select the correct ComPort of your connected transmitter."
            DisconnectText = "Disconnect PC from measuring transmitter"
            GetSettingsText = "Click to transfer measuring transmitter settings to your PC."
            ' Multi-line string literals keep the line breaks and any trailing spaces inside the
            ' quotes. The tooltip shows the text broken exactly as it is laid out in the source,
            ' so re-wrapping these lines changes what the user sees.
            NUDsetRangeText = "Set the desired measuring range using the arrow keys or by direct input via keyboard.
Measuring range corresponds to measuring transmitters analog output (0/4-20mA)

Take Notice:
The measuring range must not exceed the calibrated maximum range (calibration menu)."
            ' TBXmeasuringUnit itself gets no caption. The box is named only by LBLenterUnit and
            ' LBLUnit2, and this string is its only hint.
            TBXmeasuringUnitText = "Enter your measuring unit.
The measuring unit is limited to four caracters (ASCII)."
            NUDdampText = "Set the desired measuring value attenuation using the arrow keys or by direct input using the keyboard. (Values between 1 and 25).
Higher damping leads to more stable measurement results at noisy process conditions."
            ' The offset hint asks for zero concentration at the sensor. The handler only stores
            ' the wording and does not read NUDoffset.
            NUDoffsetText = "Set the desired zero offset using the arrow keys or by direct input using the keyboard.
Zero offset allows to zero the measuring results. Make sure that your sensor measures zero concentration during these procedure."
            ' English writes the gain bounds as 0.5 and 2. The other five blocks write 0,5 because
            ' each string is fixed text and is not formatted through the current culture, so a
            ' change to the bounds has to be typed into every language.
            NUDgainText = "Set the desired measuring gain using the arrow keys or by direct input using the keyboard (Values between 0.5 and 2).
Adjust Gain allows a correction of calibration. Make sure that your sensor measures a known concentration close to maximum range, 
change gain until the display of your measuring transmitter shows these concentration."
            ' The setpoint hint describes switching at the setpoint alone, while NUDhystereseText
            ' below describes the band around it. Both strings go to their own boxes in the
            ' tooltip list.
            NUDsetpointText = "Set the desired setpoint value using the arrow keys or by direct input using the keyboard.
Setpoint value defines the switching concentration of the alarm relay in the measuring transmitter, 
alarm will released if concentration exceeds these value."
            ' By this wording, a setpoint of 100 with a hysteresis of 5 means an alarm above 100 +
            ' 5 = 105 and a reset below 100 - 5 = 95. The handler only stores this text and
            ' computes no switching.
            NUDhystereseText = "Set the desired hysterese value using the arrow keys or by direct input using the keyboard.
The hysterese value affects the setpoint of alarm relay in the measuring transmitter.
Alarm will released if concentration exceeds setpoint value plus hysterese value.
Alarm reset's if concentration falls below a concentration of setpoint value minus hysterese value."
            ' This is the hint for the button whose caption other texts quote by name, such as
            ' CMDeraseEEpromText. The text itself quotes no caption.
            CMDapplySettingsText = "Click to write all settings you have made into the permanent memory of your measuring transmitter."
            ' The file name given in this text is only an example for the user. This handler
            ' neither builds nor checks any file name.
            CMDsafeToFileText = "Safes your settings at the harddisc of your computer.
We recommand a combination of serial number of your measuring transmitter plus date as name for the back up file.
Example: AU2019_03250_31_12_2019
This is helpful for identification if you operate more than one measuring transmitter."
            ' The text warns that imported values still have to be written to the transmitter.
            ' Nothing in this handler links the read and apply buttons.
            CMDreadFromFileText = "Imports Data from a back up file at the harddisk of your computer.

Take Notice:
Do not forget to apply these settings in the permanent memory of your measuring transmitter."
            ' The code box and CMDfactoryAccess end with the same note, so the two strings are
            ' edited as a pair in every language.
            TBXfactoryAccessCodeText = "Enter correct code to access calibration menu.

Take notice:
Refer to measuring transmitter's manual or contact Obnomex Norvelix GmbH to get the correct access code."
            CMDfactoryAccessText = "Click to access Expert Menus.
Take notice:
Refer to measuring transmitter's manual or contact Obnomex Norvelix GmbH to get the correct access code."
            CMDbasicSettingsText = "Click to access Basic Settings menu."
            ' CMDcalMenu and CMDhardwareSettings were hidden at the top of Load. Their tooltips
            ' are registered now but can only show after another handler shows the buttons.
            CMDcalMenuText = "Click to access calibration menu."
            CMDhardwareSettingsText = "Click to access hardware settings menu."
            ' Ranges quoted in tooltip texts, such as the damping, gain and maximum range limits,
            ' are text only. This handler does not apply them to any control, so the boxes' real
            ' limits come from their own Minimum and Maximum properties.
            NUDsetMaxRangeText = "Adjust or enter maximum range (values 1 to 6500).

Take Notice:
We recommend that you set the maximum range to twice the value of your measuring range.
You have to perform a new calibration, in case you change maximum range after calibration.
You can set any measuring range in the borders between zero and maximum range"
            LBLmaxRangeAUText = "Maximum physical measuring range.
Value is calculated during the -Read Zero Sample- procedure."
            ' The tooltip goes on LBLrawReadingDisplay, the label that holds the reading, not on
            ' LBLrawReading, which got the caption above.
            LBLrawReadingDisplayText = "Current physical measuring values.
All other measuring values in different measuring units are calculated from thesevalues."
            CMDsystemSetText = "Prepare a calibration liquid with -zero- concentration (clear liquid).
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the -Read Zero Sample- button.

The instrument will calculate the physical maximum measuring range and
sets the liquid as zero measuring value."
            ' The texts for samples 1 to 3 are identical and end with the step on to the next
            ' sample. The text for sample 4 drops that sentence because no fifth sample follows.
            ' Edit all four together.
            CMDreadSample1Text = "Prepare a calibration liquid close to the recommended concentration you read in the concentration field.
Enter the enter the exact concentration of your calibration sample into the related concentration field.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The raw signal of the sample will be measured and shown in control field next to the button.
Proceed with next calibration sample."
            ' The sample 2 and 3 texts are separate literals, not copies of sample 1, so a wording
            ' change has to be typed into each of them.
            CMDreadSample2Text = "Prepare a calibration liquid close to the recommended concentration you read in the concentration field.
Enter the enter the exact concentration of your calibration sample into the related concentration field.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The raw signal of the sample will be measured and shown in control field next to the button.
Proceed with next calibration sample."
            CMDreadSample3Text = "Prepare a calibration liquid close to the recommended concentration you read in the concentration field.
Enter the enter the exact concentration of your calibration sample into the related concentration field.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The raw value of the sample will be measured and shown in control field next to the button.
Proceed with next calibration sample."
            CMDreadSample4Text = "Prepare a calibration liquid close to the recommended concentration you read in the concentration field.
Enter the enter the exact concentration of your calibration sample into the related concentration field.
Fill these calibration liquid into the flow cell of your sensor.
In case you operate with an insertion probe insert probe into these calibration liquid.
Protect sensor against ambient light and click the read -sample ...- button.

The raw value of the sample will be measured and shown in control field next to the button."
            ' The four NUDsample texts are identical within each language. A change to one needs
            ' the same change to the other three.
            NUDsample1Text = "The raw value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."
            NUDsample2Text = "The raw value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."
            NUDsample3Text = "The raw value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."
            NUDsample4Text = "The raw value in these control field will be generated automatically during calibation,
if you click to the -read sample ...- button left hand from these field.
You can edit these value using the arrow keys or by direct input using the keyboard.
These value represents the absorption of your calibration sample."
            ' The AU and transmission hints both end by saying no calibration samples are needed.
            ' Keep that closing sentence alike in both texts when editing.
            CHBXmeasureAUText = "Switches measuring system to raw readings in absorption units (AU).

Take notice:
The measurement in absorption units (AU) are physically determined units for detecting light absorption,
a further calibration by using calibration samples is not required."
            ' The three sensor-type tooltips differ only in the sensor named at the end, so a
            ' wording change at the start of one belongs in all three.
            RDBSingleWavelenghtText = "Configures the measuring transmitter for connecting single channel absorption sensors."
            RDBdualWavelengthText = "Configures the measuring transmitter for connecting dual channel absorption sensors."
            RDBscatteredLightText = "Configures the measuring transmitter for connecting scattered ligh turbidity sensors."
            ' The channel 1 text covers both a direct light detector and a scattered light
            ' detector. The channel 2 text below covers direct light only. The two strings are not
            ' mirror images of each other.
            NUDadjustMeasChSignalText = "Setting signal amplification for detector (channel 1).
In case a direct light detector is connected, set this value with clear liquid / zero concentration in the sensor so,  
that you get a reading between 3900 and 4000 in the adjacent field.
In case a scattered light detector is connected, set this value by maximum concentration inside the sensor so, 
that you get a reading between 2000 and 2200 in the adjacent field.

Take notice:
A change of amplification will require a new calibration!"
            ' This string is the tooltip for NUDadjustRefChSignal, the box whose caption label
            ' says channel 2.
            NUDadjustRefChSignalText = "Setting signal amplification for detector (channel 2).
Direct light input, set this value with clear liquid / zero concentration in the sensor so,  
that you get a reading between 3900 and 4000 in the adjacent field.

Take notice:
A change of amplification will require a new calibration!"
            ' The power warning is attached to NUDlampVoltage. LBLlampVoltage only carries the
            ' caption and shows no hint.
            NUDlampVoltageText = "Adjust- / Set- the Lamp- / LED power to the requirements of sensors measuring lamp.

Take notice:
too high power may detroy the measuring Lamp- / LED in your sensor!
Please contact Cylenix if you are not sure about the power requirements."
            ' The 4mA and 20mA texts are identical apart from the target current in the last
            ' sentence. Edit both strings together.
            CBXsetAO_4mAText = "Select these item and connect a mA- meter to measuring transmitters analog output.
Adjust setting until your meter shows 4mA."
            CBXsetAO_20mAText = "Select these item and connect a mA- meter to measuring transmitters analog output.
Adjust setting until your meter shows 20mA."
            ' RDB_0to20 and RDB_4to20 get these tooltips but no caption from any block. Their
            ' visible text stays as the designer set it.
            RDB_0to20Text = "Select these item to set measuring transmitters analog output to 0-20mA"
            RDB_4to20Text = "Select these item to set measuring transmitters analog output to 4-20mA"
            ' Only the 2mA and 22mA error buttons have tooltip strings. No block holds a string
            ' for RDB_AOonError20mA.
            RDB_AOonError2mAText = "Select these Item to set measuring transmitters analog output to 2mA to signalize a system fail."
            RDB_AOonError22mAText = "Select these Item to set measuring transmitters analog output to 22mA to signalize a system fail."
            ' This text quotes the CMDsystemSet caption as -Read Zero Sample-. It is attached to
            ' the panel TableLayoutPanel7 rather than to a single control.
            TableLayoutPanel7Text = "The Signal values for dark current and maximum intensity current will be generated when proceeding the -Read Zero Sample- function in calibration menu."
            ' Each pair holds the two states of one status line, fail and OK here, and alarm off
            ' and on below. This handler stores both of each pair and shows neither.
            LBLsystemFail_FailText = "System Fail, Transmission Low!"
            LBLsystemFail_OKText = "System Health OK!"
            LBLalarmStatus_OffText = "Setpoint Relay:  Alarm off!"
            LBLalarmStatus_OnText = "Setpoint Relay:  Alarm on!"
            ' The list puts one entry on each source line, each starting with "- ". The line
            ' breaks in the literal are what separate the entries.
            LBLphotometryText = "- UV Photometer 
- NIR Photometer
- Color Photometer
- Scattered Light Turbidity Photometer"
            ' This hint is passed to SetToolTip for CHBXmeasureTransmission, next to the
            ' sensor-type and cleaning tooltips in the list below.
            CHBXmeasureTransmissionText = "Switches measuring system to raw reading of transmission signals (%).

Take notice:
The transmission measurement (%) is a physically determined unit for detecting light attenuation,
a further calibration by using calibration samples is not required."
            ' The stated maximum of 2880 minutes is 2880 / 60 = 48 hours, as the text says in
            ' brackets. The number only appears in the text and is not checked here.
            NUDcleaningIntervallText = "Specifies the cleaning interval (relay no. 2) for the sensor.
The maximum cleaning interval is 2880 minutes (48h)."
            ' The duration and delay texts both quote 600 seconds, which is 600 / 60 = 10 minutes.
            ' Neither value is applied to NUDcleaningDuration or NUDcleaningDelay here.
            NUDcleaningDurationText = "Specifie the cleaning duration.
The maximum cleaning duration is 600 seconds."
            NUDcleaningDelayText = "Set delay of the measurement start after cleaning (Sec.).
The maximum delay is 600 seconds."
            ' Both relay texts name relay 2, while the heading label is called LBLrel4function. Go
            ' by the texts, not the control name, when editing the wording.
            RDBcleaningText = "Specifies relay No. 2 as control relay for a cleaning cycle."
            RDBSysFailText = "Specifies relay no.2 for fault indication."
            ' The duration of about 10 seconds is text only. This handler waits for nothing and
            ' sends nothing to the device.
            CMDeraseEEpromText = "Take notice:
Push Button -Apply Settings to Transmitter- in menu -Basic Settings- after erasing EEproms!
Otherwise the Transmitter will loose it's Settings after Restart / Reset. Erasing takes about 10 seconds"
            ' This hint is attached to ChBX_AOtest. NUD_AOtestValue, the box the text calls the
            ' setting field, was hidden at the top of Load and has no tooltip.
            ChBX_AOtestText = "Take notice:
The analog output can be checked using the corresponding setting field.
Set the output to any value between 0mA (0) and about 22mA (4095) by using 
the arrow keys or by direct input using the keyboard."
            ' The hardware test hint and the return hint below go to CMDhardwareTest and
            ' CMDreturnHardwareSettings, the two buttons tied to GroupBox6 and GroupBox1.
            CMDhardwareTestText = "Accessing the menu for testing of the hardware components"
            CMDreturnHardwareSettingsText = "Returns to the previous menu. Sets analog output and relays back to normal operation."
        End If

        ' Language 2 is German. Its member list follows block 1, so keep it in step when a member
        ' is added to or removed from any block.
        If Start.LanguagePointer = 2 Then
            ' The German captions only replace the designer text when LanguagePointer is 2. Any
            ' control this block skips keeps whatever text it had before Load.
            LBLselectComPort.Text = "Wähle COM Port"
            CMDConnect.Text = "Verbinden"
            CMDdisconnect.Text = "Trennen"
            LBLsetMaxRange.Text = "Maximal Messbereich >"
            LBLsetRange.Text = "Messbereich"
            LBLenterUnit.Text = "Maßeinheit"
            LBLdamp.Text = "Dämpfung"
            LBLoffset.Text = "Nullpunkt"
            LBLgain.Text = "Steilheit"
            LBLsetpoint.Text = "Relais Schaltpunkt"
            LBLhysterese.Text = "Relais Hysterese"
            CMDaccessMesuringScreen.Text = "Messbildschirm aufrufen"
            LBLlampVoltage.Text = "Intensität Lampe / LED"
            LBLmeasuringValue.Text = "Messwerte"
            LBL_SampleConc.Text = "Probenkonzentrationen"
            ' In German the shown wait text and LBL_ReceiveDataText below hold the same words,
            ' Dateneingang bitte warten!
            LBL_ReceiveData.Text = "Dateneingang bitte warten!"
            LBLadjustMeasSignal.Text = "Verstärkung Kanal 1"
            LBLadjustRefSignal.Text = "Verstärkung Kanal 2"
            ' The German caption Lese Nullpunkt is quoted as -Lese Nullpunkt- in the German
            ' CMDsystemSetText and LBLmaxRangeAUText. A new wording has to be carried into both.
            CMDsystemSet.Text = "Lese Nullpunkt"
            LBLmaxRangeInAU.Text = "Maximaler physikalischer Messbereich >"
            LBLrawReading.Text = "Aktuelle physikalische Messwerte >"
            ' The German sample captions read Lese Probe with a number, and the German sample
            ' texts quote them as -Lese Probe ...-.
            CMDreadSample1.Text = "Lese Probe 1"
            CMDreadSample2.Text = "Lese Probe 2"
            CMDreadSample3.Text = "Lese Probe 3"
            CMDreadSample4.Text = "Lese Probe 4"
            LBLaccessCode.Text = "Eingabe Zugangscode"
            CMDfactoryAccess.Text = "Expertenzugang"
            CMDsafeToFile.Text = "Speichere Parameter In Datei"
            CMDreadFromFile.Text = "Lese Parameter von Datei"
            CMDgetTransmitterSettings.Text = "Messverstärkereinstellungen abrufen"
            ' CMDeraseEEpromText in this block quotes this apply caption and the
            ' Grundeinstellungen menu name, so they are edited together.
            CMDapplySettings.Text = "Schreibe Einstellungen In Messverstärker"
            CHBXmeasureAU.Text = "Absorbtionsmessung (AU)"
            ' In German the button caption and the GroupBox3 caption are both Grundeinstellungen.
            CMDbasicSettings.Text = "Grundeinstellungen"
            CMDhardwareSettings.Text = "Hardware Einstellungen"
            CMDcalMenu.Text = "Kalibrierung"
            RDBSingleWavelenght.Text = "Einkanal Absorption"
            RDBdualWavelength.Text = "Zweikanal Absorption"
            RDBscatteredLight.Text = "Streulichtmessung"
            GroupBox6.Text = "Hardware Test"
            GroupBox3.Text = "Grundeinstellungen"
            GroupBox2.Text = "Kalibrierung"
            GroupBox1.Text = "Hardware Einstellungen"
            CMDhardwareTest.Text = "Hardware Test"
            LBLRange2.Text = "Messbereich"
            LBLUnit2.Text = "Maßeinheit"
            LBLDamp2.Text = "Dämpfung"
            LBLSetpt2.Text = "Relais Schaltpunkt"
            LBLHyst2.Text = "Relais Hysterese"
            CHBXmeasureTransmission.Text = "Transmissionsmessung (%)"
            LBLcleaningInterval.Text = "Reinigungsintervall (Minuten)"
            LBLcleaningDuration.Text = "Reinigungsdauer (Sek.)"
            LBLdelayTime.Text = "Messverzögerung nach Reinigung (Sek.)"
            LBLrel4function.Text = "Relaisfunktion spezifizieren"
            RDBSysFail.Text = "Systemfehler"
            RDBcleaning.Text = "Reinigung"
            CMDeraseEEprom.Text = "Loesche  EEprom"
            CMDreturnHardwareSettings.Text = "Zurück zu Hardware Einstellungen"
            ChBX_Rel_1_on.Text = "Relais 1 ein"
            ChBX_Rel_1_off.Text = "Relais 1 aus"
            ChBX_Rel_2_on.Text = "Relais 2 ein"
            ChBX_Rel_2_off.Text = "Relais 2 aus"
            ' The German block keeps the caption AO Test, the same as the English one.
            ChBX_AOtest.Text = "AO Test"
            CBXsetAO_4mA.Text = "Kalibrierung AO (4mA)"
            CBXsetAO_20mA.Text = "Kalibrierung AO (20mA)"
            LBLselectErrorSignal.Text = "AO Signal bei Fehlermeld."
            LBLselectAOsignal.Text = "AO Signal wählen"
            RDB_AOonError2mA.Text = "AO Fehler 2mA"
            RDB_AOonError20mA.Text = "AO Fehler 20mA"
            RDB_AOonError22mA.Text = "AO Fehler 22mA"

            ' The German wait texts are stored like the English ones and are not shown by this
            ' handler.
            LBL_SystemSetHideText = "Bitte warten!"
            LBL_ReceiveDataText = "Dateneingang bitte warten!"

            ProceedText = "Möchten Sie fortfahren?"
            ' The German exit prompt is the only ExitText with a line break inside the literal.
            ' Wherever it is shown, it appears as two lines.
            ExitText = "Programm wirklich beenden, ohne die Änderungen zu speichern 
oder in den Permanentspeicher des Messverstärkers zu schreiben?"
            ConnectText = "Verbindung zum Messwertverstärker etablieren, stellen Sie sicher, dass der richtige ComPort ausgewählt ist!"
            ComportText = "Wählen Sie den korrekten ComPort Ihres Messverstärkers aus."
            DisconnectText = "Trennt die Verbindung zwischen PC und Messverstärker."
            GetSettingsText = "Klicken Sie hier, um die Messverstärkereinstellungen auf Ihren PC zu übertragen."
            NUDsetRangeText = "Stellen Sie den gewünschten Messbereich mittels der Pfeiltasten oder per direkter Eingabe über die Tastatur ein.
Der Messbereich korrespondiert mit dem Analogausgang des Messumformers (0/4-20mA).

Hinweis:
Der Messbereich darf den kalibrierten Maximalbereich (Kalibriermenü) nicht überschreiten!"
            TBXmeasuringUnitText = "Geben Sie Ihre Maßeinheit ein.
Die Maßeinheit ist auf vier Zeichen (ASCII) begrenzt."
            NUDdampText = "Stellen Sie die gewünschte Messwertdämpfung mittels der Pfeiltasten oder per direkter Eingabe über die Tastatur ein. (Werte zwischen 1 und 25).
Eine höhere Dämpfung führt zu stabileren Messergebnissen unter verrauschten Prozessbedingungen."
            NUDoffsetText = "Stellen Sie die gewünschte Nullpunktverschiebung mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein.
Die Nullpunktverschiebung ermöglicht es, die Messergebnisse auf Null zu setzen. Achten Sie darauf, dass Ihr Sensor während dieses Vorgangs eine Nullkonzentration misst."
            ' The German gain range is written with a decimal comma, 0,5, as fixed text.
            NUDgainText = "Stellen Sie die gewünschte Messverstärkung mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein. (Werte zwischen 0,5 und 2).
Das Menü -Steilheit- ermöglicht eine Korrektur der Kalibrierung. Stellen Sie sicher, dass Ihr Sensor eine bekannte Konzentration in der Nähe des maximalen Bereichs misst, 
Ändern Sie die Verstärkung, bis die Anzeige Ihres Messumformers diese Konzentration anzeigt."
            NUDsetpointText = "Stellen Sie den gewünschten Schaltpunkt mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein.
Der -Relais Schaltpunkt- definiert die Schaltkonzentration des Alarmrelais im Messumformer, 
Alarm wird ausgelöst, wenn die Konzentration diesen Wert überschreitet."
            NUDhystereseText = "Stellen Sie den gewünschten Hysteresewert mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein.
Der Hysteresewert beeinflusst den Schaltpunkt des Alarmrelais im Messumformer.
Der Alarm wird ausgelöst, wenn die Konzentration den Schaltpunkt plus Hysteresewert überschreitet.
Alarm wird zurückgesetzt, wenn die Konzentration unter eine Konzentration von Schaltpunkt minus Hysteresewert fällt."
            CMDapplySettingsText = "Alle vorgenommenen Einstellungen in den Permanentspeicher Ihres Messumformers schreiben."
            CMDsafeToFileText = "Speichert Ihre Einstellungen auf der Festplatte Ihres Computers.
Wir empfehlen eine Kombination aus Seriennummer Ihres Messumformers und Datum, als Name für die Sicherungsdatei.
Beispiel: AU2019_03250_31_12_2019
Dies ist hilfreich zur Identifizierung der jeweiligen Sicherungsdatei, wenn Sie mehr als einen Messumformer haben."
            CMDreadFromFileText = "Importiert Daten aus einer Sicherungsdatei von der Festplatte Ihres Computers.

Hinweis:
Vergessen Sie nicht, diese Einstellungen in den Permanentspeicher Ihres Messumformers zu übernehmen."
            TBXfactoryAccessCodeText = "Geben Sie den korrekten Code ein, um Zugang zu den Experten Menüs zu bekommen.

Hinweis:
Den korrekten Zugangscode finden Sie im Handbuch des Messumformers oder kontaktieren Sie Obnomex Norvelix GmbH."
            CMDfactoryAccessText = "Aufruf Experten Menüs.

Hinweis:
Den korrekten Zugangscode finden Sie im Handbuch des Messumformers oder kontaktieren Sie Obnomex Norvelix GmbH."
            CMDbasicSettingsText = "Aufruf des Menüs für die Grundeinstellungen."
            CMDcalMenuText = "Aufruf des Kalibriermenüs."
            CMDhardwareSettingsText = "Aufruf des Menüs für die Hardwareeinstellungen."
            NUDsetMaxRangeText = "Stellen Sie den gewünschten Maximal Messbreich mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein (Werte von 5 bis 6500).

Hinweise:
Wir empfehlen, den Maximalbereich auf den doppelten Wert Ihres Messbereichs einzustellen.
Sie müssen eine neue Kalibrierung durchführen, falls Sie nach der Kalibrierung den Maximalbereich ändern.
Sie können jeden Messbereich in den Grenzen zwischen Null- und Maximalbereich einstellen."
            LBLmaxRangeAUText = "Anzeige des maximalen physikalischen Messbereichs in Absorptionseinheiten (AU) or div. im Streulichtmodus
Dieser Wert wird während der -Lese Nullpunkt- Prozedur automatisch berechnet."
            LBLrawReadingDisplayText = "Aktueller physikalischen Messwert.
Aus diesen Rohwerten werden alle anderen Messwerte in verschiedenen Maßeinheiten berechnet."
            CMDsystemSetText = "Bereiten Sie eine Kalibrierflüssigkeit mit Null- Konzentration (klare Flüssigkeit) vor.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Schaltfläche -Lese Nullpunkt-.

Das Gerät berechnet den physikalischen Maximalmessbereich und
setzt die Flüssigkeit im Sensor als Null- Messwert ein."
            CMDreadSample1Text = "Bereiten Sie eine Kalibrierflüssigkeit nahe der Konzentration vor, welche Sie in zugehörigen Konzentrationsfeld ablesen können.
Geben Sie die genaue Konzentration Ihrer vorbereiteten Probe im Konzentrationsfeld ein.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der Rohwert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt.
Mit der nächsten Kalibrierprobe fortfahren."
            CMDreadSample2Text = "Bereiten Sie eine Kalibrierflüssigkeit nahe der Konzentration vor, welche Sie in zugehörigen Konzentrationsfeld ablesen können.
Geben Sie die genaue Konzentration Ihrer vorbereiteten Probe im Konzentrationsfeld ein.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der Rohwert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt.
Mit der nächsten Kalibrierprobe fortfahren."
            CMDreadSample3Text = "Bereiten Sie eine Kalibrierflüssigkeit nahe der Konzentration vor, welche Sie in zugehörigen Konzentrationsfeld ablesen können.
Geben Sie die genaue Konzentration Ihrer vorbereiteten Probe im Konzentrationsfeld ein.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der Rohwert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt.
Mit der nächsten Kalibrierprobe fortfahren."
            CMDreadSample4Text = "Bereiten Sie eine Kalibrierflüssigkeit nahe der Konzentration vor, welche Sie in zugehörigen Konzentrationsfeld ablesen können.
Geben Sie die genaue Konzentration Ihrer vorbereiteten Probe im Konzentrationsfeld ein.
Füllen Sie diese Kalibrierflüssigkeit in die Durchflusszelle Ihres Sensors.
Wenn Sie mit einer Eintauchsonde arbeiten, setzen Sie die Sonde in diese Kalibrierflüssigkeit ein.
Schützen Sie den Sensor vor Umgebungslicht und klicken Sie auf die Taste -Lese Probe ...-.

Der Rohwert der Probe wird gemessen und im Kontrollfeld neben der Taste angezeigt."
            NUDsample1Text = "Der Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."
            NUDsample2Text = "Der Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."
            NUDsample3Text = "Der Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."
            NUDsample4Text = "Der Wert in diesem Kontrollfeld wird während der Kalibrierung automatisch erzeugt,
wenn Sie auf die Schaltfläche -Lese Probe...- links neben diesem Feld klicken.
Sie können diese Werte mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur bearbeiten.
Dieser Wert stellt die physikalische Absorption Ihrer Kalibrierprobe dar."
            CHBXmeasureAUText = "Umschalten des Messsystem auf Rohwerte in Absorptionseinheiten (AU).

Hinweis:
Die Messung in Absorptionseinheiten (AU) eine physikalisch bestimmte Einheit zum Erfassen der Lichtabsorption,
eine weitere Kalibrierung unter Verwendung von Kalibrierproben ist in diesem Modus nicht erforderlich."
            RDBSingleWavelenghtText = "Konfiguriert den Messumformer für den Anschluss von einkanaligen Absorptionssensoren."
            RDBdualWavelengthText = "Konfiguriert den Messumformer für den Anschluss von zweikanaligen Absorptionssensoren."
            RDBscatteredLightText = "Konfiguriert den Messumformer für den Anschluss von Streulicht-Trübungssensoren."
            NUDadjustMeasChSignalText = "Einstellung der Signalverstärkung für den Detektor (Kanal 1).
Falls ein Direktlichtdetektor angeschlossen ist, stellen Sie diesen Wert bei klarer Flüssigkeit / Nullkonzentration im Sensor so ein, 
dass im nebenstehenden Feld ein Messwert zwischen 3900 und 4000 angezeigt wird.
Falls ein Streulichtdetektor angeschlossen ist, stellen Sie diesen Wert bei maximaler Konzentration im Sensor so ein, 
dass Sie im benachbarten Feld einen Messwert zwischen 2000 und 2200 erhalten.

Hinweis:
Eine Änderung der Verstärkung erfordert eine neue Kalibrierung!"
            NUDadjustRefChSignalText = "Einstellung der Signalverstärkung für den Detektor (Kanal 2).
Direktlichteingang, stellen Sie diesen Wert bei klarer Flüssigkeit / Nullkonzentration im Sensor so ein, 
dass im nebenstehenden Feld ein Messwert zwischen 3900 und 4000 angezeigt wird.

Hinweis:
Eine Änderung der Verstärkung erfordert eine neue Kalibrierung!"
            NUDlampVoltageText = "Stellen Sie die Lampen- / LED- Leistung mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur ein. 

Hinweis:
Eine zu hohe Leistung kann die Messlampe / LED in Ihrem Sensor zerstören!
Bitte wenden Sie sich an Cylenix, wenn Sie sich beim Leistungsbedarf der Messlampe Ihres Sensors nicht sicher sind."
            CBXsetAO_4mAText = "Wählen Sie diese Option und schließen Sie ein mA-Meter an den Analogausgang des Messumformers an.
Passen Sie die Einstellung an, bis Ihr Messgerät 4mA anzeigt."
            CBXsetAO_20mAText = "Wählen Sie diese Option und schließen Sie ein mA-Meter an den Analogausgang des Messumformers an.
Passen Sie die Einstellung an, bis Ihr Messgerät 20mA anzeigt."
            RDB_0to20Text = "Wählen Sie diese Option, um den Analogausgang des Messumformers auf 0-20mA einzustellen."
            RDB_4to20Text = "Wählen Sie diese Option, um den Analogausgang des Messumformers auf 4-20mA einzustellen."
            RDB_AOonError2mAText = "Wählen Sie diese Option, um den Analogausgang des Messumformers zum melden einer Störung auf 2mA zu setzen."
            RDB_AOonError22mAText = "Wählen Sie diese Option, um den Analogausgang des Messumformers zum melden einer Störung auf 22mA zu setzen."
            TableLayoutPanel7Text = "Die Signalwerte für Dunkelstrom und Maximalstrom werden beim Ausführen der Funktion -Lese Nullpunkt- im Kalibriermenü erzeugt."
            LBLsystemFail_FailText = "Systemausfall, niedrige Transmission!"
            LBLsystemFail_OKText = "Systemzustand in Ordnung!"
            LBLalarmStatus_OffText = "Sollwert Relais:  Alarm aus!"
            LBLalarmStatus_OnText = "Sollwert Relais:  Alarm ein!"
            LBLphotometryText = "- UV Fotometer
- NIR Fotometer
- Farb Fotometer
- Streulicht Trübungsfotometer"
            CHBXmeasureTransmissionText = "Schaltet das Messsystem auf Rohdatenerfassung der Lichttransmisson (%) um.

Hinweis:
Die Transmissionsmessung (%) ist eine physikalisch bestimmte Einheit zur Erfassung der Lichtdämpfung,
eine weitere Kalibrierung unter Verwendung von Kalibrierproben ist nicht erforderlich."
            NUDcleaningIntervallText = "Spezifiziert das Reinigungsintervall (Relais Nr. 2) für den Sensor.
Das maximale Reinigungsintervall beträgt 2880 Minuten (48h)."
            NUDcleaningDurationText = "Geben Sie die Reinigungsdauer an.
Die maximale Reinigungsdauer beträgt 600 Sekunden."
            NUDcleaningDelayText = "Verzögerung des Messbeginns nach der Reinigung einstellen (Sec.).
Die maximale Verzögerung beträgt 600 Sekunden."
            RDBcleaningText = "Spezifiziert Relais Nr.2 als Steuerungrelais für einen Reinigungszyklus."
            RDBSysFailText = "Spezifiziert Relais Nr.2 zur Fehlermeldung."
            ' The German note quotes the German apply caption and the Grundeinstellungen menu
            ' name, so it follows any change to those captions.
            CMDeraseEEpromText = "Hinweis:
Betätigen Sie nach dem löschen des EEproms die Schaltfläche -Schreibe Einstellungen in Messverstärker- im Menü -Grundeinstellungen!
Sonst verliert der Messverstärker nach einem Neustart / Reset seine Einstellungen. Der Löschvorgang dauert ca. 10 Sekunden"
            ChBX_AOtestText = "Hinweis:
Der Analogausgang kann mittels des zugehörigen Einstellfelds überprüft werden.
Stellen Sie den Ausgang mit den Pfeiltasten oder durch direkte Eingabe über die Tastatur, auf einen beliebigen Wert
zwischen 0mA (0) und ca. 22mA (4095) ein."
            CMDhardwareTestText = "Wechselt in das Menü zum Testen der Hardware-Komponenten."
            CMDreturnHardwareSettingsText = "Kehrt zum vorherigen Menü zurück. Stellt Analogausgang und Relais auf Normalbetrieb zurück."
        End If

        ' Language 3 is French.
        If Start.LanguagePointer = 3 Then
            ' The French captions only replace the designer text when LanguagePointer is 3.
            LBLselectComPort.Text = "Port de communication"
            CMDConnect.Text = "Connecter"
            CMDdisconnect.Text = "Déconnecter"
            LBLsetMaxRange.Text = "Plage de mesure maximale >"
            LBLsetRange.Text = "Plage de mesure"
            LBLenterUnit.Text = "Unité de mesure"
            LBLdamp.Text = "Facteur d'amortissement"
            LBLoffset.Text = "Offset du zéro"
            LBLgain.Text = "Gain"
            LBLsetpoint.Text = "Seuil pour relais"
            LBLhysterese.Text = "hystérésis pour relais"
            CMDaccessMesuringScreen.Text = "Accès à l’écran de mesure"
            LBLlampVoltage.Text = "Intensité Lampe/LED"
            LBLmeasuringValue.Text = "Lectures"
            LBL_SampleConc.Text = "Concentrations d'échantillons"
            ' In French the shown wait text, Transfert de données!, and the stored
            ' LBL_ReceiveDataText use different wordings.
            LBL_ReceiveData.Text = "Transfert de données!"
            LBLadjustMeasSignal.Text = "Ajuster le gain du faisceau 1"
            LBLadjustRefSignal.Text = "Ajuster le gain du faisceau 2"
            ' The French caption Lecture du zéro is quoted as -Lecture du zéro- in
            ' CMDsystemSetText, LBLmaxRangeAUText and TableLayoutPanel7Text of this block.
            CMDsystemSet.Text = "Lecture du zéro"
            LBLmaxRangeInAU.Text = "Plage de mesure physique maximale >"
            LBLrawReading.Text = "Valeur de mesure physique actuelle >"
            CMDreadSample1.Text = "Lire échantillon 1"
            CMDreadSample2.Text = "Lire échantillon 2"
            CMDreadSample3.Text = "Lire échantillon 3"
            CMDreadSample4.Text = "Lire échantillon 4"
            LBLaccessCode.Text = "Entrez code d'accès"
            CMDfactoryAccess.Text = "Accès Expert"
            CMDsafeToFile.Text = "Sauvegarde du paramétrage dans un fichier"
            CMDreadFromFile.Text = "Lecture du paramétrage depuis un fichier"
            CMDgetTransmitterSettings.Text = "Obtenir les réglages du transmetteur"
            CMDapplySettings.Text = "Sauvegarde du paramétrage sur le transmetteur"
            CHBXmeasureAU.Text = "Mesure d'absorbance (AU)"
            ' In French the basic settings button reads Paramètres de base while GroupBox3 reads
            ' Réglages de base. The hardware button and GroupBox1 also use different wordings.
            CMDbasicSettings.Text = "Paramètres de base"
            CMDhardwareSettings.Text = "Paramètres du matériel"
            CMDcalMenu.Text = "Étalonnage"
            RDBSingleWavelenght.Text = "Absorption mono faisceau"
            RDBdualWavelength.Text = "Absorption double faisceaux"
            RDBscatteredLight.Text = "Lumière diffusée"
            GroupBox6.Text = "Test du matériel"
            GroupBox3.Text = "Réglages de base"
            GroupBox2.Text = "Calibrage"
            GroupBox1.Text = "Réglages de transmetteur de mesure"
            CMDhardwareTest.Text = "Test du matériel"
            LBLRange2.Text = "Plage de mesure"
            LBLUnit2.Text = "Unité de mesure"
            LBLDamp2.Text = "Facteur d'amortissement"
            LBLSetpt2.Text = "Seuil de commutation"
            LBLHyst2.Text = "Relais hystérésis"
            CHBXmeasureTransmission.Text = "Mesure de la transmission (%)"
            LBLcleaningInterval.Text = "Intervalle de nettoyage (minutes)"
            LBLcleaningDuration.Text = "Durée du nettoyage (sec.)"
            LBLdelayTime.Text = "Mesure délai après nettoyage (sec.)"
            LBLrel4function.Text = "Préciser la fonction du relais"
            RDBSysFail.Text = "Défaut"
            RDBcleaning.Text = "Nettoyage"
            CMDeraseEEprom.Text = "Effacer  EEprom"
            CMDreturnHardwareSettings.Text = "Retour Réglages du transmetteur"
            ChBX_Rel_1_on.Text = "Relais 1 on"
            ChBX_Rel_1_off.Text = "Relais 1 off"
            ChBX_Rel_2_on.Text = "Relais 2 on"
            ChBX_Rel_2_off.Text = "Relais 2 off"
            ' French translates the AO test caption fully, while English and German keep AO Test.
            ChBX_AOtest.Text = "Test sortie analogique"
            CBXsetAO_4mA.Text = "Calibrage AO Signal 4mA"
            CBXsetAO_20mA.Text = "Calibrage AO Signal 20mA"
            LBLselectErrorSignal.Text = "Signal AO en cas d’erreur"
            LBLselectAOsignal.Text = "Type de sortie analogique"
            RDB_AOonError2mA.Text = "AO erreur 2mA"
            RDB_AOonError20mA.Text = "AO erreur 20mA"
            RDB_AOonError22mA.Text = "AO erreur 22mA"

            LBL_SystemSetHideText = "Veuillez attendre!"
            LBL_ReceiveDataText = "Réception des données, veuillez patienter!"

            ProceedText = "Voulez-vous continuer?"
            ExitText = "Quitter le programme sans sauvegarder les données ou écrire dans le transmetteur de mesure?"
            ConnectText = "Etablir une connexion avec l'amplificateur de mesure, s'assurer que le ComPort correct est sélectionné!"
            ComportText = "Sélectionner le ComPort correct de votre amplificateur."
            DisconnectText = "Déconnecter la connexion entre le PC et l'amplificateur."
            GetSettingsText = "Cliquer ici pour transférer les réglages de l'amplificateur sur votre PC. "
            NUDsetRangeText = "Régler la plage de mesure souhaitée à l'aide des flèches ou par saisie directe à l'aide du clavier.
La plage de mesure correspond à la sortie analogique du convertisseur de mesure (0/4-20mA).

Note:
La plage de mesure ne doit pas dépasser la plage maximale étalonnée (menu d'étalonnage)!"
            TBXmeasuringUnitText = "Saisir votre unité de mesure.
L'unité est limitée à quatre caractères (ASCII)."
            NUDdampText = "Régler l'atténuation des valeurs de mesure souhaitée à l'aide des flèches ou par saisie directe au clavier. (Valeurs entre 1 et 25).
Une atténuation plus élevée conduit à des résultats de mesure plus stables dans des conditions de process perturbées."
            NUDoffsetText = "Régler le décalage d'origine souhaité à l'aide des flèches ou par saisie directe au clavier.
Le décalage d'origine permet de mettre les résultats de mesure à zéro. Assurez-vous que votre capteur mesure une concentration nulle pendant ce processus."
            ' The French gain range uses a decimal comma, 0,5, as fixed text.
            NUDgainText = "Régler le gain de mesure désiré à l'aide des flèches ou directement à l'aide du clavier. (Valeurs comprises entre 0,5 et 2).
Le menu Pente vous permet de corriger l'étalonnage. Assurez-vous que votre capteur mesure une concentration connue près de la portée maximale, 
Modifiez le gain jusqu'à ce que l'affichage de votre émetteur indique cette concentration."
            NUDsetpointText = "Régler le seuil désiré à l'aide des flèches ou directement à l'aide du clavier.
Le seuil du relais définit la concentration de commutation du relais d'alarme dans le transmetteur, 
L'alarme se déclenche lorsque la concentration dépasse cette valeur."
            NUDhystereseText = "Régler la valeur d'hystérésis souhaitée à l'aide des flèches ou par saisie directe au clavier.
La valeur d'hystérésis influence le point de commutation du relais d'alarme dans le transmetteur.
L'alarme se déclenche lorsque la concentration dépasse le seuil -plus- la valeur d'hystérésis.
L'alarme est remise à zéro si la concentration tombe en dessous d'une concentration du seuil -moins- la valeur d'hystérésis."
            CMDapplySettingsText = "Inscriver tous les réglages dans la mémoire permanente de votre transmetteur."
            CMDsafeToFileText = "Enregistrer vos paramètres sur le disque dur de votre ordinateur.
Nous recommandons une combinaison du numéro de série de votre émetteur et de la date comme nom du fichier de sauvegarde.
Exemple: AU2019_03250_31_12_2019
Ceci est utile pour identifier le fichier de sauvegarde si vous avez plus d'un transmetteur."
            CMDreadFromFileText = "Importer des données à partir d'un fichier de sauvegarde provenant du disque dur de votre ordinateur.

Note:
N'oubliez pas de transférer ces réglages dans la mémoire permanente de votre émetteur."
            TBXfactoryAccessCodeText = "Entrer le code correct pour accéder au menu Expert.

Note :
Le code d'accès correct se trouve dans le manuel du transmetteur ou contactez Obnomex Norvelix GmbH."
            CMDfactoryAccessText = "Appeler les menus Experts

Note :
Le code d'accès correct se trouve dans le manuel du transmetteur ou contactez Obnomex Norvelix GmbH."
            CMDbasicSettingsText = "Appeler le menu des paramètres de base."
            CMDcalMenuText = "Appeler le menu d'étalonnage."
            CMDhardwareSettingsText = "Appeler le menu des paramètres du matériel."
            NUDsetMaxRangeText = "Régler la plage de mesure maximale souhaitée à l'aide des flèches ou par saisie directe au clavier. (Valeurs de 5 à 6500).

Notes :
Nous vous recommandons de régler la plage maximale à deux fois la valeur de votre plage de mesure.
Vous devez effectuer un nouvel étalonnage si vous modifiez la portée maximale après l'étalonnage.
Vous pouvez régler n'importe quelle plage de mesure dans les limites entre zéro et plage maximale."
            LBLmaxRangeAUText = "Afficher de la plage de mesure physique maximale.
Cette valeur est calculée automatiquement pendant la procédure -Lecture du zéro-"
            LBLrawReadingDisplayText = "Valeur actuelle physique mesurée.
À partir de ces valeurs, toutes les autres valeurs mesurées sont calculées dans différentes unités de mesure."
            CMDsystemSetText = "Préparer un liquide d'étalonnage à concentration nulle (liquide clair).
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lecture du zéro-.

L'appareil calcule la plage de mesure physique maximale et 
le liquide est utilisé comme valeur de mesure du zéro."
            CMDreadSample1Text = "Préparez un liquide d'étalonnage proche de la concentration recommandée que vous avez lue dans le champ de concentration.
Saisissez la concentration exacte de votre échantillon d'étalonnage dans le champ de concentration correspondant.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur brute de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche.
Poursuivre avec l'échantillon de calibration suivant."
            CMDreadSample2Text = "Préparez un liquide d'étalonnage proche de la concentration recommandée que vous avez lue dans le champ de concentration.
Saisissez la concentration exacte de votre échantillon d'étalonnage dans le champ de concentration correspondant.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur brute de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche.
Poursuivre avec l'échantillon de calibration suivant."
            CMDreadSample3Text = "Préparez un liquide d'étalonnage proche de la concentration recommandée que vous avez lue dans le champ de concentration.
Saisissez la concentration exacte de votre échantillon d'étalonnage dans le champ de concentration correspondant.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur brute de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche.
Poursuivre avec l'échantillon de calibration suivant."
            CMDreadSample4Text = "Préparez un liquide d'étalonnage proche de la concentration recommandée que vous avez lue dans le champ de concentration.
Saisissez la concentration exacte de votre échantillon d'étalonnage dans le champ de concentration correspondant.
Remplir avec le liquide d'étalonnage la cellule de mesure de votre capteur.
Si vous utilisez une sonde à immersion, insérer la sonde dans ce liquide d'étalonnage.
Protéger le capteur de la lumière ambiante et cliquer sur le bouton -Lire échantillon...-.

La valeur brute de l'échantillon est mesurée et affichée sur le panneau de commande à côté de la touche."
            NUDsample1Text = "La valeur brute dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."
            NUDsample2Text = "La valeur brute dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."
            NUDsample3Text = "La valeur brute dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."
            NUDsample4Text = "La valeur brute dans cette case à cocher est générée automatiquement pendant l'étalonnage,
si vous cliquez sur le bouton -Lire échantillon...- situé à gauche de ce champ.
Vous pouvez éditer ces valeurs à l'aide des flèches ou en les saisissant directement depuis le clavier.
Cette valeur représente l'absorption physique de votre échantillon de calibration."
            CHBXmeasureAUText = "Commutation du système de mesure sur les valeurs brutes en unités d'absorption (AU).

Note :
La mesure en unités d'absorption (AU) est une unité déterminée physiquement pour mesurer l'absorption lumineuse,
dans ce mode, il n'est pas nécessaire d'effectuer d'autres étalonnages à l'aide d'échantillons d'étalonnage."
            RDBSingleWavelenghtText = "Configurer le transmetteur pour le raccordement de capteurs d'absorption à canal unique."
            RDBdualWavelengthText = "Configurer le transmetteur pour le raccordement de capteurs d'absorption à deux canaux."
            RDBscatteredLightText = "Configurer le transmetteur pour le raccordement de capteurs de turbidité à lumière diffusée."
            NUDadjustMeasChSignalText = "Réglage de l'amplification du signal pour le détecteur (canal 1).
Dans le cas où un détecteur de lumière directe est connecté, régler cette valeur avec un liquide clair / une concentration nulle dans le capteur,  
que vous obtenez une lecture entre 3900 et 4000 dans le champ adjacent.
Si un détecteur de lumière diffuse est connecté, régler cette valeur en fonction de la concentration maximale à l'intérieur du capteur, 
que vous obtenez une lecture entre 2000 et 2200 dans le champ adjacent.

Note :
La modification du gain nécessite un nouveau calibrage!"
            NUDadjustRefChSignalText = "Réglage de l'amplification du signal pour le détecteur (canal 2).
Détecteur de lumière directe : régler cette valeur avec un liquide clair / une concentration nulle dans le capteur de manière à ce que,  
que vous obtenez une lecture entre 3900 et 4000 dans le champ adjacent.

Note :
La modification du gain nécessite un nouveau calibrage!"
            NUDlampVoltageText = "Régler la puissance de la lampe / LED à l'aide des flèches ou par saisie directe via le clavier. 

Note :
Une puissance trop élevée peut détruire la LED- / lampe de mesure dans votre capteur !
Veuillez contacter Cylenix si vous n'êtes pas sûr de la puissance requise pour la lampe de mesure de votre capteur."
            CBXsetAO_4mAText = "Sélectionner cette option et connecter un ampèremètre à la sortie analogique du transmetteur.
Régler le réglage jusqu'à ce que le instrument de mesure indique 4mA."
            CBXsetAO_20mAText = "Sélectionner cette option et connecter un mA-mètre à la sortie analogique du transmetteur.
Régler le réglage jusqu'à ce que le instrument de mesure indique 20mA."
            RDB_0to20Text = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 0-20 mA."
            RDB_4to20Text = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 4-20 mA."
            RDB_AOonError2mAText = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 2mA pour signaler un défaut."
            RDB_AOonError22mAText = "Sélectionner cette option pour régler la sortie analogique du transmetteur sur 22mA pour signaler un défaut."
            ' Only the French TableLayoutPanel7Text breaks across two source lines, and that break
            ' shows in its tooltip. The other languages keep it on one line.
            TableLayoutPanel7Text = "Les valeurs de signal pour le Zero Dark Current et le courant maximum 
sont générées lors de l'exécution de la fonction -Lecture du zéro- dans le menu d'étalonnage."
            LBLsystemFail_FailText = "Panne du système, faible transmission!"
            LBLsystemFail_OKText = "Etat du système OK!"
            LBLalarmStatus_OffText = "Relais de consigne : Alarme désactivée!"
            LBLalarmStatus_OnText = "Relais de consigne : Alarme activée!"
            LBLphotometryText = "- photomètre UV
- photomètre NIR
- Photomètre couleur
- Lumière diffusée Photomètre turbidité"
            CHBXmeasureTransmissionText = "Commute le système de mesure sur l'acquisition des données brutes de la transmission lumineuse (%).

Note :
La mesure de transmission (%) est une unité déterminée physiquement pour enregistrer l'atténuation de la lumière,
aucun autre calibrage à l'aide d'échantillons de calibrage n'est nécessaire."
            NUDcleaningIntervallText = "Spécifier l'intervalle de nettoyage (relais n°2) du capteur.
L'intervalle maximum de nettoyage est de 2880 minutes (48h)."
            NUDcleaningDurationText = "Spécifier la durée du nettoyage.
Le temps de nettoyage maximum est de 600 secondes."
            NUDcleaningDelayText = "Réglage du retard du début de la mesure après le nettoyage (Sec.).
Le délai maximum est de 600 secondes."
            RDBcleaningText = "Spécifier le relais n° 2 comme relais de contrôle pour un cycle de nettoyage."
            RDBSysFailText = "Spécifier le relais n°2 pour l'indication des défauts."
            ' The French note quotes -Réglages de base-, which matches the French GroupBox3
            ' caption rather than the French CMDbasicSettings caption.
            CMDeraseEEpromText = "Note :
Appuyez sur le bouton -Ecrire les réglages dans le transmetteur de mesure- dans le menu -Réglages de base- après avoir effacé EEproms !
Sinon, l'émetteur perdra ses réglages après le redémarrage/réinitialisation. L'effacement prend environ 10 secondes."
            ChBX_AOtestText = "Note:
La sortie analogique peut être vérifiée en utilisant le champ de réglage correspondant.
Réglez la sortie sur une valeur comprise entre 0mA (0) et environ 22mA (4095) en utilisant 
les flèches ou par saisie directe au clavier."
            CMDhardwareTestText = "Accéder au menu pour tester les composants du matériel."
            CMDreturnHardwareSettingsText = "Retour au menu précédent. Remet la sortie analogique et les relais en fonctionnement normal."
        End If

        ' Language 4 is Spanish.
        If Start.LanguagePointer = 4 Then
            ' The Spanish captions only replace the designer text when LanguagePointer is 4.
            LBLselectComPort.Text = "Seleccione puerto de com"
            CMDConnect.Text = "Conectar"
            CMDdisconnect.Text = "Desconectar"
            LBLsetMaxRange.Text = "Rango de medición máximo >"
            LBLsetRange.Text = "Ingrese rango medición"
            LBLenterUnit.Text = "Ingrese unidad medición"
            LBLdamp.Text = "Factor de amortiguamiento"
            LBLoffset.Text = "Compensación cero"
            LBLgain.Text = "Ganancia"
            LBLsetpoint.Text = "Consigna de relé"
            LBLhysterese.Text = "Histéresis de relé"
            CMDaccessMesuringScreen.Text = "Pantalla de medición"
            LBLlampVoltage.Text = "Intensidad de Lámpara / LED"
            LBLmeasuringValue.Text = "Measuring Values"
            LBL_SampleConc.Text = "Concentraciones de muestras"
            ' In Spanish the shown wait text, Transferencia de datos!, and the stored
            ' LBL_ReceiveDataText use different wordings.
            LBL_ReceiveData.Text = "Transferencia de datos!"
            LBLadjustMeasSignal.Text = "Ajustar la señal canal 1"
            LBLadjustRefSignal.Text = "Ajustar la señal canal 2"
            ' The Spanish caption Leer muestra cero is quoted as -Leer muestra cero- in the
            ' Spanish CMDsystemSetText and TableLayoutPanel7Text.
            CMDsystemSet.Text = "Leer muestra cero"
            LBLmaxRangeInAU.Text = "Rango de medición físico máximo >"
            LBLrawReading.Text = "Valor medido físico actual"
            ' The Spanish sample captions read Leer muestra with a number, and the sample texts
            ' quote them as -Leer muestra ....-.
            CMDreadSample1.Text = "Leer muestra 1"
            CMDreadSample2.Text = "Leer muestra 2"
            CMDreadSample3.Text = "Leer muestra 3"
            CMDreadSample4.Text = "Leer muestra 4"
            LBLaccessCode.Text = "ingrese código de acceso"
            CMDfactoryAccess.Text = "Acceso Experto"
            CMDsafeToFile.Text = "Guardar parámetros en archivo"
            CMDreadFromFile.Text = "Leer parametro del archivo"
            CMDgetTransmitterSettings.Text = "Obtener configuración del transmisor de medición"
            ' This exact caption is quoted in the Spanish CMDeraseEEpromText, so the two strings
            ' have to change together.
            CMDapplySettings.Text = "Aplicar la configuración al transmisor de medició"
            CHBXmeasureAU.Text = "Medida de absorbancia (AU)"
            CMDbasicSettings.Text = "Ajustes Básicos"
            CMDhardwareSettings.Text = "Configuracione de hardware"
            CMDcalMenu.Text = "Calibración"
            RDBSingleWavelenght.Text = "Absorción monocanal"
            RDBdualWavelength.Text = "Absorción dualcanal"
            RDBscatteredLight.Text = "turbidez de luz dispersa"
            GroupBox6.Text = "Test Hardware"
            GroupBox3.Text = "Ajustes básicos"
            GroupBox2.Text = "Calibración"
            GroupBox1.Text = "Configuraciones de hardware"
            CMDhardwareTest.Text = "Test Hardware"
            LBLRange2.Text = "Rango de medición"
            LBLUnit2.Text = "Unidad medición"
            LBLDamp2.Text = "Factor de amortiguamiento"
            LBLSetpt2.Text = "Consigna de relé"
            LBLHyst2.Text = "Histéresis de relé"
            CHBXmeasureTransmission.Text = "Medición de la transmisión (%)"
            LBLcleaningInterval.Text = "Intervalo de limpieza (minutos)"
            LBLcleaningDuration.Text = "Duración de la limpieza (seg.)"
            LBLdelayTime.Text = "Retraso medición después limpieza (seg.)"
            LBLrel4function.Text = "Función de relé"
            RDBSysFail.Text = "Error sistema"
            RDBcleaning.Text = "Limpieza"
            CMDeraseEEprom.Text = "Borrar  EEprom"
            CMDreturnHardwareSettings.Text = "Volver a Configuraciónes del hardware"
            ChBX_Rel_1_on.Text = "Relé 1 on"
            ChBX_Rel_1_off.Text = "Relé 1 off"
            ChBX_Rel_2_on.Text = "Relé 2 on"
            ChBX_Rel_2_off.Text = "Relé 2 off"
            CBXsetAO_4mA.Text = "Calibración AO (4mA)"
            CBXsetAO_20mA.Text = "Calibración AO (20mA)"
            LBLselectErrorSignal.Text = "AO Señal de error"
            LBLselectAOsignal.Text = "Seleccione la señal AO"
            RDB_AOonError2mA.Text = "AO error 2mA"
            RDB_AOonError20mA.Text = "AO error 20mA"
            RDB_AOonError22mA.Text = "AO error 22mA"

            LBL_SystemSetHideText = "Espere, por favor!"
            LBL_ReceiveDataText = "Recibiendo datos por favor espere!"

            ProceedText = "desea continuar?"
            ExitText = "¿Salir del programa sin proteger los datos o aplicar al transmisor?"
            ConnectText = "Establezca una conexión con el amplificador de medida, asegúrese de que se ha seleccionado el ComPort correcto."
            ComportText = "Seleccione el puerto ComPort correcto de su amplificador."
            DisconnectText = "Desconecta la conexión entre el PC y el amplificador."
            GetSettingsText = "Haga clic aquí para transferir los parametros del amplificador a su PC."
            NUDsetRangeText = "Ajustar el rango de medición deseado con las teclas de flechas o mediante entrada directa a través del teclado.
El rango de medición corresponde a la salida analógica del transmisor (0/4-20mA).

Nota:
El rango de medición no debe exceder el rango máximo calibrado (menú de calibración)!"
            TBXmeasuringUnitText = "Introduzca su unidad de medida.
La unidad está limitada a cuatro caracteres (ASCII).."
            NUDdampText = "Ajustar la atenuación del valor de medición deseada mediante las teclas de flechas o mediante entrada directa a través del teclado. (Valores entre 1 y 25).
Una mayor atenuación conduce a resultados de medición más estables en condiciones de proceso ruidosas."
            NUDoffsetText = "Fijar el traslado de origen deseado con las teclas cursoras o mediante entrada directa a través del teclado.
El traslado de origen permite fijar los resultados de la medición a cero. Asegúrese de que el sensor mide una concentración cero durante este proceso."
            ' The Spanish gain range uses a decimal comma, 0,5, as fixed text.
            NUDgainText = "Ajustar la ganancia de medición deseada con las teclas de flecha o mediante entrada directa a través del teclado. (Valores entre 0,5 y 2).
El menú Pendiente le permite corregir la calibración. Asegúrese de que el sensor mide una concentración conocida cercana al rango máximo, 
Cambie la ganancia hasta que la pantalla de su transmisor muestre esta concentración."
            NUDsetpointText = "Ajustar el punto de conmutación deseado con las teclas de flecha o mediante entrada directa a través del teclado.
El punto de conmutación del relé define la concentración de conmutación del relé de alarma en el transmisor, 
La alarma se activa cuando la concentración supera este valor."
            NUDhystereseText = "Ajustar el valor de histéresis deseado con las teclas de flecha o mediante entrada directa a través del teclado.
El valor de histéresis influye en el punto de conmutación del relé de alarma en el transmisor.
La alarma se activa cuando la concentración supera el punto de conmutación más el valor de histéresis.
La alarma se reinicia si la concentración cae por debajo de una concentración de punto de conmutación menos el valor de histéresis."
            CMDapplySettingsText = "Escriba todos los ajustes en la memoria permanente de su transmisor."
            CMDsafeToFileText = "Guarda la configuración en el disco duro del equipo.
Recomendamos una combinación del número de serie de su transmisor y la fecha como nombre para el archivo de copia de seguridad.
Ejemplo: AU2019_0325_31_12_2019
Esto es útil para identificar el archivo de copia de seguridad si tiene más de un transmisor."
            CMDreadFromFileText = "Importa datos de un archivo de copia de seguridad desde el disco duro de su ordenador.

Nota:
No olvide transferir estos ajustes a la memoria permanente de su transmisor."
            TBXfactoryAccessCodeText = "Introduzca el código correcto para acceder a menús de expertos.

Nota:
El código de acceso correcto se encuentra en el manual del transmisor o póngase en contacto con Obnomex Norvelix GmbH."
            CMDfactoryAccessText = "Llamar a menús de expertos

Pista:
El código de acceso correcto se encuentra en el manual del transmisor o póngase en contacto con Obnomex Norvelix GmbH."
            CMDbasicSettingsText = "Acceda al menú para la adjustes básica."
            CMDcalMenuText = "Acceda al menú de calibración."
            CMDhardwareSettingsText = "Acceda al menú de configuración del hardware."
            NUDsetMaxRangeText = "Ajustar el rango de medición máximo deseado con las teclas de flechas o mediante entrada directa a través del teclado. (Valores de 5 a 6500).

Notas:
Recomendamos ajustar el rango máximo al doble del valor de su rango de medición.
Debe realizar una nueva calibración si cambia el rango máximo después de la calibración.
Se puede ajustar cualquier rango de medición dentro de los límites entre el rango cero y el máximo."
            LBLmaxRangeAUText = "Visualización del rango de medición físico máximo en unidades de absorción (AU).
Este valor se calcula automáticamente durante el procedimiento de punto cero."
            LBLrawReadingDisplayText = "Indicación del valor físico medido actual.
Todos los demás Valores de medición se calculan a partir de estos valores en diversas unidades."
            CMDsystemSetText = "Preparar un líquido de calibración con concentración cero (líquido claro).
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra cero-.

El instrumento calcula el rango de medición físico máximo y
el líquido se utiliza como valor medido cero."
            CMDreadSample1Text = "Prepare un líquido de calibración cercano a la concentración recomendada que lee en el campo de concentración.
Introduzca la concentración exacta de su muestra de calibración en el campo de concentración correspondiente.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor bruto de la muestra se mide y se visualiza en el panel de control junto al botón.
Continuar con la siguiente muestra de calibración."
            CMDreadSample2Text = "Prepare un líquido de calibración cercano a la concentración recomendada que lee en el campo de concentración.
Introduzca la concentración exacta de su muestra de calibración en el campo de concentración correspondiente.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor bruto de la muestra se mide y se visualiza en el panel de control junto al botón.
Continuar con la siguiente muestra de calibración."
            CMDreadSample3Text = "Prepare un líquido de calibración cercano a la concentración recomendada que lee en el campo de concentración.
Introduzca la concentración exacta de su muestra de calibración en el campo de concentración correspondiente.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor bruto de la muestra se mide y se visualiza en el panel de control junto al botón.
Continuar con la siguiente muestra de calibración."
            CMDreadSample4Text = "Prepare un líquido de calibración cercano a la concentración recomendada que lee en el campo de concentración.
Introduzca la concentración exacta de su muestra de calibración en el campo de concentración correspondiente.
Llene este líquido de calibración en la celda de flujo del sensor.
Si está utilizando una sonda de inmersión, inserte la sonda en este líquido de calibración.
Proteja el sensor de la luz ambiental y haga clic en el botón -Leer muestra ....-.

El valor bruto de la muestra se mide y se visualiza en el panel de control junto al botón."
            NUDsample1Text = "El valor bruto de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."
            NUDsample2Text = "El valor bruto de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."
            NUDsample3Text = "El valor bruto de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."
            NUDsample4Text = "El valor bruto de esta casilla de verificación se genera automáticamente durante la calibración,
si hace clic en el botón -Leer muestra...- a la izquierda de este campo.
Puede editar estos valores utilizando las teclas de flecha o introduciéndolos directamente desde el teclado.
Este valor representa la absorción física de la muestra de calibración."
            CHBXmeasureAUText = "Conmutación del sistema de medición a valores brutos en unidades de absorción (AU).

Nota:
La medición en unidades de absorción (AU) es una unidad determinada físicamente para medir la absorción de la luz,
en este modo no se requiere ninguna otra calibración con muestras de calibración."
            RDBSingleWavelenghtText = "Configura el transmisor para la conexión de sensores de absorción de un solo canal."
            RDBdualWavelengthText = "Configura el transmisor para la conexión de sensores de absorción de dos canales."
            RDBscatteredLightText = "Configura el transmisor para la conexión de sensores de turbidez de luz difusa."
            NUDadjustMeasChSignalText = "Ajuste de la amplificación de la señal para el detector (canal 1).
En caso de que se conecte un detector de luz directa, ajustar este valor con líquido claro / concentración cero en el sensor así,  
que se obtiene una lectura entre 3900 y 4000 en el campo adyacente.
En caso de que se conecte un detector de luz difusa, establezca este valor por la máxima concentración dentro del sensor así, 
que se obtiene una lectura entre 2000 y 2200 en el campo adyacente.

Nota:
Cambiar la ganancia requiere una nueva calibración!"
            NUDadjustRefChSignalText = "Ajuste de la amplificación de la señal para el detector (canal 2).
Detector de luz directa, ajustar este valor con líquido claro / concentración cero en el sensor así,  
que se obtiene una lectura entre 3900 y 4000 en el campo adyacente.

Nota:
El cambio de la ganancia requiere una nueva calibración!"
            NUDlampVoltageText = "Ajuste la alimentación de la lámpara / LED con las teclas de flechas o mediante una entrada directa a través del teclado. 

Nota:
Una potencia demasiado alta puede destruir la lámpara de medición / LED de su sensor!
Póngase en contacto con Cylenix si no está seguro de los requisitos de potencia de la lámpara de medición de su sensor."
            CBXsetAO_4mAText = "Seleccione esta opción y conecte un medidor de mA a la salida analógica del transmisor.
Ajuste la configuración hasta que su medidor lea 4mA."
            CBXsetAO_20mAText = "Seleccione esta opción y conecte un medidor de mA a la salida analógica del transmisor.
Ajuste la configuración hasta que su medidor lea 20mA."
            RDB_0to20Text = "Seleccione esta opción para ajustar la salida analógica del transmisor a 0-20mA."
            RDB_4to20Text = "Seleccione esta opción para ajustar la salida analógica del transmisor a 4-20mA."
            RDB_AOonError2mAText = "Seleccione esta opción para ajustar la salida analógica del transmisor a 2mA para reportar una falla."
            RDB_AOonError22mAText = "Seleccione esta opción para ajustar la salida analógica del transmisor a 22mA para reportar una falla."
            TableLayoutPanel7Text = "Los valores de señal para corriente oscura y corriente máxima se generan al ejecutar la función -Leer muestra cero- en el menú de calibración."
            LBLsystemFail_FailText = "Fallo del sistema, baja transmisión!"
            LBLsystemFail_OKText = "Estado del sistema OK!"
            LBLalarmStatus_OffText = "Relé de valor nominal: ¡Alarma apagada!"
            LBLalarmStatus_OnText = "Relé de valor nominal: ¡Alarma activada!"
            LBLphotometryText = "- Fotómetro UV
- Fotómetro NIR
- Fotómetro de color
- Luz difusa Fotómetro de turbidez"
            CHBXmeasureTransmissionText = "Conmuta el sistema de medición a la adquisición de datos brutos de la transmisión de luz (%).

Nota:
La medida de transmisión (%) es una unidad determinada físicamente para registrar la atenuación de la luz,
no se requiere ninguna otra calibración utilizando muestras de calibración."
            NUDcleaningIntervallText = "Especifica el intervalo de limpieza (relé nº 2) para el sensor.
El intervalo máximo de limpieza es de 2880 minutos (48h)."
            NUDcleaningDurationText = "Especifique la duración de la limpieza.
El tiempo máximo de limpieza es de 600 segundos."
            NUDcleaningDelayText = "Ajustar el retraso del inicio de la medición después de la limpieza (Sec.).
El retraso máximo es de 600 segundos."
            RDBcleaningText = "Especifica el relé Nº 2 como un relé de control para un ciclo de limpieza."
            RDBSysFailText = "Especifica el relé nº 2 para la indicación de fallos."
            ' The Spanish note quotes the Spanish apply caption character for character and names
            ' the menu -Ajustes básicos-, the GroupBox3 caption of this block.
            CMDeraseEEpromText = "Nota:
Pulsar el botón -Aplicar la configuración al transmisor de medició- en el menú -Ajustes básicos- después de borrar los EEproms!
De lo contrario el transmisor perderá sus ajustes después de reiniciar / resetear. El borrado tarda unos 10 segundos"
            ChBX_AOtestText = "Nota:
La salida analógica puede ser comprobada usando el campo de ajuste correspondiente.
Ponga la salida a cualquier valor entre 0mA (0) y alrededor de 22mA (4095) usando 
las teclas de flechas o mediante la introducción directa con el teclado."
            CMDhardwareTestText = "Accediendo al menú de prueba de los componentes de hardware."
            CMDreturnHardwareSettingsText = "Vuelve al menú anterior. Establece la salida analógica y los relés de vuelta al funcionamiento normal."
        End If

        ' Language 5 is Italian.
        If Start.LanguagePointer = 5 Then
            ' The Italian captions only replace the designer text when LanguagePointer is 5.
            LBLselectComPort.Text = "Seleziona porta di COM"
            CMDConnect.Text = "Stabilire"
            CMDdisconnect.Text = "Staccare"
            LBLsetMaxRange.Text = "Inserisci campo di misura massimo >"
            LBLsetRange.Text = "Inserisci campo di misura"
            LBLenterUnit.Text = "Inserire l'unità di misura"
            LBLdamp.Text = "Fattore di smorzamento"
            LBLoffset.Text = "Regola l'offset zero"
            LBLgain.Text = "Regola guadagno"
            LBLsetpoint.Text = "Impostare l'setpoint del relè"
            LBLhysterese.Text = "Impostare l'isteresi del relè"
            CMDaccessMesuringScreen.Text = "Schermata di misura"
            LBLlampVoltage.Text = "imposta l'intensità lampada/LED"
            LBLmeasuringValue.Text = "Valori di misurazione"
            LBL_SampleConc.Text = "Concentrazioni di campioni"
            ' In Italian the shown wait text, Trasferimento dati!, and the stored
            ' LBL_ReceiveDataText use different wordings.
            LBL_ReceiveData.Text = "Trasferimento dati!"
            LBLadjustMeasSignal.Text = "Regola il segnale canale 1"
            LBLadjustRefSignal.Text = "Regola il segnale canale 2"
            CMDsystemSet.Text = "Leggere punto zero"
            LBLmaxRangeInAU.Text = "Campo di misura fisico massimo >"
            LBLrawReading.Text = "Valore fisico misurato attuale >"
            CMDreadSample1.Text = "Leggere campione 1"
            CMDreadSample2.Text = "Leggere campione 2"
            CMDreadSample3.Text = "Leggere campione 3"
            CMDreadSample4.Text = "Leggere campione 4"
            LBLaccessCode.Text = "Inserisci codice accesso"
            CMDfactoryAccess.Text = "Accesso Esperto"
            CMDsafeToFile.Text = "Impostazioni sicure su file"
            CMDreadFromFile.Text = "Leggi impostazioni dal file"
            CMDgetTransmitterSettings.Text = "Ottieni impostazioni del trasmettitore misura"
            ' The Italian CMDeraseEEpromText quotes this caption between dashes, so a change here
            ' calls for the same change there.
            CMDapplySettings.Text = "Trasferire le impostazioni sul trasmettitore misura"
            CHBXmeasureAU.Text = "Misura dell'assorbanza (AU)"
            CMDbasicSettings.Text = "Impostazioni di base"
            CMDhardwareSettings.Text = "Impostazioni hardware"
            CMDcalMenu.Text = "Calibrazione"
            RDBSingleWavelenght.Text = "Assorbimento a canale singolo"
            RDBdualWavelength.Text = "assorbimento a canale doppio"
            RDBscatteredLight.Text = "Torbidità a luce diffusa"
            GroupBox6.Text = "Test Hardware"
            GroupBox3.Text = "Impostazioni di base"
            GroupBox2.Text = "Taratura"
            GroupBox1.Text = "Impostazioni hardware"
            CMDhardwareTest.Text = "Test Hardware"
            LBLRange2.Text = "Campo di misura"
            LBLUnit2.Text = "Unità di misura"
            LBLDamp2.Text = "Fattore di smorzamento"
            LBLSetpt2.Text = "Setpoint del relè"
            LBLHyst2.Text = "Isteresi del relè"
            CHBXmeasureTransmission.Text = "Misura della trasmissione (%)"
            LBLcleaningInterval.Text = "Intervallo di pulizia (minuti)"
            LBLcleaningDuration.Text = "Durata della pulizia (sec)"
            LBLdelayTime.Text = "Ritardo di misura dopo la pulizia (sec.)"
            LBLrel4function.Text = "Specificare la funzione del relè"
            RDBSysFail.Text = "Errore sist."
            RDBcleaning.Text = "Pulizia"
            CMDeraseEEprom.Text = "Cancella  EEprom"
            CMDreturnHardwareSettings.Text = "Ritorno alle impostazioni hardware"
            ChBX_Rel_1_on.Text = "Relè 1 su"
            ChBX_Rel_1_off.Text = "Relè 1 off"
            ChBX_Rel_2_on.Text = "Relè 2 su"
            ChBX_Rel_2_off.Text = "Relè 2 off"
            CBXsetAO_4mA.Text = "Calibrazione AO (4mA)"
            CBXsetAO_20mA.Text = "Calibrazione AO (20mA)"
            LBLselectErrorSignal.Text = "Segnale AO in errore"
            LBLselectAOsignal.Text = "Seleziona segnale AO"
            RDB_AOonError2mA.Text = "AO a errore 2mA"
            RDB_AOonError20mA.Text = "AO a errore 20mA"
            RDB_AOonError22mA.Text = "AO a errore 22mA"

            LBL_SystemSetHideText = "Attendere prego!"
            LBL_ReceiveDataText = "Ricezione dei dati, attendere prego!"

            ProceedText = "desidera continuare?"
            ExitText = "Uscire dal programma senza mettere in sicurezza i dati o applicare al trasmettitore?"
            ConnectText = "Stabilire un collegamento con l'amplificatore di misura, assicurarsi che sia stata selezionata la corretta ComPort!"
            ComportText = "Selezionate la corretta ComPort del vostro amplificatore."
            DisconnectText = "Scollega il collegamento tra il PC e l'amplificatore."
            GetSettingsText = "Clicca qui per trasferire le impostazioni dell'amplificatore sul tuo PC."
            NUDsetRangeText = "Impostare il campo di misura desiderato con i tasti freccia o con l'immissione diretta da tastiera.
Il campo di misura corrisponde all'uscita analogica del trasmettitore (0/4-20mA).

Nota:
Il campo di misura non deve superare il campo massimo tarato (menu di calibrazione)!"
            TBXmeasuringUnitText = "Inserire l'unità di misura.
L'unità è limitata a quattro caratteri (ASCII)."
            NUDdampText = "Impostare l'attenuazione desiderata del valore di misura con i tasti freccia o immettendo direttamente da tastiera. (Valori compresi tra 1 e 25).
Una maggiore attenuazione porta a risultati di misura più stabili in condizioni di processo rumorose."
            NUDoffsetText = "Impostare l'offset zero desiderato con i tasti freccia o immettendo direttamente da tastiera.
L'offset zero consente di impostare i risultati di misura a zero. Assicurarsi che il sensore misuri una concentrazione zero durante questo processo."
            ' The Italian gain range uses a decimal comma, 0,5, as fixed text.
            NUDgainText = "Impostare il guadagno di misura desiderato con i tasti freccia o immettendo direttamente da tastiera. (Valori compresi tra 0,5 e 2).
Il menu Pendenza consente di correggere la calibrazione. Accertarsi che il sensore misuri una concentrazione nota vicina alla portata massima, 
Cambiare il guadagno finché il display del trasmettitore non mostra questa concentrazione."
            NUDsetpointText = "Impostare il punto d'intervento desiderato con i tasti freccia o con l'immissione diretta da tastiera.
Il punto di commutazione del relè definisce la concentrazione di commutazione del relè di allarme nel trasmettitore, 
L'allarme scatta quando la concentrazione supera questo valore."
            NUDhystereseText = "Impostare il valore di isteresi desiderato con i tasti freccia o immettendo direttamente da tastiera.
Il valore di isteresi influenza il punto di commutazione del relè di allarme nel trasmettitore.
L'allarme scatta quando la concentrazione supera il punto di commutazione più il valore di isteresi.
L'allarme viene resettato se la concentrazione scende al di sotto di una concentrazione del punto di commutazione meno il valore di isteresi."
            CMDapplySettingsText = "Scrivere tutte le impostazioni nella memoria permanente del trasmettitore."
            CMDsafeToFileText = "Salva le impostazioni sul disco rigido del computer.
Si consiglia di combinare il numero di serie del trasmettitore e la data come nome del file di backup.
Esempio: AU2019_03250_03250_31_12_2019
Questo è utile per identificare il file di backup se si dispone di più di un trasmettitore."
            CMDreadFromFileText = "Importa i dati da un file di backup dal disco rigido del computer.

Nota:
Non dimenticare di trasferire queste impostazioni nella memoria permanente del trasmettitore."
            TBXfactoryAccessCodeText = "Inserire il codice corretto per accedere ai menu esperti.

Nota:
Il codice di accesso corretto si trova nel manuale del trasmettitore o contattare la Obnomex Norvelix GmbH."
            CMDfactoryAccessText = "Richiamare il menu per esperti.

Nota:
Il codice di accesso corretto si trova nel manuale del trasmettitore o contattare la Obnomex Norvelix GmbH."
            CMDbasicSettingsText = "Richiamare il menu impostazioni di base."
            CMDcalMenuText = "Richiamare il menu di calibrazione."
            CMDhardwareSettingsText = "Richiamare il menu per le impostazioni hardware."
            NUDsetMaxRangeText = "Impostare il campo di misura massimo desiderato con i tasti freccia o immettendo direttamente da tastiera. (Valori da 5 a 6500).

Nota:
Si consiglia di impostare il campo massimo al doppio del valore del proprio campo di misura.
È necessario eseguire una nuova calibrazione se si modifica l'intervallo massimo dopo la calibrazione.
È possibile impostare qualsiasi campo di misura entro i limiti compresi tra lo zero e il campo massimo."
            LBLmaxRangeAUText = "Visualizzazione del campo massimo di misura fisica.
Questo valore viene calcolato automaticamente durante la procedura di azzeramento."
            LBLrawReadingDisplayText = "Visualizzazione del valore attuale físico misurato
Da questi valore grezzo, tutti gli altri valori misurati sono calcolati in unità diverse."
            CMDsystemSetText = "Preparare un liquido di calibrazione a concentrazione zero (liquido trasparente).
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di calibrazione.Proteggere il sensore dalla luce ambientale e fare clic sul pulsante -Leggere il punto zero-.
Proteggere il sensore dalla luce ambientale e fare clic sul pulsante -Leggere il punto zero-.

Lo strumento calcola il campo di misura fisico massimo e
il liquido viene utilizzato come valore di misura zero."
            CMDreadSample1Text = "Preparare un liquido di calibrazione vicino alla concentrazione raccomandata che si legge nel campo della concentrazione.
Inserire la concentrazione esatta del campione di calibrazione nel relativo campo di concentrazione.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore grezzo del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante.
Continuare con il prossimo campione di calibrazione."
            CMDreadSample2Text = "Preparare un liquido di calibrazione vicino alla concentrazione raccomandata che si legge nel campo della concentrazione.
Inserire la concentrazione esatta del campione di calibrazione nel relativo campo di concentrazione.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore grezzo del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante.
Continuare con il prossimo campione di calibrazione."
            CMDreadSample3Text = "Preparare un liquido di calibrazione vicino alla concentrazione raccomandata che si legge nel campo della concentrazione.
Inserire la concentrazione esatta del campione di calibrazione nel relativo campo di concentrazione.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore grezzo del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante.
Continuare con il prossimo campione di calibrazione."
            CMDreadSample4Text = "Preparare un liquido di calibrazione vicino alla concentrazione raccomandata che si legge nel campo della concentrazione.
Inserire la concentrazione esatta del campione di calibrazione nel relativo campo di concentrazione.
Riempire questo liquido di calibrazione nella cella di flusso del sensore.
Se si utilizza una sonda ad immersione, inserire la sonda in questo liquido di taratura.
Proteggere il sensore dalla luce ambiente e fare clic sul pulsante -Leggere campione ....-.

Il valore grezzo del campione viene misurato e visualizzato nel pannello di controllo accanto al pulsante."
            NUDsample1Text = "Il valore grezzo in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."
            NUDsample2Text = "Il valore grezzo in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."
            NUDsample3Text = "Il valore grezzo in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."
            NUDsample4Text = "Il valore grezzo in questa casella di controllo viene generato automaticamente durante la calibrazione,
se si fa clic sul pulsante -Leggi campione....- a sinistra di questo campo.
È possibile modificare questi valori utilizzando i tasti freccia o inserendoli direttamente dalla tastiera.
Questo valore rappresenta l'assorbimento fisico del campione di calibrazione."
            CHBXmeasureAUText = "Commutazione del sistema di misura su valori grezzi in unità di assorbimento (AU).

Nota:
La misurazione in unità di assorbimento (AU) è un'unità determinata fisicamente per misurare l'assorbimento della luce,
in questa modalità non è necessaria un'ulteriore calibrazione con campioni di calibrazione."
            RDBSingleWavelenghtText = "Configura il trasmettitore per il collegamento di sensori di assorbimento a canale singolo."
            RDBdualWavelengthText = "Configura il trasmettitore per il collegamento di sensori di assorbimento a due canali."
            RDBscatteredLightText = "Configura il trasmettitore per il collegamento di sensori di torbidità a luce diffusa."
            NUDadjustMeasChSignalText = "Impostazione dell'amplificazione del segnale per il rivelatore (canale 1).
Se è collegato un rilevatore a luce diretta, impostare questo valore quando il liquido è chiaro / concentrazione zero nel sensore, 
che nel campo adiacente venga visualizzato un valore di misura compreso fra 3900 e 4000.
Se è collegato un rilevatore di luce diffusa, impostare questo valore alla massima concentrazione nel sensore, 
che si ottiene un valore di misura compreso tra 2000 e 2200 nel campo adiacente.

Nota:
Una modifica del guadagno richiede una nuova calibrazione!"
            ' The Italian channel 2 text is built from fewer lines than channel 1. Both are still
            ' set here so that SetToolTip receives Italian text for both gain boxes.
            NUDadjustRefChSignalText = "Imposta il guadagno del segnale per il rivelatore del canale 2.
Impostare i segnali trasmessi/assorbimento su un valore compreso tra 3900 e 4000 con un liquido trasparente (concentrazione zero) nel sensore. 

Nota:
La modifica del guadagno richiede una nuova calibrazione."
            NUDlampVoltageText = "Regolare l'alimentazione della lampada / LED con i tasti freccia o con l'immissione diretta da tastiera. 

Nota:
Una potenza troppo elevata può distruggere la lampada di misurazione / LED nel sensore!
Contattare Cylenix se non si è sicuri della potenza richiesta dalla lampada di misura del proprio sensore."
            CBXsetAO_4mAText = "Selezionare questa opzione e collegare un misuratore di mA all'uscita analogica del trasmettitore.
Regolare l'impostazione fino a quando lo strumento legge 4mA."
            CBXsetAO_20mAText = "Selezionare questa opzione e collegare un misuratore di mA all'uscita analogica del trasmettitore.
Regolare l'impostazione fino a quando lo strumento legge 20mA."
            RDB_0to20Text = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 0-20mA."
            RDB_4to20Text = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 4-20mA."
            RDB_AOonError2mAText = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 2mA per segnalare un guasto."
            RDB_AOonError22mAText = "Selezionare questa opzione per impostare l'uscita analogica del trasmettitore su 22mA per segnalare un guasto."
            TableLayoutPanel7Text = "I valori del segnale per la corrente scura e la corrente massima vengono generati durante l'esecuzione della funzione -Leggere punto zero - nel menu di calibrazione."
            LBLsystemFail_FailText = "Guasto al sistema, trasmissione bassa!"
            LBLsystemFail_OKText = "Stato del sistema OK!"
            LBLalarmStatus_OffText = "Relè di riferimento: Allarme disattivato!"
            LBLalarmStatus_OnText = "Relè di riferimento: Allarme attivato!"
            LBLphotometryText = "- Fotometro UV
- Fotometro NIR
- Fotometro a colori
- Luce diffusa Fotometro di torbidità"
            CHBXmeasureTransmissionText = "Commuta il sistema di misura su acquisizione dati grezzi della trasmissione luminosa (%).

Nota:
La misura della trasmissione (%) è un'unità determinata fisicamente per la registrazione dell'attenuazione della luce,
non è necessaria un'ulteriore calibrazione con campioni di calibrazione."
            NUDcleaningIntervallText = "Specifica l'intervallo di pulizia (relè n. 2) per il sensore.
L'intervallo massimo di pulizia è di 2880 minuti (48 ore)."
            NUDcleaningDurationText = "Specificare la durata della pulizia.
Il tempo massimo di pulizia è di 600 secondi."
            NUDcleaningDelayText = "Impostare il ritardo dell'inizio della misura dopo la pulizia (Sec.).
Il ritardo massimo è di 600 secondi."
            RDBcleaningText = "Specifica il relè n. 2 come relè di controllo per un ciclo di pulizia."
            RDBSysFailText = "Specifica il relè n. 2 per l'indicazione di guasto."
            ' The Italian note quotes the Italian apply caption and the Impostazioni di base menu,
            ' which matches GroupBox3 in this block.
            CMDeraseEEpromText = "Attenzione:
Premere il pulsante -Trasferire le impostazioni sul trasmettitore misura- nel menu -Impostazioni di base- dopo aver cancellato gli EEproms!
Altrimenti il trasmettitore perderà le sue impostazioni dopo il riavvio/reset. La cancellazione richiede circa 10 secondi"
            ChBX_AOtestText = "Nota:
L'uscita analogica può essere controllata usando il campo di impostazione corrispondente.
Impostare l'uscita su un valore qualsiasi tra 0mA (0) e circa 22mA (4095) utilizzando 
i tasti freccia o tramite immissione diretta con la tastiera."
            CMDhardwareTestText = "Accesso al menu per il test dei componenti hardware."
            CMDreturnHardwareSettingsText = "Ritorna al menu precedente. Riporta l'uscita analogica e i relè al funzionamento normale."
        End If

        ' Language 6 is Dutch.
        If Start.LanguagePointer = 6 Then
            ' The Dutch captions only replace the designer text when LanguagePointer is 6.
            LBLselectComPort.Text = "Selecteer Communicatiepoort"
            CMDConnect.Text = "Koppelen"
            CMDdisconnect.Text = "Loskoppelen"
            LBLsetMaxRange.Text = "Voer maximale meetbereik >"
            LBLsetRange.Text = "Voer meetbereik in"
            LBLenterUnit.Text = "Selecteer Maateenheid"
            LBLdamp.Text = "Demping"
            LBLoffset.Text = "Zero"
            LBLgain.Text = "Versterkingsfactor"
            LBLsetpoint.Text = "Relais Setpoint"
            LBLhysterese.Text = "Relais Hysterese"
            CMDaccessMesuringScreen.Text = "Toegang meetscherm"
            LBLlampVoltage.Text = "Intensiteit Lamp / LED"
            LBLmeasuringValue.Text = "Meetwaarden"
            LBL_SampleConc.Text = "Concentraties monsters"
            ' In Dutch the shown wait text, Datatransfer wachten!, and the stored
            ' LBL_ReceiveDataText use different wordings.
            LBL_ReceiveData.Text = "Datatransfer wachten!"
            LBLadjustMeasSignal.Text = "Stel Kanaal 1 Lichtsignaal in"
            LBLadjustRefSignal.Text = "Stel Kanaal 2 Lichtsignaal in"
            CMDsystemSet.Text = "Lees het nulpunt"
            LBLmaxRangeInAU.Text = "Maximaal fysiek meetbereik >"
            LBLrawReading.Text = "Actuele fysieke meetwaarde >"
            CMDreadSample1.Text = "lees monster 1"
            CMDreadSample2.Text = "lees monster 2"
            CMDreadSample3.Text = "lees monster 3"
            CMDreadSample4.Text = "lees monster 4"
            LBLaccessCode.Text = "Voer de Toegangscode in"
            CMDfactoryAccess.Text = "Expert Toegang"
            CMDsafeToFile.Text = "Sla parameters in file"
            CMDreadFromFile.Text = "Lees Instellingen uit file"
            CMDgetTransmitterSettings.Text = "Lees versterkerinstellingen"
            CMDapplySettings.Text = "Schrijf instellingen in de meetversterker"
            CHBXmeasureAU.Text = "Absorptiemeting (AU)"
            CMDbasicSettings.Text = "Basisinstellingen"
            CMDhardwareSettings.Text = "Hardware Instellingen"
            CMDcalMenu.Text = "Kalibrering"
            RDBSingleWavelenght.Text = "enkel kanaal absorptie"
            RDBdualWavelength.Text = "tweekanaals absorptie"
            RDBscatteredLight.Text = "Strooilicht troebelheid meting"
            GroupBox6.Text = "Test Hardware"
            GroupBox3.Text = "Basisinstellingen"
            GroupBox2.Text = "Ijking"
            GroupBox1.Text = "Hardware instellingen"
            CMDhardwareTest.Text = "Hardware Test"
            LBLRange2.Text = "Meetbereik"
            LBLUnit2.Text = "Maateenheid"
            LBLDamp2.Text = "Demping"
            LBLSetpt2.Text = "Relais Setpoint"
            LBLHyst2.Text = "Relais Hysterese"
            CHBXmeasureTransmission.Text = "Transmissiemeting (%)"
            LBLcleaningInterval.Text = "Reinigingsinterval (minuten)"
            LBLcleaningDuration.Text = "Reinigingsduur (sec.)"
            LBLdelayTime.Text = "Meetvertraging na reiniging (sec.)"
            LBLrel4function.Text = "Relaisfunctie"
            RDBSysFail.Text = "Systeemfout"
            RDBcleaning.Text = "Reiniging"
            CMDeraseEEprom.Text = "Wis  EEprom"
            CMDreturnHardwareSettings.Text = "Terug naar Hardware-instellingen"
            ChBX_Rel_1_on.Text = "Relais 1 aan"
            ChBX_Rel_1_off.Text = "Relais 1 uit"
            ChBX_Rel_2_on.Text = "Relais 2 aan"
            ChBX_Rel_2_off.Text = "Relais 2 uit"
            CBXsetAO_4mA.Text = "Kalibratie AO (4mA)"
            CBXsetAO_20mA.Text = "Kalibratie AO (20mA)"
            LBLselectErrorSignal.Text = "AO Signaal bij fout"
            LBLselectAOsignal.Text = "Selecteer AO-signaal"
            RDB_AOonError2mA.Text = "AO fout 2mA"
            RDB_AOonError20mA.Text = "AO fout 20mA"
            RDB_AOonError22mA.Text = "AO fout 22mA"

            LBL_SystemSetHideText = "Even geduld!"
            LBL_ReceiveDataText = "Gegevens ontvangen, even geduld!"

            ProceedText = "wilt u verdergaan?"
            ExitText = "Programma afsluiten zonder gegevens op te slaan of naar de meetversterker te schrijven?"
            ConnectText = "Maak een verbinding met de meetversterker, zorg ervoor dat de juiste ComPort is geselecteerd!"
            ComportText = "Selecteer de juiste ComPort van uw meetversterker."
            DisconnectText = "Ontkoppelt de verbinding tussen PC en meetversterker."
            GetSettingsText = "Klik hier om de meetversterkerinstellingen over te brengen naar uw PC."
            NUDsetRangeText = "Stel het gewenste meetbereik in met de pijltjestoetsen of door directe invoer via het toetsenbord.
Het meetbereik komt overeen met de analoge uitgang van de zender (0/4-20mA).

Opmerking:
Het meetbereik mag het gekalibreerde maximale bereik (kalibratiemenu) niet overschrijden!"
            TBXmeasuringUnitText = "Voer uw meeteenheid in.
De eenheid is beperkt tot vier tekens (ASCII)."
            NUDdampText = "Stel de gewenste meetwaardedemping in met de pijltjestoetsen of door directe invoer via het toetsenbord. (Waarden tussen 1 en 25).
Hogere demping leidt tot stabielere meetresultaten onder lawaaierige procesomstandigheden."
            NUDoffsetText = "Stel de gewenste nul offset in met de pijltjestoetsen of door directe invoer via het toetsenbord.
De nul offset maakt het mogelijk om de meetresultaten op nul te zetten. Zorg ervoor dat uw sensor tijdens dit proces een nulconcentratie meet."
            ' The Dutch gain range uses a decimal comma, 0,5, as fixed text.
            NUDgainText = "Stel de gewenste meetversterking in met de pijltjestoetsen of door directe invoer via het toetsenbord. (Waarden tussen 0,5 en 2).
In het Hellingmenu kunt u de kalibratie corrigeren. Zorg ervoor dat uw sensor een bekende concentratie in de buurt van het maximale bereik meet, 
Wijzig de versterking totdat deze concentratie op het display van uw zender wordt weergegeven."
            NUDsetpointText = "Stel het gewenste schakelpunt in met de pijltjestoetsen of door directe invoer via het toetsenbord.
Het relaisschakelpunt bepaalt de schakelconcentratie van het alarmrelais in de zender, 
Het alarm wordt geactiveerd wanneer de concentratie deze waarde overschrijdt."
            NUDhystereseText = "Stel de gewenste hysteresiswaarde in met de pijltjestoetsen of door directe invoer via het toetsenbord.
De hysteresiswaarde beïnvloedt het schakelpunt van het alarmrelais in de zender.
Het alarm wordt geactiveerd wanneer de concentratie het schakelpunt plus de hysteresiswaarde overschrijdt.
Het alarm wordt gereset als de concentratie onder een concentratie van het schakelpunt minus de hysteresiswaarde daalt."
            CMDapplySettingsText = "Schrijf alle instellingen in het permanente geheugen van uw meetversterker."
            CMDsafeToFileText = "Slaat uw instellingen op de harde schijf van uw computer op.
Wij adviseren een combinatie van het serienummer van uw meetversterker en de datum als naam voor het back-upbestand.
Voorbeeld: AU2019_03255_31_12_2019
Dit is handig voor het identificeren van het back-upbestand als u meer dan één meetversterker heeft."
            CMDreadFromFileText = "Importeert gegevens van een back-upbestand van de harde schijf van uw computer.

Opmerking:
Vergeet niet deze instellingen over te brengen naar het permanente geheugen van uw meetversterker."
            TBXfactoryAccessCodeText = "Voer de juiste code in om de expertmenu's te openen.

Opmerking:
De juiste toegangscode vindt u in de handleiding van de meetversterker of neem contact op met Obnomex Norvelix GmbH."
            CMDfactoryAccessText = "Bel expertmenu's.

Opmerking:
De juiste toegangscode vindt u in de handleiding van de zender of neem contact op met Obnomex Norvelix GmbH."
            CMDbasicSettingsText = "Roept het menu voor de basisinstellingen op."
            CMDcalMenuText = "Roep het kalibratiemenu op."
            CMDhardwareSettingsText = "Roep het menu voor de hardware-instellingen op."
            NUDsetMaxRangeText = "Stel het gewenste maximale meetbereik in met de pijltjestoetsen of door directe invoer via het toetsenbord (waarden van 5 tot 6500).

Opmerkingen:
Wij raden u aan het maximale bereik op tweemaal de waarde van uw meetbereik in te stellen.
U moet een nieuwe kalibratie uitvoeren als u het maximale bereik na de kalibratie wijzigt.
U kunt een willekeurig meetbereik instellen binnen de grenzen tussen nul en maximum bereik."
            LBLmaxRangeAUText = "Weergave van het maximale fysieke meetbereik.
Deze waarde wordt automatisch berekend tijdens de nulpuntprocedure."
            LBLrawReadingDisplayText = "Weergave van de actuele fysieke meetwaarden.
Op basis van deze Waarden worden alle andere meetwaarden in verschillende eenheden berekend."
            CMDsystemSetText = "Bereid een kalibratievloeistof met nulconcentratie (heldere vloeistof).
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op de -Less nulpunt - knop.

Het instrument berekent het maximale fysieke meetbereik en
de vloeistof wordt gebruikt als een gemeten waarde van nul."
            CMDreadSample1Text = "Bereid een kalibratievloeistof die dicht bij de aanbevolen concentratie ligt die je in het concentratieveld leest.
Voer de exacte concentratie van je kalibratiemonster in het desbetreffende concentratieveld in.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De ruwe waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop.
Ga verder met het volgende kalibratiemonster."
            CMDreadSample2Text = "Bereid een kalibratievloeistof die dicht bij de aanbevolen concentratie ligt die je in het concentratieveld leest.
Voer de exacte concentratie van je kalibratiemonster in het desbetreffende concentratieveld in.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De ruwe waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop.
Ga verder met het volgende kalibratiemonster."
            CMDreadSample3Text = "Bereid een kalibratievloeistof die dicht bij de aanbevolen concentratie ligt die je in het concentratieveld leest.
Voer de exacte concentratie van je kalibratiemonster in het desbetreffende concentratieveld in.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De ruwe waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop.
Ga verder met het volgende kalibratiemonster."
            CMDreadSample4Text = "Bereid een kalibratievloeistof die dicht bij de aanbevolen concentratie ligt die je in het concentratieveld leest.
Voer de exacte concentratie van je kalibratiemonster in het desbetreffende concentratieveld in.
Vul deze kalibratievloeistof in de flowcel van uw sensor.
Als u een dompelsonde gebruikt, plaatst u de sonde in deze kalibratievloeistof.
Bescherm de sensor tegen omgevingslicht en klik op  -Lees monster ...-.

De ruwe waarde van het monster wordt gemeten en weergegeven op het bedieningspaneel naast de knop."
            NUDsample1Text = "De ruwe waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."
            NUDsample2Text = "De ruwe waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."
            NUDsample3Text = "De ruwe waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."
            NUDsample4Text = "De ruwe waarde in dit selectievakje wordt automatisch gegenereerd tijdens de kalibratie,
als u op de -Lees monster....-knop aan de linkerkant van dit veld klikt.
U kunt deze waarden bewerken met de pijltjestoetsen of door ze rechtstreeks via het toetsenbord in te voeren.
Deze waarde vertegenwoordigt de fysieke absorptie van uw kalibratiemonster."
            CHBXmeasureAUText = "Omschakelen van het meetinstrument naar ruwe waarden in absorptie-eenheden (AU).

Opmerking:
De meting in absorptie-eenheden (AU) is een fysisch bepaalde eenheid voor het meten van de lichtabsorptie,
in deze modus is geen verdere kalibratie met behulp van kalibratiemonsters nodig."
            RDBSingleWavelenghtText = "Configureert de meetinstrument voor de aansluiting van eenkanaalsabsorptiesensoren."
            RDBdualWavelengthText = "Configureert de meetinstrument voor de aansluiting van tweekanaals absorptiesensoren."
            RDBscatteredLightText = "Configureert de meetinstrument voor het aansluiten van strooilicht troebelheidssensoren."
            NUDadjustMeasChSignalText = "Instellen van de signaalversterking voor de detector (kanaal 1).
Als er een directe lichtdetector is aangesloten, stelt u deze waarde in wanneer de vloeistof helder / nulconcentratie in de sensor is, 
so dat een meetwaarde tussen 3900 en 4000 wordt weergegeven in het aangrenzende veld.
Als er een strooilichtdetector is aangesloten, stelt u deze waarde in op de maximale concentratie in de sensor, 
so dat je een gemeten waarde krijgt tussen 2000 en 2200 in het aangrenzende veld.

Opmerking:
Een verandering van de versterking vereist een nieuwe kalibratie!"
            NUDadjustRefChSignalText = "Instellen van de signaalversterking voor de detector (kanaal 2).
Een directe lichtdetector is aangesloten, stelt u deze waarde in wanneer de vloeistof helder / nulconcentratie in de sensor is, 
so dat een meetwaarde tussen 3900 en 4000 wordt weergegeven in het aangrenzende veld.

Opmerking:
Een verandering van de versterking vereist een nieuwe kalibratie!"
            NUDlampVoltageText = "Stel de lamp / LED-voeding in met de pijltjestoetsen of door directe invoer via het toetsenbord. 

Opmerking:
Een te hoog vermogen kan de meetlamp / LED in uw sensor kapot maken!
Neem contact op met Cylenix als u niet zeker bent van het benodigde vermogen van de meetlamp van uw sensor."
            CBXsetAO_4mAText = "WSelecteer deze optie en sluit een mA meter aan op de analoge uitgang van de meetomvormer.
Pas de instelling aan tot uw meter 4mA aangeeft."
            CBXsetAO_20mAText = "Selecteer deze optie en sluit een mA meter aan op de analoge uitgang van de meetomvormer.
Pas de instelling aan tot uw meter 20mA aangeeft."
            RDB_0to20Text = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 0-20mA."
            RDB_4to20Text = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 4-20mA."
            RDB_AOonError2mAText = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 2mA om een storing te melden."
            RDB_AOonError22mAText = "Selecteer deze optie om de analoge uitgang van de meetomvormer in te stellen op 22mA om een storing te melden."
            TableLayoutPanel7Text = "De signaalwaarden voor donkere stroom en maximale stroom worden gegenereerd bij het uitvoeren van de functie -Lees  nulpunt - in het kalibratiemenu."
            LBLsystemFail_FailText = "Systeemfout, lage transmissie!"
            LBLsystemFail_OKText = "Systeemstatus OK!"
            LBLalarmStatus_OffText = "Setpointrelais: Alarm uit!"
            LBLalarmStatus_OnText = "Setpoint relais: Alarm aan!"
            LBLphotometryText = "- UV Fotometer
- NIR Fotometer
- Kleurfotometer
- Strooilicht Troebelheidsfotometer"
            CHBXmeasureTransmissionText = "Schakelt het meetsysteem over op de ruwe data-acquisitie van de lichttransmissie (%).

Opmerking:
De transmissiemeting (%) is een fysisch bepaalde eenheid voor het registreren van de lichtdemping,
er is geen verdere kalibratie met behulp van kalibratiemonsters nodig."
            NUDcleaningIntervallText = "Geeft het reinigingsinterval (relais nr. 2) voor de sensor aan.
Het maximale reinigingsinterval is 2880 minuten (48 uur)."
            NUDcleaningDurationText = "Geef de reinigingsduur aan.
De maximale reinigingstijd is 600 seconden."
            NUDcleaningDelayText = "Stel de startvertraging van de meting na de reiniging in (Sec.).
De maximale vertraging is 600 seconden."
            RDBcleaningText = "Specificeert relais nr. 2 als stuurrelais voor een reinigingscyclus."
            RDBSysFailText = "Specificeert relais nr. 2 voor storingsindicatie."
            ' The Dutch note names the menu -Basisinstellingen-, the Dutch caption of both
            ' GroupBox3 and CMDbasicSettings.
            CMDeraseEEpromText = "Opmerking:
Druk op de knop -Schrijf basisinstellingen in de meetversterker- in het menu -Basisinstellingen- na het wissen van EEproms!
Anders verliest de Meetversterker zijn Instellingen na Herstart / Reset. Wissen duurt ongeveer 10 seconden"
            ChBX_AOtestText = "Opmerking:
De analoge uitgang kan worden gecontroleerd met behulp van het bijbehorende instelveld.
Stel de uitgang in op een willekeurige waarde tussen 0mA (0) en ongeveer 22mA (4095) met behulp van 
de pijltjestoetsen of door directe invoer met het toetsenbord"
            CMDhardwareTestText = "Toegang tot het menu voor het testen van de hardwarecomponenten."
            CMDreturnHardwareSettingsText = "Keert terug naar het vorige menu. Stelt de analoge uitgang en het relais terug naar de normale werking."
        End If

        ' This must come after the language blocks. SetToolTip stores the string it is handed at
        ' the time of the call, and a later assignment to a Text member does not reach the
        ' tooltip. Switching language at run time would mean repeating these calls.
        With ToolTip1

            ' Each call binds one control to one string. A second SetToolTip call for the same
            ' control replaces its text, so the order of calls for different controls does not
            ' change the result.
            .SetToolTip(CMDConnect, ConnectText)
            ' CBXcomport gets only this tooltip from the handler and no caption.
            .SetToolTip(CBXcomport, ComportText)
            .SetToolTip(CMDdisconnect, DisconnectText)
            .SetToolTip(CMDgetTransmitterSettings, GetSettingsText)
            ' The NUD boxes and the unit text box get tooltips but no captions. The labels
            ' captioned in the language blocks name them on screen.
            .SetToolTip(NUDsetRange, NUDsetRangeText)
            .SetToolTip(TBXmeasuringUnit, TBXmeasuringUnitText)
            .SetToolTip(NUDdamp, NUDdampText)
            .SetToolTip(NUDoffset, NUDoffsetText)
            .SetToolTip(NUDgain, NUDgainText)
            .SetToolTip(NUDsetpoint, NUDsetpointText)
            .SetToolTip(NUDhysterese, NUDhystereseText)
            .SetToolTip(CMDapplySettings, CMDapplySettingsText)
            .SetToolTip(CMDsafeToFile, CMDsafeToFileText)
            .SetToolTip(CMDreadFromFile, CMDreadFromFileText)
            .SetToolTip(TBXfactoryAccessCode, TBXfactoryAccessCodeText)
            .SetToolTip(CMDfactoryAccess, CMDfactoryAccessText)
            .SetToolTip(CMDbasicSettings, CMDbasicSettingsText)
            ' These two buttons were hidden at the top of Load. The tooltip is registered now and
            ' shows only once another handler makes the button visible.
            .SetToolTip(CMDcalMenu, CMDcalMenuText)
            .SetToolTip(CMDhardwareSettings, CMDhardwareSettingsText)
            .SetToolTip(NUDsetMaxRange, NUDsetMaxRangeText)
            ' The tooltip goes on LBLmaxRangeAU, while the caption went on LBLmaxRangeInAU. The
            ' same split applies to LBLrawReadingDisplay on the next line.
            .SetToolTip(LBLmaxRangeAU, LBLmaxRangeAUText)
            .SetToolTip(LBLrawReadingDisplay, LBLrawReadingDisplayText)
            .SetToolTip(CMDsystemSet, CMDsystemSetText)
            .SetToolTip(CMDreadSample1, CMDreadSample1Text)
            .SetToolTip(CMDreadSample2, CMDreadSample2Text)
            .SetToolTip(CMDreadSample3, CMDreadSample3Text)
            .SetToolTip(CMDreadSample4, CMDreadSample4Text)
            ' The four sample boxes receive strings that are identical within each language. Only
            ' the control each string is bound to differs.
            .SetToolTip(NUDsample1, NUDsample1Text)
            .SetToolTip(NUDsample2, NUDsample2Text)
            .SetToolTip(NUDsample3, NUDsample3Text)
            .SetToolTip(NUDsample4, NUDsample4Text)
            ' The AU check box here and CHBXmeasureTransmission further down get separate
            ' tooltips, even though their texts end alike.
            .SetToolTip(CHBXmeasureAU, CHBXmeasureAUText)
            .SetToolTip(RDBSingleWavelenght, RDBSingleWavelenghtText)
            .SetToolTip(RDBdualWavelength, RDBdualWavelengthText)
            .SetToolTip(RDBscatteredLight, RDBscatteredLightText)
            .SetToolTip(NUDadjustMeasChSignal, NUDadjustMeasChSignalText)
            ' The channel 2 box gets its own string, which is not a copy of the channel 1 text
            ' above.
            .SetToolTip(NUDadjustRefChSignal, NUDadjustRefChSignalText)
            .SetToolTip(NUDlampVoltage, NUDlampVoltageText)
            .SetToolTip(CBXsetAO_4mA, CBXsetAO_4mAText)
            .SetToolTip(CBXsetAO_20mA, CBXsetAO_20mAText)
            ' RDB_0to20 and RDB_4to20 get tooltips here even though no language block gives them a
            ' caption.
            .SetToolTip(RDB_0to20, RDB_0to20Text)
            .SetToolTip(RDB_4to20, RDB_4to20Text)
            ' The list covers the 2mA and 22mA error buttons only. RDB_AOonError20mA gets no
            ' SetToolTip call.
            .SetToolTip(RDB_AOonError2mA, RDB_AOonError2mAText)
            .SetToolTip(RDB_AOonError22mA, RDB_AOonError22mAText)
            ' This tooltip belongs to the panel itself. It shows only while the pointer is over
            ' the panel's own surface, not over child controls that have no tooltip of their own.
            .SetToolTip(TableLayoutPanel7, TableLayoutPanel7Text)
            .SetToolTip(CHBXmeasureTransmission, CHBXmeasureTransmissionText)
            .SetToolTip(RDBSysFail, RDBSysFailText)
            .SetToolTip(RDBcleaning, RDBcleaningText)
            ' The cleaning boxes are bound in the order delay, interval, duration, unlike the
            ' order in which the strings were filled. Binding order has no effect on which text
            ' each box shows.
            .SetToolTip(NUDcleaningDelay, NUDcleaningDelayText)
            .SetToolTip(NUDcleaningIntervall, NUDcleaningIntervallText)
            .SetToolTip(NUDcleaningDuration, NUDcleaningDurationText)
            .SetToolTip(CMDeraseEEprom, CMDeraseEEpromText)
            ' The AO test hint goes on the check box. The hidden NUD_AOtestValue stays without a
            ' tooltip.
            .SetToolTip(ChBX_AOtest, ChBX_AOtestText)
            .SetToolTip(CMDhardwareTest, CMDhardwareTestText)
            ' This is the last binding. Every string passed above was filled in the language block
            ' that ran, or keeps the value it had before Load when no block ran.
            .SetToolTip(CMDreturnHardwareSettings, CMDreturnHardwareSettingsText)
        End With

        ' CByte converts to a Byte and accepts 0 to 255. A value outside that range throws an
        ' OverflowException here, outside the Try below, so the folder step would not run. If
        ' LanguagePointer is a floating type, CByte rounds to the nearest whole number with ties
        ' to even, so 2.5 becomes 2. The result is a copy, so a later change to
        ' Start.LanguagePointer does not reach LanguagePointerII.
        LanguagePointerII = CByte(Start.LanguagePointer)

        ' This step runs last, so a failure here comes after the captions and tooltips are already
        ' set. The error is caught, reported in a message box, and the form still finishes
        ' loading.
        Try
            ' The path is fixed and absolute. CreateDirectory leaves an existing folder as it is,
            ' so the Exists test only skips a call that would change nothing.
            If Not System.IO.Directory.Exists("C:\Cylenix_TURBIsmart\") Then System.IO.Directory.CreateDirectory("C:\Cylenix_TURBIsmart\")
        Catch ex As Exception
            ' This message is in English for every language and adds the exception's own message
            ' after the path.
            MsgBox("Cannot create folder   C:\Cylenix_TURBIsmart " & ex.Message)
        End Try

    End Sub

End Class
