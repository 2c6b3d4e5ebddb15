''' <summary>
''' Checks what Form1 shows once Session has connected and fetched the settings: the measurement
''' labels filled from the frames read off the port, and the measuring screen reached by its button.
''' Each test polls with Session.Wait, which lets the form's timer run, before it asserts on label
''' text.
''' </summary>
Public Class MeasuringTests

    <Fact>
    Public Sub MeasuringFramesShowTheValuesWithAlarmOffAndHealthOK()
        Using S As New Session()
            S.Open()
            ' Open returns once the settings frame is in, but the measurement labels fill only on
            ' a later tick, so this waits for the unit label first. The unit keeps its trailing
            ' space.
            Session.Wait(Function() S.Find(Of Label)("LBLUnitDisplay").Text = "NTU ")
            Assert.Equal("20", S.Find(Of Label)("LBLmeasuringResult1").Text)
            Assert.Equal("0.25 AU", S.Find(Of Label)("LBLrawReadingDisplay").Text)
            Assert.Equal("Signal Ch1: 2221", S.Find(Of Label)("LBLsignalCh1").Text)
            Assert.Equal("Signal CH2: 3900", S.Find(Of Label)("LBLsignalCh2").Text)
            Assert.Equal("Lamp output: 500", S.Find(Of Label)("LBLlampVoltage1").Text)
            Assert.Equal("Setpoint Relay:  Alarm off!", S.Find(Of Label)("LBLalarmStatus").Text)
            Assert.Equal("System Health OK!", S.Find(Of Label)("LBLsystemFail").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AChannelSignalUnder4ShowsSystemFailAndAHighValueTheAlarm()
        ' A raw value of 3.5 instead of 0.25 makes the transmitter report 280 and a channel 1
        ' signal of 1, so the alarm and the transmission fault both show.
        Using S As New Session("3.5")
            S.Open()
            Session.Wait(Function() S.Find(Of Label)("LBLmeasuringResult1").Text = "280")
            Assert.Equal("Signal Ch1: 1", S.Find(Of Label)("LBLsignalCh1").Text)
            Assert.Equal("Setpoint Relay:  Alarm on!", S.Find(Of Label)("LBLalarmStatus").Text)
            Assert.Equal("System Fail, Transmission Low!", S.Find(Of Label)("LBLsystemFail").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MeasuringScreenShowsTheSettingsAndTheStatus()
        Using S As New Session()
            S.Open()
            S.Click("CMDaccessMesuringScreen")
            Session.Wait(Function() S.Find(Of Label)("LBLunit3").Text = "NTU ")
            Assert.True(S.Find(Of GroupBox)("GroupBox5").Visible)
            Assert.Equal("0 - 100", S.Find(Of Label)("LBLRange3").Text)
            Assert.Equal("System Health OK!", S.Find(Of Label)("LBLsystemFail").Text)
            Assert.Equal("5", S.Find(Of Label)("LBLDamp3").Text)
            ' Parsed as numbers, so the check holds whatever decimal places the label uses.
            Assert.Equal(50D, Decimal.Parse(S.Find(Of Label)("LBLSetpt3").Text))
            Assert.Equal(1D, Decimal.Parse(S.Find(Of Label)("LBLHyst3").Text))
            Assert.Equal("Setpoint Relay:  Alarm off!", S.Find(Of Label)("LBLalarmStatus").Text)
        End Using
    End Sub

End Class
