Public Class WebForm1
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        '----for developement purposes
        Try
            Dim PrinterInstance As Fennoren.Shopaid.Interfaces.IPOPrint = Fennoren.PO.Transaction.POFormatFactory.PlugFormat("SybeRel")
            With PrinterInstance
                .TransactionDate = "2016-06-24 00:00:00.000"
                .TransactionSeries = "PO"
                .TransactionNumber = 34
                .StoreCode = 2
                .IsPending = True
                .FilePath = "D:\Projects\Web\Shared\eShopaid\eShopaidPOPrint\SybeRel\SybeRelPrint"
                ' Called only after every property above is set. Any exception from here to the
                ' catch is discarded, so the viewer then shows no report.
                Dim RptOnject As Object = .CreatePrint()
                ReportViewer1.Report = RptOnject
            End With
        Catch ex As Exception
        End Try
    End Sub

End Class
