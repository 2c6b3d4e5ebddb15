Public Class Start

    ''' <summary>
    ''' The language Form1_Load picks: 1 English, 2 German, 3 French, 4 Spanish, 5 Italian,
    ''' 6 Dutch. Shared, so Form1 reads the value this window set.
    ''' </summary>
    Public Shared LanguagePointer As Integer

    <STAThread()>
    Shared Sub Main()
        Application.Run(New Start())
    End Sub

    ''' <summary>
    ''' Hides this window and opens Form1 in the chosen language; closing Form1 closes this window
    ''' and so ends the program.
    ''' </summary>
    Private Sub OpenForm1(language As Integer)
        LanguagePointer = language
        Hide()
        Dim Form As New Form1()
        AddHandler Form.FormClosed, Sub() Close()
        Form.Show()
    End Sub

    Private Sub CMDenglish_Click(sender As Object, e As EventArgs) Handles CMDenglish.Click
        OpenForm1(1)
    End Sub

    Private Sub CMDgerman_Click(sender As Object, e As EventArgs) Handles CMDgerman.Click
        OpenForm1(2)
    End Sub

    Private Sub CMDfrench_Click(sender As Object, e As EventArgs) Handles CMDfrench.Click
        OpenForm1(3)
    End Sub

    Private Sub CMDspanish_Click(sender As Object, e As EventArgs) Handles CMDspanish.Click
        OpenForm1(4)
    End Sub

    Private Sub CMDitalian_Click(sender As Object, e As EventArgs) Handles CMDitalian.Click
        OpenForm1(5)
    End Sub

    Private Sub CMDdutch_Click(sender As Object, e As EventArgs) Handles CMDdutch.Click
        OpenForm1(6)
    End Sub

End Class
