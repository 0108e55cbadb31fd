Imports System.IO
Imports System.Web
Imports System.Web.UI
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Web
Imports Fennoren.Web.Help
Imports Xunit

''' <summary>
''' Prints purchase order PO34 of store 2 through the SybeRel format, as the back-office does, from a
''' new SQLite database of the stand-ins' script for each test, and reads the report as the viewer
''' writes it.
''' </summary>
Public Class SybeRelTests

    Public Sub New()
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(Folder)
        ' What Mono's ASP.NET host sets for the site src/: its configuration is then src/Web.config.
        AppDomain.CurrentDomain.SetData(".appPath", Path.Combine(Root, "src/"))
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".:!MonoAspNetHostedApp!:.", "yes")
        HttpContext.Current = New HttpContext(New HttpRequest("SybeRelPrint.aspx", "http://localhost/SybeRelPrint.aspx", ""), New HttpResponse(TextWriter.Null))
        ' After the context, whose start points DataDirectory at src/App_Data.
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Execute(Helper.GetConnection(), Database)
    End Sub

    ''' <summary>The print of the order as the viewer writes it, or the text that CreatePrint gave.</summary>
    Private Shared Function Print(Optional ByVal IsPending As Boolean = True) As String
        Dim Format As Fennoren.Shopaid.Interfaces.IPOPrint = POFormatFactory.PlugFormat("SybeRel")
        Format.TransactionDate = #6/24/2016 3:30:00 PM#
        Format.TransactionSeries = "PO"
        Format.TransactionNumber = 34
        Format.StoreCode = 2
        Format.IsPending = IsPending
        Dim Result As Object = Format.CreatePrint()
        If TypeOf Result Is String Then Return Result
        Dim Html As New StringWriter
        Dim Viewer As New ReportViewer With {.Report = Result}
        Viewer.RenderControl(New HtmlTextWriter(Html))
        Return Html.ToString()
    End Function

    <Fact>
    Public Sub PrintsTheOrderWithItsLinesAndTotals()
        Dim Html As String = Print()
        Assert.Equal({"Sybe Mart"}, Cells(Html, "HrStoreName"))
        Assert.Equal({"Sybe Mart"}, Cells(Html, "XrLalSetupName"))
        Assert.Equal({"PURCHASE ORDER"}, Cells(Html, "cellTitle"))
        Assert.Equal({"Rel Traders"}, Cells(Html, "cellSupplierCode"))
        Assert.Equal({"PO34"}, Cells(Html, "cellPONo"))
        Assert.Equal({"24/06/2016"}, Cells(Html, "cellPODate"))
        Assert.Equal(PrintedLines, Lines(Html))
        Assert.Equal({"15"}, Cells(Html, "cellTotalQty"))
        Assert.Equal({"1000.50"}, Cells(Html, "cellTotalAmount"))
        Assert.Equal({"50.03"}, Cells(Html, "cellTotalVat"))
        Assert.Equal({"1050.53"}, Cells(Html, "CellTotGrand"))
    End Sub

    <Fact>
    Public Sub StoreWithoutBrandNameShowsTheClientName()
        Execute(Helper.GetConnection(), "UPDATE Store SET StoreBrandName = ''")
        Dim Html As String = Print()
        Assert.Equal({"Fennoren Retail"}, Cells(Html, "HrStoreName"))
        Assert.Equal({"Fennoren Retail"}, Cells(Html, "XrLalSetupName"))
    End Sub

    <Fact>
    Public Sub StoreAddressLinesEndWithThePincode()
        Assert.Equal({"12 Main Road," & vbCrLf}, Cells(Print(), "cellAdd1"))
        Assert.Equal({"Jayanagar," & vbCrLf}, Cells(Print(), "cellAdd2"))
        Assert.Equal({"Sector 5-560001." & vbCrLf}, Cells(Print(), "cellAdd3"))
        Execute(Helper.GetConnection(), "UPDATE Store SET Address2 = '', Address3 = ''")
        Assert.Equal({""}, Cells(Print(), "cellAdd2"))
        Assert.Equal({"-560001." & vbCrLf}, Cells(Print(), "cellAdd3"))
        Execute(Helper.GetConnection(), "UPDATE Store SET Pincode = ''")
        Assert.Equal({""}, Cells(Print(), "cellAdd3"))
    End Sub

    <Fact>
    Public Sub PhonesShowTheLandlineBeforeTheMobile()
        Assert.Equal({"Phone No : 080-2345678" & vbCrLf}, Cells(Print(), "cellPhone"))
        Assert.Equal({"0821-111222"}, Cells(Print(), "cellSupplierPhone"))
        Execute(Helper.GetConnection(), "UPDATE Store SET LandLine = ''; UPDATE Supplier SET SPLandLine = ''")
        Assert.Equal({"Phone No : 9845000000" & vbCrLf}, Cells(Print(), "cellPhone"))
        Assert.Equal({"9900000000"}, Cells(Print(), "cellSupplierPhone"))
        Execute(Helper.GetConnection(), "UPDATE Store SET Mobile = ''; UPDATE Supplier SET SPMobile = ''")
        Assert.Equal({""}, Cells(Print(), "cellPhone"))
        Assert.Equal({""}, Cells(Print(), "cellSupplierPhone"))
    End Sub

    <Fact>
    Public Sub TinNumbersShowWhenGiven()
        Assert.Equal({"VAT TIN : TIN29001 "}, Cells(Print(), "cellTin"))
        Assert.Equal({"TIN29555"}, Cells(Print(), "cellSupplierVATTIN"))
        Execute(Helper.GetConnection(), "UPDATE Store SET TINNumber = ''; UPDATE Supplier SET TDTINNumber = ''")
        Assert.Equal({""}, Cells(Print(), "cellTin"))
        Assert.Equal({""}, Cells(Print(), "cellSupplierVATTIN"))
    End Sub

    <Fact>
    Public Sub CancelledOrderChangesOnlyTheTitle()
        Execute(Helper.GetConnection(), "UPDATE POHeader SET TransactionValidity = 1")
        Dim Html As String = Print()
        Assert.Equal({"PURCHASE ORDER CANCELLED"}, Cells(Html, "cellTitle"))
        Assert.Equal({"1", "2"}, Cells(Html, "cellSNo"))
        Assert.Equal({"1050.53"}, Cells(Html, "CellTotGrand"))
    End Sub

    <Fact>
    Public Sub SupplierAddressHasTheCityLineOnlyWithACity()
        Assert.Equal({"Plot 9," & vbCrLf & "Industrial Area," & vbCrLf & "Mysore-570001" & vbCrLf}, Cells(Print(), "cellSupplierAdd"))
        Execute(Helper.GetConnection(), "UPDATE Supplier SET SPCity = 0")
        Assert.Equal({"Plot 9," & vbCrLf & "Industrial Area," & vbCrLf}, Cells(Print(), "cellSupplierAdd"))
    End Sub

    <Fact>
    Public Sub OrderWithAnotherPendingFlagIsNotFound()
        Assert.Equal(" No Records to Display", Print(IsPending:=False))
    End Sub

    <Fact>
    Public Sub DatabaseFailureGivesTheErrorText()
        Execute(Helper.GetConnection(), "DROP TABLE PODetail")
        Assert.Equal("<span class=""error"">SQLite error" & vbCrLf & "no such table: PODetail</span>", Print())
    End Sub

End Class
