'Test helper: a pseudo-terminal pair made by socat, with the stand-in radio on one end
'(or nobody, for a radio that does not answer); Port is the program's end.
Public Class StandInRadio
    Implements IDisposable

    Public ReadOnly Port As String
    Private ReadOnly m_Processes As New List(Of Process)

    Public Sub New(ByVal withRadio As Boolean)
        Dim name As String = "/tmp/jalrador-test-" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Port = name & "-port"
        Start("socat", String.Format("pty,rawer,link={0}-radio pty,rawer,link={1}", name, Port))
        For i As Integer = 1 To 50
            If File.Exists(Port) AndAlso File.Exists(name & "-radio") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        If withRadio Then
            Dim radio As Process = Start("mono", String.Format("""{0}"" {1}-radio SN-TEST", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "RadioStub.exe"), name))
            Assert.Equal("ready", radio.StandardOutput.ReadLine())
        End If
    End Sub

    Private Function Start(ByVal program As String, ByVal arguments As String) As Process
        Dim info As New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim p As Process = Process.Start(info)
        m_Processes.Add(p)
        Return p
    End Function

    'A form of the program, shown, with this port chosen under 通信端口.
    Public Function NewForm() As JALRADOR.Form1
        Dim f As New JALRADOR.Form1()
        f.Show()
        f.COMToolStripMenuItem.Items.Add(Port)
        f.COMToolStripMenuItem.SelectedItem = Port
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As Process In m_Processes
            If Not p.HasExited Then p.Kill()
            p.Dispose()
        Next
    End Sub

End Class
