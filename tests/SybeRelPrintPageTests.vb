Imports System.Data.Common
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Xunit

''' <summary>The development page as a user gets it, from the site that the README's command starts.</summary>
Public Class SybeRelPrintPageTests

    Private Shared ReadOnly DatabaseFile As String = Path.Combine(Root, "src/App_Data/Shopaid.db")
    Private Shared ReadOnly TermsFile As String = Path.Combine(Root, "src/shopaid/poprint/PrintText/Print.txt")

    <Fact>
    Public Sub PageShowsTheOrderWithItsTermsOrTheError()
        Dim Port As Integer = FreePort()
        SetAside(DatabaseFile)
        SetAside(TermsFile)
        Try
            Execute(SiteDatabase(), Database)
            Directory.CreateDirectory(Path.GetDirectoryName(TermsFile))
            File.WriteAllText(TermsFile, "Deliver within 7 days.")
            Assert.Equal(0, Site("", Port))

            Dim Page As String = "http://127.0.0.1:" & Port & "/SybeRelPrint.aspx"
            Dim Html As String = New WebClient().DownloadString(Page)
            Assert.Equal({"Sybe Mart"}, Cells(Html, "HrStoreName"))
            Assert.Equal({"Rel Traders"}, Cells(Html, "cellSupplierCode"))
            Assert.Equal({"PO34"}, Cells(Html, "cellPONo"))
            Assert.Equal({"24/06/2016"}, Cells(Html, "cellPODate"))
            Assert.Equal(PrintedLines, Lines(Html))
            Assert.Equal({"1050.53"}, Cells(Html, "CellTotGrand"))
            Assert.Equal({"Deliver within 7 days."}, Cells(Html, "cellTeamsAndConditions"))

            ' With the store's row gone the print fails: the page shows the error in place of a report.
            Execute(SiteDatabase(), "DELETE FROM Store")
            Html = New WebClient().DownloadString(Page)
            Assert.Contains("<span class=""error"">", Html)
            Assert.Empty(Cells(Html, "HrStoreName"))
        Finally
            Site("stop", Port)
            PutBack(DatabaseFile)
            PutBack(TermsFile)
        End Try
    End Sub

    ''' <summary>A connection to the site's database file; Execute opens and disposes it.</summary>
    Private Shared Function SiteDatabase() As DbConnection
        SiteDatabase = DbProviderFactories.GetFactory("Mono.Data.Sqlite").CreateConnection()
        SiteDatabase.ConnectionString = "Data Source=" & DatabaseFile
    End Function

    Private Shared Function FreePort() As Integer
        Dim Listener As New TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        FreePort = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
    End Function

    ''' <summary>Runs the README's command, "bash site.sh", with the port as its setting; gives its exit code.</summary>
    Private Shared Function Site(ByVal Arguments As String, ByVal Port As Integer) As Integer
        Dim Start As New ProcessStartInfo("bash", "site.sh " & Arguments) With {.WorkingDirectory = Root, .UseShellExecute = False}
        Start.EnvironmentVariables("PORT") = CStr(Port)
        Start.EnvironmentVariables("FASTCGI_PORT") = CStr(FreePort())
        Using Command As Process = Process.Start(Start)
            Command.WaitForExit()
            Return Command.ExitCode
        End Using
    End Function

    ''' <summary>Moves a developer's own file out of the test's way.</summary>
    Private Shared Sub SetAside(ByVal Name As String)
        If File.Exists(Name) Then File.Move(Name, Name & ".aside")
    End Sub

    Private Shared Sub PutBack(ByVal Name As String)
        File.Delete(Name)
        If File.Exists(Name & ".aside") Then File.Move(Name & ".aside", Name)
    End Sub

End Class
