''' <summary>
''' Checks that Start's German button sets LanguagePointer to 2 and opens Form1 with German button
''' texts.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub GermanButtonOpensForm1InGerman()
        Using S As New Session(Language:="CMDgerman")
            Assert.Equal(2, Start.LanguagePointer)
            Assert.True(S.Form.Visible)
            Assert.Equal("Verbinden", S.Find(Of Button)("CMDConnect").Text)
        End Using
    End Sub

End Class
