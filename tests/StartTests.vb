Public Class StartTests

    <Fact>
    Public Sub GermanButtonOpensForm1InGerman()
        Dim Window As New Start()
        Window.Show()
        Window.Controls.Find("CMDgerman", True).OfType(Of Button)().Single().PerformClick()

        Assert.Equal(2, Start.LanguagePointer)
        Dim Opened = Application.OpenForms.OfType(Of Form1)().Single()
        Assert.True(Opened.Visible)
        Assert.Equal("Verbinden", Opened.Controls.Find("CMDConnect", True).Single().Text)
        Opened.Dispose()
        Window.Dispose()
    End Sub

End Class
