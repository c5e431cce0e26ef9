' Stand-in for AutoUpdaterDotNET (AutoUpdater, UpdateInfoEventArgs, Mandatory) from the
' Autoupdater.NET.Official package. Start fetches the update XML synchronously, e.g.
' <item><version>1.2.0.0</version><url>http://host/setup.zip</url><mandatory>false</mandatory></item>,
' and raises CheckForUpdateEvent; DownloadUpdate fetches the url to the temp folder and starts it.
Imports System.Net
Imports System.Reflection
Imports System.Xml.Linq

Namespace AutoUpdaterDotNET

    Public Class Mandatory
        Public Property Value As Boolean
    End Class

    Public Class UpdateInfoEventArgs
        Inherits EventArgs
        ''' <summary>Version offered by the server.</summary>
        Public Property CurrentVersion As String
        Public Property InstalledVersion As Version
        Public Property IsUpdateAvailable As Boolean
        Public Property DownloadURL As String
        Public Property Mandatory As New Mandatory
        ''' <summary>Why the check failed (WebException when the server can't be reached), else Nothing.</summary>
        Public Property [Error] As Exception
    End Class

    Public NotInheritable Class AutoUpdater
        Private Sub New()
        End Sub

        Public Delegate Sub CheckForUpdateEventHandler(args As UpdateInfoEventArgs)
        Public Shared Event CheckForUpdateEvent As CheckForUpdateEventHandler

        ''' <summary>Version of the running program (entry assembly).</summary>
        Public Shared Property InstalledVersion As Version =
            If(Assembly.GetEntryAssembly(), Assembly.GetExecutingAssembly()).GetName().Version

        Private Const TimeoutMs As Integer = 15000

        Public Shared Sub Start(appCast As String)
            Dim args As New UpdateInfoEventArgs With {.InstalledVersion = InstalledVersion}
            Try
                Dim req = WebRequest.Create(appCast)
                req.Timeout = TimeoutMs
                Dim doc As XDocument
                Using resp = req.GetResponse(), s = resp.GetResponseStream()
                    doc = XDocument.Load(s)
                End Using
                Dim item = doc.Descendants().FirstOrDefault(Function(x) x.Name.LocalName = "item")
                If item Is Nothing Then Throw New FormatException("The update file has no <item> element.")
                Dim field = Function(n As String) item.Elements().FirstOrDefault(Function(x) x.Name.LocalName = n)?.Value.Trim()
                args.CurrentVersion = field("version")
                args.DownloadURL = field("url")
                args.Mandatory.Value = String.Equals(field("mandatory"), "true", StringComparison.OrdinalIgnoreCase)
                args.IsUpdateAvailable = Version.Parse(args.CurrentVersion) > args.InstalledVersion
            Catch ex As Exception
                args.Error = ex
            End Try
            RaiseEvent CheckForUpdateEvent(args)
        End Sub

        ''' <summary>Downloads the update to the temp folder and starts it: True when started, False on failure.</summary>
        Public Shared Function DownloadUpdate(args As UpdateInfoEventArgs) As Boolean
            Try
                Dim uri As New Uri(args.DownloadURL)
                Dim name = IO.Path.GetFileName(uri.LocalPath)
                If name = "" Then name = "update.exe"
                Dim file = IO.Path.Combine(IO.Path.GetTempPath(), name)
                Using wc As New WebClient()
                    wc.DownloadFile(uri, file)
                End Using
                Process.Start(New ProcessStartInfo(file) With {.UseShellExecute = True})
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
