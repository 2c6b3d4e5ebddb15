''' <summary>
''' Each test unlocks the expert menus with an access code and changes a control. It then checks the
''' commands the stub logged and what the program shows from the stub's answers. Code 1212 opens
''' only the calibration menu, and code 101010 also opens hardware settings. Expected values are in
''' the units the stub's frames use. For example, damping is 5 by default, the maximum range is 2.5
''' AU, and samples are x1000. Got and Values read the stub's log, so they also see commands the
''' stub does not store, such as 31.
''' </summary>
Public Class ExpertTests

    <Fact>
    Public Sub AccessCodesShowTheExpertMenusByEnterAndByTheButton()
        Using S As New Session()
            S.Open()
            S.Type("TBXfactoryAccessCode", "1212", Enter:=True)
            Assert.True(S.Find(Of Button)("CMDcalMenu").Visible)
            Assert.False(S.Find(Of Button)("CMDhardwareSettings").Visible)
            ' An accepted code empties the box, while a wrong one stays in it (see the next test).
            Assert.Equal("", S.Find(Of TextBox)("TBXfactoryAccessCode").Text)

            S.Expert("101010")
            Assert.True(S.Find(Of Button)("CMDhardwareSettings").Visible)
            Assert.Equal("", S.Find(Of TextBox)("TBXfactoryAccessCode").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongAccessCodeLeavesTheMenusHiddenAndTheTextInTheBox()
        Using S As New Session()
            S.Open()
            S.Expert("1234")
            Assert.Equal("1234", S.Find(Of TextBox)("TBXfactoryAccessCode").Text)
            Assert.False(S.Find(Of Button)("CMDcalMenu").Visible)
            Assert.False(S.Find(Of Button)("CMDhardwareSettings").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachMenuShowsItsGroup()
        Using S As New Session()
            S.Open()
            S.Expert("101010")
            ' Each entry is "button, group it shows, group it hides". The order matters: every
            ' hidden group is the one the previous click showed, so each step checks that the
            ' previous screen was closed.
            For Each Move In {"CMDcalMenu GroupBox2 GroupBox3", "CMDhardwareSettings GroupBox1 GroupBox2",
                              "CMDbasicSettings GroupBox3 GroupBox1", "CMDaccessMesuringScreen GroupBox5 GroupBox3"}
                Dim Names = Move.Split(" "c)
                S.Click(Names(0))
                Assert.True(S.Find(Of GroupBox)(Names(1)).Visible, Names(0))
                Assert.False(S.Find(Of GroupBox)(Names(2)).Visible, Names(0))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ReadZeroSampleAsksThenShowsTheTransmittersZeroSignals()
        Using S As New Session()
            S.Open()
            S.Expert("1212")
            S.Click("CMDcalMenu")
            ' Answering No must send nothing, so command 5 (Read Zero Sample) never appears and
            ' Got gives 0.
            Session.Answer(DialogResult.No, Sub() S.Click("CMDsystemSet"))
            Session.Pause(500)
            Assert.Equal(0D, S.Got(5))

            Session.Answer(DialogResult.Yes, Sub() S.Click("CMDsystemSet"))
            S.WaitFor("5:1:126:")
            Session.Wait(Function() Not S.Find(Of Label)("LBL_SystemSetHide").Visible)
            ' These texts come from the stub's 35 frame. The defaults are 3900 and 3950 for the
            ' zero signals and 25 for the measuring dark current. The range is 2500/1000, which
            ' gives 2.5 AU.
            Assert.Equal("Ref. Signal Reference Ch.: 3900", S.Find(Of Label)("LBLrefSignalRefsCh").Text)
            Assert.Equal("Ref. Signal Measuring Ch.: 3950", S.Find(Of Label)("LBLrefSignalMeasCh").Text)
            Assert.Equal("Dark Current Meas. Ch.: 25", S.Find(Of Label)("LBLdarkCurrentCh1").Text)
            Assert.Equal("2.5", S.Find(Of Label)("LBLmaxRangeAU").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadSampleTakesTheRawReading()
        Using S As New Session()
            S.Open()
            S.Expert("1212")
            S.Click("CMDcalMenu")
            ' The stub's measuring frame carries the raw reading x1000 (250), which the program
            ' shows as 0.25 AU.
            Session.Wait(Function() S.Find(Of Label)("LBLrawReadingDisplay").Text = "0.25 AU")
            For Each Sample In {1, 2, 3, 4}
                Session.Answer(DialogResult.Yes, Sub() S.Click("CMDreadSample" & Sample))
                Assert.Equal(0.25D, S.Find(Of NumericUpDown)("NUDsample" & Sample).Value)
                ' Samples 1 to 4 are commands 12 to 15, each taking 0.25 x1000 = 250.
                Session.Wait(Function() S.Got(11 + Sample) = 250)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub MaximumRangeSetsTheRangeAndTheFourConcentrationPoints()
        Using S As New Session()
            S.Open()
            S.Expert("1212")
            S.Click("CMDcalMenu")
            S.Find(Of NumericUpDown)("NUDsetMaxRange").Value = 80
            ' Command 6 carries the maximum range x10, so 80 gives 800. Command 28 (range) follows
            ' with the same value.
            Session.Wait(Function() S.Got(6) = 800)
            Assert.Equal(80D, S.Find(Of NumericUpDown)("NUDsetRange").Value)
            Assert.Equal(800D, S.Got(28))
            ' The points keep the ratios of the defaults 50, 120, 170 and 200, which are 0.25,
            ' 0.6, 0.85 and 1. Scaled to 80 they become 20, 48, 68 and 80, sent x10 as commands 24
            ' to 27.
            Dim Points = {20D, 48D, 68D, 80D}
            For Point = 1 To 4
                Assert.Equal(Points(Point - 1), S.Find(Of NumericUpDown)("NUD_Conc" & Point).Value)
                Assert.Equal(Points(Point - 1) * 10, S.Got(23 + Point))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AUAndTransmissionMeasuringAreSent()
        Using S As New Session()
            S.Open()
            S.Expert("101010")
            S.Click("CMDhardwareSettings")
            S.Find(Of RadioButton)("RDBSingleWavelenght").Checked = True
            S.Find(Of CheckBox)("CHBXmeasureAU").Checked = True
            ' AU measuring sends 23:1, and the maximum range box switches to AU (2.5).
            S.WaitFor("23:1:126:")
            Assert.Equal("AU", S.Find(Of Label)("LBLUnitDisplay").Text)
            Assert.Equal(2.5D, S.Find(Of NumericUpDown)("NUDsetMaxRange").Value)

            S.Find(Of CheckBox)("CHBXmeasureTransmission").Checked = True
            S.WaitFor("23:2:126:")
            ' Transmission (23:2) and AU exclude each other, and the range becomes 100 %.
            Assert.False(S.Find(Of CheckBox)("CHBXmeasureAU").Checked)
            Assert.Equal("%", S.Find(Of Label)("LBLUnitDisplay").Text)
            Assert.Equal(100D, S.Find(Of NumericUpDown)("NUDsetRange").Value)

            S.Find(Of CheckBox)("CHBXmeasureTransmission").Checked = False
            S.WaitFor("23:0:126:")
            ' Leaving both modes sends 23:0, and the maximum range returns to 200, the stub's
            ' default 2000 divided by 10.
            Assert.Equal(200D, S.Find(Of NumericUpDown)("NUDsetMaxRange").Value)
        End Using
    End Sub

    <Fact>
    Public Sub HardwareSettingsAreSent()
        Using S As New Session()
            S.Open()
            S.Expert("101010")
            S.Click("CMDhardwareSettings")
            S.Find(Of RadioButton)("RDBscatteredLight").Checked = True
            S.Find(Of NumericUpDown)("NUDadjustMeasChSignal").Value = 20
            S.Find(Of NumericUpDown)("NUDadjustRefChSignal").Value = 30
            S.Find(Of NumericUpDown)("NUDlampVoltage").Value = 600
            S.Find(Of RadioButton)("RDB_0to20").Checked = True
            S.Find(Of RadioButton)("RDB_AOonError2mA").Checked = True
            S.Find(Of CheckBox)("CBXsetAO_4mA").Checked = True
            Assert.True(S.Find(Of NumericUpDown)("NUD_AOzero").Visible)
            S.Find(Of NumericUpDown)("NUD_AOzero").Value = 5
            ' The AO zero is sent +127, so 5 becomes 132.
            S.WaitFor("20:132:126:")
            Assert.Equal(4D, S.Got(31))
            S.Find(Of CheckBox)("CBXsetAO_20mA").Checked = True
            Assert.False(S.Find(Of NumericUpDown)("NUD_AOzero").Visible)
            ' The AO span is sent x1000, so 1.2 becomes 1200.
            S.Find(Of NumericUpDown)("NUD_AOspan").Value = 1.2D
            Session.Wait(Function() S.Got(19) = 1200)
            ' The expected commands are: scattered light as measuring mode 3, the channel gains,
            ' the lamp, the 0 to 20 mA AO range as 0, AO on error as 2, and finally 31 at 20 after
            ' the 20 mA box.
            Dim Sent = New Dictionary(Of Integer, Decimal) From {
                {29, 3}, {17, 20}, {18, 30}, {16, 600}, {21, 0}, {22, 2}, {31, 20}}
            For Each Pair In Sent
                Assert.True(Pair.Value = S.Got(Pair.Key), "command " & Pair.Key)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HardwareTestDrivesTheOutputAndRelaysAndReturnPutsThemBack()
        Using S As New Session()
            S.Open()
            S.Expert("101010")
            S.Click("CMDhardwareSettings")
            S.Click("CMDhardwareTest")
            Assert.True(S.Find(Of GroupBox)("GroupBox6").Visible)
            S.Find(Of CheckBox)("ChBX_AOtest").Checked = True
            S.Find(Of NumericUpDown)("NUD_AOtestValue").Value = 1000
            S.Find(Of CheckBox)("ChBX_Rel_1_on").Checked = True
            S.Find(Of CheckBox)("ChBX_Rel_1_off").Checked = True
            S.Find(Of CheckBox)("ChBX_Rel_2_on").Checked = True
            S.WaitFor("46:1:126:")
            ' During the test, command 31 is sent exactly once, with 8. The three relay boxes send
            ' command 45 as 1, 3 and 0 in the order they were checked.
            Assert.Equal({8D}, S.Values(31))
            Assert.Equal(1000D, S.Got(43))
            Assert.Equal({1D, 3D, 0D}, S.Values(45))

            S.Click("CMDreturnHardwareSettings")
            Assert.True(S.Find(Of GroupBox)("GroupBox1").Visible)
            ' Returning sends 46:3 and sets the output (31) and the relays (45) back.
            S.WaitFor("46:3:126:")
            Assert.Equal(0D, S.Got(31))
            Assert.Equal(3D, S.Got(45))
        End Using
    End Sub

    <Fact>
    Public Sub Relay2FunctionShowsOrHidesTheCleaningTimes()
        Using S As New Session()
            S.Open()
            Dim Cleaning = S.Find(Of TableLayoutPanel)("TLPcleaningParameter")
            Assert.False(Cleaning.Visible)
            S.Expert("101010")
            S.Click("CMDhardwareSettings")
            S.Click("CMDhardwareTest")
            S.Find(Of RadioButton)("RDBcleaning").Checked = True
            ' Relay 2 set to cleaning sends 39:1, and the basic settings then show the cleaning
            ' times. System fail sends 39:0 and hides them again.
            S.WaitFor("39:1:126:")
            S.Click("CMDreturnHardwareSettings")
            S.Click("CMDbasicSettings")
            Assert.True(Cleaning.Visible)

            S.Click("CMDhardwareSettings")
            S.Click("CMDhardwareTest")
            S.Find(Of RadioButton)("RDBSysFail").Checked = True
            Session.Wait(Function() S.Got(39) = 0)
            S.Click("CMDreturnHardwareSettings")
            S.Click("CMDbasicSettings")
            Assert.False(Cleaning.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EraseEEPROMAsksThenPutsTheTransmitterBackToItsDefaults()
        Using S As New Session()
            S.Open()
            S.Find(Of NumericUpDown)("NUDdamp").Value = 9
            S.Expert("101010")
            S.Click("CMDhardwareSettings")
            S.Click("CMDhardwareTest")
            Session.Answer(DialogResult.Yes, Sub() S.Click("CMDeraseEEprom"))
            ' Command 44 makes the stub restore its defaults. The damping set to 9 earlier
            ' therefore comes back as 5 once the settings are read again with command 30.
            S.WaitFor("44:1:126:")
            S.Click("CMDreturnHardwareSettings")
            S.Click("CMDbasicSettings")
            S.Click("CMDgetTransmitterSettings")
            Session.Wait(Function() S.Find(Of NumericUpDown)("NUDdamp").Value = 5)
        End Using
    End Sub

End Class
