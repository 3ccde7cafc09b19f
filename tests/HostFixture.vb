' Runs the site through its start.sh and stop.sh scripts as an xUnit collection fixture, shared by
' every test class in the Host collection, which therefore do not run in parallel. The constructor
' moves the folders in keptFolders aside and starts the site, taking Url from the script output;
' Dispose stops it, deletes what the run wrote and moves the originals back. Field initializers
' run in declaration order, so Root is found before WebRoot is built from it.
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the page the way the README does (start.sh) on free ports, and stops it (stop.sh) at the end.
''' The settings file and the uploaded images are moved aside for the run and put back afterwards.
''' </summary>
Public Class HostFixture
    Implements IDisposable

    Public ReadOnly Root As String = FindRoot()
    Public ReadOnly WebRoot As String = Path.Combine(Root, "src")
    Public ReadOnly Url As String
    ''' <summary>
    ''' Chosen once, so start.sh and stop.sh receive the same PORT; FASTCGI_PORT is drawn anew for
    ''' each script run.
    ''' </summary>
    Private ReadOnly port As Integer = FreePort()
    Private ReadOnly keptFolders As String() = {"App_Data", "images/logos", "mobile/images", "images/selfdestruct"}

    Public Sub New()
        For Each kept In keptFolders
            Dim folder = Path.Combine(WebRoot, kept)
            If Directory.Exists(folder) Then Directory.Move(folder, folder & ".kept-by-tests")
        Next
        ' The URL is the last line of the output once trailing whitespace is trimmed: output
        ' "a\nb\n" gives "b".
        Url = Script("start.sh").Trim().Split(ControlChars.Lf).Last()
    End Sub

    Public ReadOnly Property SettingsFile As String
        Get
            Return Path.Combine(WebRoot, "App_Data", "SystemSettings.xml")
        End Get
    End Property

    Public Function Script(name As String) As String
        Dim info As New ProcessStartInfo("bash", Path.Combine(Root, name)) With {
            .RedirectStandardOutput = True, .UseShellExecute = False}
        info.Environment("PORT") = port.ToString()
        info.Environment("FASTCGI_PORT") = FreePort().ToString()
        Using p = Process.Start(info)
            ' Standard output is read to the end before waiting for exit, so a script that fills
            ' the pipe cannot block; a nonzero exit code throws with that output.
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException(name & " failed: " & output)
            Return output
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Script("stop.sh")
        For Each kept In keptFolders
            Dim folder = Path.Combine(WebRoot, kept)
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
            If Directory.Exists(folder & ".kept-by-tests") Then Directory.Move(folder & ".kept-by-tests", folder)
        Next
    End Sub

    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim free = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return free
    End Function

    Private Shared Function FindRoot() As String
        Dim dir = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "start.sh"))
            dir = Path.GetDirectoryName(dir)
        Loop
        Return dir
    End Function
End Class

<CollectionDefinition("Host")>
Public Class HostCollection
    Implements ICollectionFixture(Of HostFixture)
End Class
