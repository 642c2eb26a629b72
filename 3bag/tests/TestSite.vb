Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' Runs the stand-in site for the tests, answers the program's message boxes and raises the
''' events that a pointer would.
''' </summary>
Public Module TestSite
    Public ReadOnly RepoRoot As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", ".."))
    Public ReadOnly Messages As New List(Of String)

    Public Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>Starts site.py over a folder and makes it the proxy of every request.</summary>
    Public Function StartSite(ByVal folder As String, ByVal port As Integer) As Process
        Dim info As New ProcessStartInfo("python3", String.Format("""{0}"" {1} ""{2}""", Path.Combine(RepoRoot, "stubs", "site.py"), port, folder))
        info.UseShellExecute = False
        StartSite = Process.Start(info)
        For i As Integer = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        UseProxy(port)
    End Function

    Public Sub UseProxy(ByVal port As Integer)
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    ''' <summary>Closes each message box the program shows and keeps its text.</summary>
    Public Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>Calls a control's protected On... method, as a pointer or a key would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
    End Sub

    Public Function Items(ByVal list As ComboBox) As String()
        Return list.Items.Cast(Of Object)().Select(Function(item) CStr(item)).ToArray()
    End Function

    ''' <summary>Waits for a line of the host programs' stand-ins in their log.</summary>
    Public Function WaitForLog(ByVal text As String) As String
        Dim log As String = Environment.GetEnvironmentVariable("STUB_LOG")
        For i As Integer = 1 To 50
            If File.Exists(log) AndAlso File.ReadAllText(log).Contains(text) Then Exit For
            Pump(100)
        Next
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function
End Module
