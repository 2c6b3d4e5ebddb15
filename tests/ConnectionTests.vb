''' <summary>
''' Each test drives the program against the transmitter stub through Session, which opens the
''' listed port, clicks buttons and reads the commands the stub has logged. Connecting is checked
''' first, then disconnecting, then a second connect. A port that cannot be opened is checked to
''' show the error and give Connect back.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub ConnectOpensTheListedPortAndDisconnectClosesIt()
        Using S As New Session()
            Assert.Contains(Session.Port, S.Find(Of ComboBox)("CBXcomport").Items.Cast(Of String)())
            S.Open()
            S.Click("CMDdisconnect")
            S.WaitFor("38:1:126:")
            Assert.True(S.Find(Of Button)("CMDConnect").Enabled)

            S.Find(Of NumericUpDown)("NUDdamp").Value = 9
            Session.Pause(500)
            ' The damping stays at 5 after the box is set to 9, which shows that nothing is sent
            ' to the transmitter while disconnected.
            Assert.Equal(5D, S.Got(7))
            Assert.Equal(Color.Red, S.Find(Of Label)("LBLmeasuringResult1").BackColor)

            S.Open()
            ' Each connect asks for the settings with command 30, which the stub answers with its
            ' 94 frame, so two connects leave exactly two such log lines.
            Assert.Equal(2, S.Log().Where(Function(Line) Line = "got 30:1:126:").Count())
        End Using
    End Sub

    <Fact>
    Public Sub ConnectToAPortThatCannotOpenShowsTheErrorAndGivesConnectBack()
        Using S As New Session()
            S.Unplug()
            Assert.Equal("Error", Session.Answer(DialogResult.OK, AddressOf S.Connect))
            Assert.True(S.Find(Of Button)("CMDConnect").Enabled)
            Assert.True(S.Find(Of ComboBox)("CBXcomport").Enabled)
            Assert.False(S.Find(Of Button)("CMDdisconnect").Enabled)
        End Using
    End Sub

End Class
