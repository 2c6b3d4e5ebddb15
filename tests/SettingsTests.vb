''' <summary>
''' Checks the settings side of Form1 against the transmitter process Session starts. Values fetched
''' from it land in the controls, edits go back as commands the process logs, and settings travel to
''' and from a colon-separated file. Most tests change a control, then wait in the log for a command
''' with a given id and read its value with Got or Values.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub GetSettingsShowsTheTransmittersValues()
        Using S As New Session()
            S.Open()
            Dim Values = New Dictionary(Of String, Decimal) From {
                {"NUDsetRange", 100}, {"NUDdamp", 5}, {"NUDoffset", 0}, {"NUDgain", 1}, {"NUDsetpoint", 50},
                {"NUDhysterese", 1}, {"NUDsetMaxRange", 200}, {"NUDsample1", 0.1D}, {"NUDsample4", 0.4D},
                {"NUD_Conc1", 50}, {"NUD_Conc4", 200}, {"NUDadjustMeasChSignal", 10}, {"NUDadjustRefChSignal", 12},
                {"NUDlampVoltage", 500}, {"NUD_AOzero", 0}, {"NUD_AOspan", 1}, {"NUDcleaningIntervall", 60},
                {"NUDcleaningDuration", 10}, {"NUDcleaningDelay", 30}}
            For Each Pair In Values
                Assert.True(Pair.Value = S.Find(Of NumericUpDown)(Pair.Key).Value, Pair.Key)
            Next
            Assert.Equal("NTU ", S.Find(Of TextBox)("TBXmeasuringUnit").Text)
            Assert.Equal("2.5", S.Find(Of Label)("LBLmaxRangeAU").Text)
            Assert.Equal("Ref. Signal Measuring Ch.: 3950", S.Find(Of Label)("LBLrefSignalMeasCh").Text)
            Assert.Equal("Dark Current Ref. Ch.: 20", S.Find(Of Label)("LBLdarkCurrentCh2").Text)
            For Each Name In {"RDBdualWavelength", "RDB_4to20", "RDB_AOonError22mA", "RDBSysFail"}
                Assert.True(S.Find(Of RadioButton)(Name).Checked, Name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ASettingsFrameInTwoPartsIsReadWholeAndAGarbledOneIsNotApplied()
        ' The split fault delivers the settings frame in two parts; the damping and AU range must
        ' still match a whole frame, and measurement frames must keep coming afterwards.
        Using S As New Session(Fault:="split")
            S.Open()
            Assert.Equal(5D, S.Find(Of NumericUpDown)("NUDdamp").Value)
            Assert.Equal("2.5", S.Find(Of Label)("LBLmaxRangeAU").Text)
            Session.Wait(Function() S.Find(Of Label)("LBLmeasuringResult1").Text = "20")
        End Using
        Using S As New Session(Fault:="garbled")
            ' Connect and Click instead of Open, because Open waits for the receive label to hide,
            ' which a rejected frame never brings about.
            S.Connect()
            S.Click("CMDgetTransmitterSettings")
            S.WaitFor("30:1:126:")
            Session.Wait(Function() S.Find(Of Label)("LBL_ReceiveData").Text.StartsWith("Data transfer incorrect"))
            ' Filling controls sends commands such as ids 1 and 6, so an empty unit box and no
            ' such commands show that nothing of the garbled frame was applied.
            Assert.Equal("", S.Find(Of TextBox)("TBXmeasuringUnit").Text)
            Assert.Empty(S.Values(1))
            Assert.Empty(S.Values(6))
        End Using
    End Sub

    <Fact>
    Public Sub BasicSettingsAreSentOnChange()
        Using S As New Session()
            S.Open()
            S.Find(Of NumericUpDown)("NUDsetRange").Value = 80
            S.Find(Of TextBox)("TBXmeasuringUnit").Text = "FNU"
            S.Find(Of NumericUpDown)("NUDdamp").Value = 9
            S.Find(Of NumericUpDown)("NUDoffset").Value = 1.5D
            S.Find(Of NumericUpDown)("NUDsetpoint").Value = 30
            S.Find(Of NumericUpDown)("NUDhysterese").Value = 2
            S.Find(Of NumericUpDown)("NUDcleaningIntervall").Value = 120
            S.Find(Of NumericUpDown)("NUDcleaningDuration").Value = 20
            S.Find(Of NumericUpDown)("NUDcleaningDelay").Value = 40
            S.WaitFor("42:40:126:")
            ' Values as the transmitter logs them: range 80 arrives as 800, setpoint 30 as 300,
            ' hysteresis 2 as 200, and FNU as the codes of F, N, U and a padding space.
            Dim Sent = New Dictionary(Of Integer, Decimal) From {
                {28, 800}, {1, Asc("F")}, {2, Asc("N")}, {3, Asc("U")}, {4, Asc(" ")}, {7, 9}, {8, 5150}, {10, 300},
                {11, 200}, {40, 120}, {41, 20}}
            For Each Pair In Sent
                Assert.True(Pair.Value = S.Got(Pair.Key), "command " & Pair.Key)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ApplySendsCalibrationThenFinishAndCloseAsksNothing()
        Using S As New Session()
            S.Open()
            S.Click("CMDapplySettings")
            S.WaitFor("33:1:126:")
            Dim Log = S.Log()
            ' IndexOf gives -1 for a command never received, which is rejected first; the
            ' positions must then be ascending, so the commands arrive in exactly this order.
            Dim Order = {"34:3900:126:", "35:3950:126:", "36:20:126:", "37:25:126:", "33:1:126:"}.
                Select(Function(Command) Log.IndexOf("got " & Command)).ToList()
            Assert.DoesNotContain(-1, Order)
            Assert.Equal(Order.OrderBy(Function(Index) Index), Order)

            ' Null means no modal window came up: after Apply, Close asks nothing, disposes the
            ' form and sends 38:1:126:.
            Assert.Null(Session.Answer(DialogResult.No, AddressOf S.Form.Close))
            Assert.True(S.Form.IsDisposed)
            S.WaitFor("38:1:126:")
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheFortyFieldsToTheFileChosen()
        Dim FileName = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        Using S As New Session()
            S.Open()
            Dim Dialog = Session.Answer(DialogResult.OK, Sub() S.Click("CMDsafeToFile"), FileName)
            ' No file can be created under /proc, so the last window shown must differ from the
            ' save dialog, meaning the failure surfaces in another window.
            Assert.NotEqual(Dialog, Session.Answer(DialogResult.OK, Sub() S.Click("CMDsafeToFile"), "/proc/settings.txt"))
        End Using
        Dim Fields = File.ReadAllText(FileName).Split(":"c)
        File.Delete(FileName)
        ' Each of the forty fields ends with a colon, so splitting leaves one empty piece more:
        ' 41.
        Assert.Equal(41, Fields.Length)
        Assert.Equal("NTU ", Fields(1))
        For Each Pair In New Dictionary(Of Integer, Decimal) From {{0, 200}, {2, 5}, {12, 3900}, {23, 100}, {29, 2.5D}, {32, 60}, {39, 200}}
            Assert.True(Pair.Value = Decimal.Parse(Fields(Pair.Key)), "field " & Pair.Key)
        Next
    End Sub

    <Fact>
    Public Sub ReadFromFileFillsTheControlsAndSendsTheRangeInAU()
        Dim FileName = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        ' Forty fields in save order; field 0 is the maximum range 150, 23 the range 90, 28 is 0.8
        ' for sample 4 and 29 the AU range 3.1.
        File.WriteAllText(FileName, "150:FTU:7:1.5:1.2:40:2:20:22:600:3:1.1:3800:3850:21:26:1:0:0:1:0:1:0:90:0:0.5:0.6:0.7:0.8:3.1:0:1:90:15:45:0:40:90:120:150:")
        Using S As New Session()
            S.Open()
            Dim Dialog = Session.Answer(DialogResult.OK, Sub() S.Click("CMDreadFromFile"), FileName)
            ' Lists this process's open descriptors that link to the file; empty output means the
            ' reader has closed it.
            Dim Open = Process.Start(New ProcessStartInfo("find", "/proc/" & Process.GetCurrentProcess().Id & "/fd -lname " & FileName) With {
                .UseShellExecute = False, .RedirectStandardOutput = True})
            Assert.Equal("", Open.StandardOutput.ReadToEnd())
            File.Delete(FileName)
            S.WaitFor("32:3.1:126:")
            Assert.Equal(150D, S.Find(Of NumericUpDown)("NUDsetMaxRange").Value)
            Assert.Equal("FTU", S.Find(Of TextBox)("TBXmeasuringUnit").Text)
            Assert.Equal(90D, S.Find(Of NumericUpDown)("NUDsetRange").Value)
            Assert.Equal(0.8D, S.Find(Of NumericUpDown)("NUDsample4").Value)
            Assert.Equal("3.1", S.Find(Of Label)("LBLmaxRangeAU").Text)
            Assert.Equal("Ref. Signal Reference Ch.: 3800", S.Find(Of Label)("LBLrefSignalRefsCh").Text)
            For Each Name In {"RDBSingleWavelenght", "RDB_0to20", "RDB_AOonError2mA", "RDBcleaning"}
                Assert.True(S.Find(Of RadioButton)(Name).Checked, Name)
            Next

            ' With only three fields another window must follow the dialog, yet the first field,
            ' maximum range 80, is still applied.
            File.WriteAllText(FileName, "80:FTU:7:")
            Assert.NotEqual(Dialog, Session.Answer(DialogResult.OK, Sub() S.Click("CMDreadFromFile"), FileName))
            File.Delete(FileName)
            Assert.Equal(80D, S.Find(Of NumericUpDown)("NUDsetMaxRange").Value)
        End Using
    End Sub

    <Fact>
    Public Sub CloseAsksFirstWhenNothingIsSavedOrApplied()
        Using S As New Session()
            S.Open()
            ' A question comes up; answering No keeps the form open, and the 500 ms pause confirms
            ' no 38:1:126: is sent.
            Assert.NotNull(Session.Answer(DialogResult.No, AddressOf S.Form.Close))
            Assert.True(S.Form.Visible)
            Session.Pause(500)
            Assert.DoesNotContain("got 38:1:126:", S.Log())

            Assert.NotNull(Session.Answer(DialogResult.Yes, AddressOf S.Form.Close))
            Assert.True(S.Form.IsDisposed)
            S.WaitFor("38:1:126:")
        End Using
    End Sub

    <Fact>
    Public Sub AnEmptyUnitSendsFourSpaces()
        Using S As New Session()
            S.Open()
            S.Find(Of TextBox)("TBXmeasuringUnit").Text = ""
            ' 32 is the code of a space, so an empty unit goes out as four spaces in ids 1 to 4.
            Session.Wait(Function() Enumerable.Range(1, 4).All(Function(Id) S.Got(Id) = 32))
        End Using
    End Sub

    <Fact>
    Public Sub ClampsHoldBeforeAValueIsSent()
        Using S As New Session()
            S.Open()
            ' Every value set here is out of range: damping 0 must arrive as 1, gain 0.4 as 500
            ' not 400, maximum range 0 as 10, and sample 1 at 70 as 65000 not 70000, with no
            ' unclamped value ever logged.
            S.Find(Of NumericUpDown)("NUDdamp").Value = 0
            S.Find(Of NumericUpDown)("NUDgain").Value = 0.4D
            S.Find(Of NumericUpDown)("NUDsetMaxRange").Value = 0
            S.Find(Of NumericUpDown)("NUDsample1").Value = 70
            S.WaitFor("12:65000:126:")
            Assert.Equal(1D, S.Got(7))
            Assert.Equal(500D, S.Got(9))
            Assert.Equal(10D, S.Got(6))
            Assert.DoesNotContain(0D, S.Values(7))
            Assert.DoesNotContain(400D, S.Values(9))
            Assert.DoesNotContain(0D, S.Values(6))
            Assert.DoesNotContain(70000D, S.Values(12))
        End Using
    End Sub

End Class
