' Stand-in for the back-office's purchase-order print library (the back-office's own libraries can't
' be had): the order's header and lines as DataSet XML text, amounts formatted to the precision.
Imports System.Data.Common
Imports System.IO

Namespace Fennoren.Web.Util4POPrint

    Public Class POPrintHelper

        Private Const OrderFilter As String = " WHERE h.StoreCode = @SCode AND h.POSeries = @POSeries AND h.PONumber = @PONumber" &
            " AND date(h.PODate) = date(@PODate) AND h.IsPending = @Status"

        ''' <summary>
        ''' The header of the order that Keys (PODate, PONumber, SCode, Status, POSeries) name, or
        ''' "No Record Found" where none matches.
        ''' </summary>
        Public Shared Function GetPOCopyHeader4Print(ByVal Con As DbConnection, ByVal Keys As Hashtable, ByVal Precision As String) As String
            Dim Header As DataTable = Query(Con, Keys, Precision, "SELECT h.TransactionValidity, h.SupplierCode, s.SupplierName, h.TotalQty," &
                " printf('%.*f', @Precision, h.TotalAmount) AS TotalAmount, printf('%.*f', @Precision, h.TotalVAT) AS TotalVAT" &
                " FROM POHeader h LEFT JOIN Supplier s ON s.SupplierCode = h.SupplierCode" & OrderFilter)
            If Header.Rows.Count = 0 Then Return "No Record Found"
            Return ToXml(Header)
        End Function

        ''' <summary>The lines of the order that Keys name, one row a line in SNo order.</summary>
        Public Shared Function GetPOCopyDetail4Print(ByVal Con As DbConnection, ByVal Keys As Hashtable, ByVal Precision As String) As String
            Return ToXml(Query(Con, Keys, Precision, "SELECT d.SNo, d.ProductCode || ' - ' || d.ProductName AS PCodeAndPName, d.EANCode, d.StockOrdered," &
                " printf('%.*f', @Precision, d.MRP) AS MRP, printf('%.*f', @Precision, d.PurchasePrice) AS PurchasePrice, d.VATDescription," &
                " printf('%.*f', @Precision, d.Vat) AS Vat, d.DiscountPer, printf('%.*f', @Precision, d.DiscountAmt) AS DiscountAmt, d.FreeQty," &
                " printf('%.*f', @Precision, d.NetAmount) AS NetAmount FROM POHeader h JOIN PODetail d ON d.POId = h.POId" & OrderFilter & " ORDER BY d.SNo"))
        End Function

        Private Shared Function Query(ByVal Con As DbConnection, ByVal Keys As Hashtable, ByVal Precision As String, ByVal Sql As String) As DataTable
            Dim Values As New Hashtable(Keys)
            Values("Precision") = CInt(Val(Precision))
            Return Db.Query(Con, Sql, Values)
        End Function

        ''' <summary>The rows with their schema, so that a table with no rows still reads back.</summary>
        Private Shared Function ToXml(ByVal Rows As DataTable) As String
            Dim Data As New DataSet
            Data.Tables.Add(Rows)
            Using Writer As New StringWriter
                Data.WriteXml(Writer, XmlWriteMode.WriteSchema)
                Return Writer.ToString()
            End Using
        End Function

    End Class

End Namespace
