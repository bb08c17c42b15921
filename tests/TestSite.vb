Imports System.Diagnostics
Imports System.IO
Imports System.Net

''' <summary>
''' The site, started once for the test run by start.sh on a copy of the web root with a fresh
''' database, on 127.0.0.1:18080; stopped by stop.sh when the tests end.
''' </summary>
Public Module TestSite
    Public Const Port As Integer = 18080
    ''' <summary>
    ''' Lazy runs Start only once, on first Value. Every WebSession constructor calls Use, so the
    ''' first session of the run starts the site and later ones reuse it.
    ''' </summary>
    Private ReadOnly _root As New Lazy(Of String)(AddressOf Start)

    Public ReadOnly Property BaseUrl As String = "http://127.0.0.1:" & Port

    ''' <summary>Starts the site if needed and points this process's business layer at its database.</summary>
    Public Sub Use()
        AppDomain.CurrentDomain.SetData("DataDirectory", Path.Combine(_root.Value, "App_Data"))
    End Sub

    Private Sub Shell(ByVal script As String)
        ' The scripts live at the source root. They receive the port and the copied web root
        ' through the PORT and ROOT environment variables.
        Dim info As New ProcessStartInfo("bash", Path.Combine(SourceRoot(), script)) With {.UseShellExecute = False}
        info.EnvironmentVariables("PORT") = Port.ToString()
        info.EnvironmentVariables("ROOT") = SiteRoot()
        Using p As Process = Process.Start(info)
            p.WaitForExit()
        End Using
    End Sub

    Private Function SiteRoot() As String
        Return Path.Combine(Path.GetTempPath(), "zaldalin-site")
    End Function

    Private Sub Copy(ByVal source As String, ByVal target As String)
        Directory.CreateDirectory(target)
        For Each f As String In Directory.GetFiles(source)
            ' Database files are not copied, and obj folders are skipped. As a result, the site
            ' copy never carries a database from the source tree.
            If Not f.EndsWith(".db") Then System.IO.File.Copy(f, Path.Combine(target, Path.GetFileName(f)), True)
        Next
        For Each d As String In Directory.GetDirectories(source)
            If Path.GetFileName(d) <> "obj" Then Copy(d, Path.Combine(target, Path.GetFileName(d)))
        Next
    End Sub

    Private Function Start() As String
        ' A server left by an earlier run is stopped and its copy removed before a fresh copy is
        ' started.
        Shell("stop.sh")
        If Directory.Exists(SiteRoot()) Then Directory.Delete(SiteRoot(), True)
        Copy(Path.Combine(SourceRoot(), "src"), SiteRoot())
        Shell("start.sh")
        ' Stopping is registered on both unload and process exit, so the server is stopped however
        ' the run ends.
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Shell("stop.sh")
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() Shell("stop.sh")
        ' Readiness is polled up to 120 times, with 500 ms between failed attempts. GetResponse
        ' throws on error statuses, so only a successful page load returns.
        For attempt As Integer = 1 To 120
            Try
                Dim request As HttpWebRequest = CType(WebRequest.Create(BaseUrl & "/UI/ShowPropertyTypeTablePage.aspx"), HttpWebRequest)
                request.Timeout = 60000
                Using response As WebResponse = request.GetResponse()
                    Return SiteRoot()
                End Using
            Catch ex As WebException
                Threading.Thread.Sleep(500)
            End Try
        Next
        Throw New InvalidOperationException("The site did not start.")
    End Function
End Module
