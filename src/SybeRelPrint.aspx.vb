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
                ' Called only after every property above is set. Where it gives text in place of the
                ' report (no order, or the error), the page shows that text; so it does any exception.
                Dim RptObject As Object = .CreatePrint()
                If TypeOf RptObject Is String Then Response.Write(RptObject) Else ReportViewer1.Report = RptObject
            End With
        Catch ex As Exception
            Response.Write(Fennoren.Web.Help.Helper.FormatErrorMessage(ex, Fennoren.Web.Help.Helper.ErrorMsgFormat.Html))
        End Try
    End Sub

End Class
