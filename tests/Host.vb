Imports System.Data
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Xml.Linq
Imports Xunit

''' <summary>
''' The real host (host/start.sh: nginx in front of fastcgi-mono-server4) serving a copy of src/
''' with its own appSettings and data file, on free loopback ports, in its own process group.
''' </summary>
Public NotInheritable Class PageHost
    Implements IDisposable

    Public Shared ReadOnly Top As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(PageHost).Assembly.CodeBase).LocalPath), "..", ".."))
    Public ReadOnly Url As String
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "viewpasswords-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly process As Process

    ''' <param name="settings">appSettings to override: key, value, key, value …</param>
    Public Sub New(ParamArray settings As String())
        Dim site As String = Path.Combine(folder, "site")
        CopyFolder(Path.Combine(Top, "src"), site)
        Dim config As XDocument = XDocument.Load(Path.Combine(Top, "src", "web.config"))
        For i As Integer = 0 To settings.Length - 1 Step 2
            Dim key As String = settings(i)
            config.Root.Element("appSettings").Elements("add").Single(Function(a) a.@key = key).@value = settings(i + 1)
        Next
        config.Save(Path.Combine(site, "web.config"))
        Dim port As Integer = FreePort(), fastcgiPort As Integer = FreePort()
        Url = "http://127.0.0.1:" & port & "/passwords/shared/viewpasswords.aspx"
        Dim run As String = Path.Combine(folder, "run")
        Directory.CreateDirectory(run)
        ' The launcher notes its process group (it leads a new session), then becomes start.sh.
        IO.File.WriteAllText(Path.Combine(run, "launch.sh"), "echo $$ > """ & run & "/pgid""" & vbLf &
            "exec """ & Path.Combine(Top, "host", "start.sh") & """ " & port & " > """ & run & "/start.log"" 2>&1" & vbLf)
        Dim start As New ProcessStartInfo("setsid", "bash " & Path.Combine(run, "launch.sh")) With {.UseShellExecute = False}
        start.EnvironmentVariables("NO_BUILD") = "1"
        start.EnvironmentVariables("SITE_ROOT") = site
        start.EnvironmentVariables("FASTCGI_PORT") = fastcgiPort.ToString()
        start.EnvironmentVariables("RUN_DIR") = run
        process = Process.Start(start)
    End Sub

    Public ReadOnly Property DataFile As String
        Get
            Return Path.Combine(folder, "site", "App_Data", "Passwords.xml")
        End Get
    End Property

    ''' <summary>The shipped data file: its schema and password list 1, no passwords.</summary>
    Public Shared Function ShippedData() As DataSet
        Return LoadData(Path.Combine(Top, "src", "App_Data", "Passwords.xml"))
    End Function

    Public Sub WriteData(data As DataSet)
        data.WriteXml(DataFile, XmlWriteMode.WriteSchema)
    End Sub

    Public Function ReadData() As DataSet
        Return LoadData(DataFile)
    End Function

    Private Shared Function LoadData(file As String) As DataSet
        Dim data As New DataSet()
        data.ReadXml(file, XmlReadMode.ReadSchema)
        Return data
    End Function

    ''' <summary>Waits until the page answers 200.</summary>
    Public Sub WaitUntilReady()
        Dim deadline As DateTime = DateTime.Now.AddSeconds(60)
        Do
            Try
                Dim request As HttpWebRequest = CType(WebRequest.Create(Url), HttpWebRequest)
                request.Timeout = 30000
                Using response As WebResponse = request.GetResponse()
                    Return
                End Using
            Catch ex As WebException
            End Try
            If process.HasExited OrElse DateTime.Now > deadline Then
                Throw New Exception("The host did not answer at " & Url & ": " & Log("start.log") & Log("fastcgi.log"))
            End If
            Threading.Thread.Sleep(300)
        Loop
    End Sub

    Private Function Log(name As String) As String
        Dim file As String = Path.Combine(folder, "run", name)
        Return If(IO.File.Exists(file), IO.File.ReadAllText(file), "")
    End Function

    ''' <summary>Stops nginx and Mono by killing the host's process group, then removes the copy.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dim group As String = Log("pgid").Trim()
        If group = "" Then group = process.Id.ToString()
        For Each signal As String In {"TERM", "KILL"}
            Using kill As Process = Process.Start(New ProcessStartInfo("kill", "-" & signal & " -- -" & group) With {.UseShellExecute = False, .RedirectStandardError = True})
                kill.WaitForExit()
                If kill.ExitCode <> 0 Then Exit For ' the group is gone
            End Using
            For i As Integer = 1 To 50
                Using probe As Process = Process.Start(New ProcessStartInfo("kill", "-0 -- -" & group) With {.UseShellExecute = False, .RedirectStandardError = True})
                    probe.WaitForExit()
                    If probe.ExitCode <> 0 Then Exit For
                End Using
                Threading.Thread.Sleep(100)
            Next
        Next
        process.WaitForExit(5000)
        Try
            Directory.Delete(folder, True)
        Catch ex As IOException
        End Try
    End Sub

    Private Shared ReadOnly PortsGiven As New HashSet(Of Integer)

    ''' <summary>A loopback port free now and not given to another host of this run.</summary>
    Private Shared Function FreePort() As Integer
        Do
            Dim listener As New TcpListener(IPAddress.Loopback, 0)
            listener.Start()
            Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
            listener.Stop()
            If PortsGiven.Add(port) Then Return port
        Loop
    End Function

    Private Shared Sub CopyFolder(source As String, target As String)
        Directory.CreateDirectory(target)
        For Each file As String In Directory.GetFiles(source)
            IO.File.Copy(file, Path.Combine(target, Path.GetFileName(file)))
        Next
        For Each folder As String In Directory.GetDirectories(source)
            If Path.GetFileName(folder) <> "obj" Then CopyFolder(folder, Path.Combine(target, Path.GetFileName(folder)))
        Next
    End Sub
End Class

''' <summary>
''' The hosts the tests share: one with the shipped settings (its data is reset before each test),
''' one with the tour, auto-hide after 30 s and the access reason, and one that hides passwords
''' (the template then leaves out both access reason divs). No test changes the last two's data.
''' </summary>
Public NotInheritable Class Hosts
    Implements IDisposable

    Public ReadOnly Plain, Options, Hidden As PageHost

    Public Sub New()
        Try
            Plain = New PageHost()
            Options = New PageHost("ShowTour", "True", "PassiveNode", "False", "DisableGuidedTour", "False", "AutoHidePasswords", "30", "ProvideAccessReason", "True")
            Hidden = New PageHost("HidePasswords", "True")
            For Each host As PageHost In {Plain, Options, Hidden}
                host.WriteData(TestData.Standard())
            Next
            For Each host As PageHost In {Plain, Options, Hidden}
                host.WaitUntilReady()
            Next
        Catch
            Dispose()
            Throw
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each host As PageHost In {Plain, Options, Hidden}
            If host IsNot Nothing Then host.Dispose()
        Next
    End Sub
End Class

<CollectionDefinition("hosts")>
Public Class HostsCollection
    Implements ICollectionFixture(Of Hosts)
End Class

''' <summary>Each test starts on the plain host's standard data.</summary>
<Collection("hosts")>
Public MustInherit Class HostTests
    Protected ReadOnly Plain, Options, Hidden As PageHost

    Protected Sub New(hosts As Hosts)
        Plain = hosts.Plain
        Options = hosts.Options
        Hidden = hosts.Hidden
        Plain.WriteData(TestData.Standard())
    End Sub
End Class
