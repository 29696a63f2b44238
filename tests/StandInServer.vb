Imports System.Configuration
Imports System.Diagnostics
Imports System.Net

' Starts the stand-in web server from stubs/ on a copy of its www folder, points the
' program's web requests at it as their proxy, and makes that folder the working folder.
Public Class StandInServer
    Implements IDisposable

    ReadOnly server As Process
    ''' <summary>
    ''' Collects the server's output lines; it is locked because OutputDataReceived fires on another
    ''' thread while Saw reads it.
    ''' </summary>
    ReadOnly log As New Text.StringBuilder()
    ''' <summary>
    ''' The working folder at construction, put back by Dispose.
    ''' </summary>
    ReadOnly working As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Folder is a fresh random folder under the temporary path that holds the copy of www, so
    ''' tests can rewrite served files without touching stubs/www; the initializer runs before Sub
    ''' New, so Folder is set when the copying starts.
    ''' </summary>
    ReadOnly Property Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Sub New()
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "StandInServer.exe")
        Dim www = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs", "www")
        For Each original In Directory.GetFiles(www, "*", SearchOption.AllDirectories)
            ' Cutting the source folder and its separator keeps the relative path, so
            ' <www>/pages.example/padobasrub/yardim is copied to
            ' <Folder>/www/pages.example/padobasrub/yardim.
            Dim copy = Path.Combine(Folder, "www", original.Substring(www.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(copy))
            IO.File.Copy(original, copy)
        Next
        ' The port comes from the server's own App.config, so the proxy set below points where the
        ' server listens.
        Dim port = ConfigurationManager.OpenExeConfiguration(exe).AppSettings.Settings("Port").Value
        ' The server's working directory is the copy folder, so it serves files from <Folder>/www;
        ' its output is redirected so Saw can watch it.
        server = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {
            .WorkingDirectory = Folder, .UseShellExecute = False, .RedirectStandardOutput = True})
        AddHandler server.OutputDataReceived, Sub(sender, e)
                                                  SyncLock log
                                                      log.AppendLine(e.Data)
                                                  End SyncLock
                                              End Sub
        server.BeginOutputReadLine()
        ' Waits for the line the server prints once it is listening, so no test sends a request
        ' before the listener has started.
        Assert.True(Saw("Dinleniyor"))
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CInt(port))
        ' Relative paths in the tests, such as PADOBASRUB.exe, now land in the temporary folder.
        Environment.CurrentDirectory = Folder
    End Sub

    Function File(path As String) As String
        Return IO.Path.Combine(Folder, "www", path)
    End Function

    ' Whether the server has logged the text, waiting for it a few seconds.
    Function Saw(text As String) As Boolean
        ' Polls the log for up to 10000 ms and returns False if the text has not appeared by then.
        Return Threading.SpinWait.SpinUntil(Function()
                                                 SyncLock log
                                                     Return log.ToString().Contains(text)
                                                 End SyncLock
                                             End Function, 10000)
    End Function

    Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        Environment.CurrentDirectory = working
        Directory.Delete(Folder, True)
    End Sub
End Class
