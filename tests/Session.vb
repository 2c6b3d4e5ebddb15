''' <summary>
''' One run of the program as a person starts it: the transmitter stand-in behind the tests' own
''' pseudo-terminal (as stubs/start joins it), then Start, a language button and Form1.
''' </summary>
Public Class Session
    Implements IDisposable

    Public Const Port As String = "/dev/ttyUSB7"
    Public ReadOnly Form As Form1
    ReadOnly Window As Start
    ReadOnly Socat As Process
    ReadOnly Lines As New List(Of String)

    Public Sub New(Optional Raw As String = "0.25", Optional Language As String = "CMDenglish", Optional Fault As String = "")
        Dim Stub = Path.Combine(Path.GetDirectoryName(GetType(Session).Assembly.Location),
                                "../../../../stubs/Transmitter/bin/Debug/net48/Transmitter.exe")
        Socat = New Process With {.StartInfo = New ProcessStartInfo("socat",
            "pty,raw,echo=0,link=" & Port & " EXEC:""mono " & Path.GetFullPath(Stub) & " " & Raw & " " & Fault & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}}
        AddHandler Socat.ErrorDataReceived, Sub(sender, e)
                                                 If e.Data IsNot Nothing Then SyncLock Lines : Lines.Add(e.Data) : End SyncLock
                                             End Sub
        Socat.Start()
        Socat.BeginErrorReadLine()
        Wait(Function() File.Exists(Port))
        Window = New Start()
        Window.Show()
        Window.Controls.Find(Language, True).OfType(Of Button)().Single().PerformClick()
        Form = Application.OpenForms.OfType(Of Form1)().Single()
    End Sub

    Public Function Find(Of T As Control)(Name As String) As T
        Return Form.Controls.Find(Name, True).OfType(Of T)().Single()
    End Function

    Public Sub Click(Name As String)
        Find(Of Button)(Name).PerformClick()
    End Sub

    ''' <summary>Lets Form1 run until the condition holds, 10 s at most.</summary>
    Public Shared Sub Wait(Condition As Func(Of Boolean))
        Pump(Condition, DateTime.UtcNow.AddSeconds(10))
        Assert.True(Condition(), "waited 10 s in vain")
    End Sub

    ''' <summary>Lets Form1 run for the time given, for a test that something does not come.</summary>
    Public Shared Sub Pause(Milliseconds As Integer)
        Pump(Function() False, DateTime.UtcNow.AddMilliseconds(Milliseconds))
    End Sub

    ''' <summary>Runs Form1's messages (its timer reads the port) until the condition holds or the deadline passes.</summary>
    Shared Sub Pump(Condition As Func(Of Boolean), Deadline As DateTime)
        While Not Condition() AndAlso DateTime.UtcNow < Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>What the stand-in logged: each command it took and each frame it sent.</summary>
    Public Function Log() As List(Of String)
        SyncLock Lines
            Return New List(Of String)(Lines)
        End SyncLock
    End Function

    ''' <summary>The values of the commands with this id that the stand-in took, in order.</summary>
    Public Function Values(Id As Integer) As List(Of Decimal)
        Return Log().Where(Function(Line) Line.StartsWith("got " & Id & ":")).Select(Function(Line) Decimal.Parse(
            Line.Split(":"c)(1).Replace(","c, "."c), Globalization.CultureInfo.InvariantCulture)).ToList()
    End Function

    ''' <summary>The value of the last command with this id that the stand-in took, or 0.</summary>
    Public Function Got(Id As Integer) As Decimal
        Return Values(Id).LastOrDefault()
    End Function

    ''' <summary>Waits until the stand-in has taken this command, e.g. "38:1:126:".</summary>
    Public Sub WaitFor(Command As String)
        Wait(Function() Log().Contains("got " & Command))
    End Sub

    ''' <summary>
    ''' Picks the stand-in's port, clicks Connect and, as a person before the next click, lets the
    ''' timer read what waits on the port.
    ''' </summary>
    Public Sub Connect()
        Find(Of ComboBox)("CBXcomport").SelectedItem = Port
        Click("CMDConnect")
        Pause(300)
    End Sub

    ''' <summary>Connects and clicks Get measuring Transmitter Settings until the 94 frame is in.</summary>
    Public Sub Open()
        Connect()
        Click("CMDgetTransmitterSettings")
        Wait(Function() Not Find(Of Label)("LBL_ReceiveData").Visible)
    End Sub

    ''' <summary>
    ''' Runs the action while a timer answers each window it opens over Form1 (a message box or a
    ''' file dialog) with the result given; into the first one it types the file name given
    ''' instead. Returns the last such window's text.
    ''' </summary>
    Public Shared Function Answer(Result As DialogResult, Action As Action, Optional FileName As String = Nothing) As String
        Dim Shown As String = Nothing
        Dim Timer As New Timer With {.Interval = 200}
        AddHandler Timer.Tick, Sub()
                                   Dim Modal = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(F) F.Modal)
                                   If Modal Is Nothing Then Return
                                   Shown = Modal.Text
                                   If FileName Is Nothing Then
                                       Modal.DialogResult = Result
                                   Else
                                       Modal.Controls.OfType(Of ComboBox)().Single(Function(C) C.GetType() Is GetType(ComboBox) AndAlso C.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                                       CType(Modal.AcceptButton, Button).PerformClick()
                                       FileName = Nothing
                                   End If
                               End Sub
        Timer.Start()
        Action()
        Timer.Stop()
        Return Shown
    End Function

    ''' <summary>
    ''' Types the keys into the control as on a keyboard (xdotool, with the pointer over Form1),
    ''' then Enter if asked.
    ''' </summary>
    Public Sub Type(Name As String, Keys As String, Optional Enter As Boolean = False)
        Find(Of Control)(Name).Focus()
        Pause(200)
        Process.Start("xdotool", "mousemove " & (Form.Left + Form.Width \ 2) & " " & (Form.Top + Form.Height \ 2) &
                      " type --delay 20 " & Keys).WaitForExit()
        If Enter Then Process.Start("xdotool", "key Return").WaitForExit()
        Pause(500)
    End Sub

    ''' <summary>Types the access code and clicks Expert Access.</summary>
    Public Sub Expert(Code As String)
        Type("TBXfactoryAccessCode", Code)
        Click("CMDfactoryAccess")
    End Sub

    ''' <summary>Ends the stand-in, as when the transmitter is unplugged; its link goes with it.</summary>
    Public Sub Unplug()
        If Not Socat.HasExited Then Process.Start("kill", CStr(Socat.Id)).WaitForExit()
        Socat.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Window.Dispose()
        Unplug()
    End Sub

End Class
