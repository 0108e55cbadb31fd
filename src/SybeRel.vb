' Builds a printable purchase order report from the stored order data. The IPOPrint properties
' only store the print parameters in the Print_ fields. CreatePrint then opens a connection, gets
' the order header and detail as XML text from POPrintHelper, and loads each into its own DataSet.
' It fills the RPO4SybeRel cells from the store, the supplier, the header row and a terms text
' file, and binds the detail rows to the report's detail band. The result comes back as an Object:
' the report, a no-records message, or an HTML error message.
Imports Fennoren.Web.Help.Helper
Imports System.Text

''' <summary>
''' Fills the RPO4SybeRel purchase order report from the store, the supplier and the order header
''' and detail data. The Print_ fields are set through the IPOPrint properties before CreatePrint is
''' called.
''' </summary>
Public Class SybeRel

    Implements Fennoren.Shopaid.Interfaces.IPOPrint

    ''' <summary>
    ''' These fields back the IPOPrint properties. CreatePrint reads the store code, date, number,
    ''' series and pending flag from them.
    ''' </summary>
    Dim Print_StoreCode As Integer
    Dim Print_TerminalNumber As Integer
    Dim Print_TransactionDate As Date
    Dim Print_TransactionNumber As Integer
    Dim Print_TransactionSeries As String
    Dim Print_Type As String
    Dim Print_FilePath As String
    Dim Print_Mode As String
    Dim Print_IsPending As Boolean

    Dim Print_ImagePath As String
    ''' <summary>
    ''' The connection and the result are fields rather than locals, so each CreatePrint call
    ''' overwrites what the previous call left in them.
    ''' </summary>
    Dim Con As System.Data.Common.DbConnection
    Dim Result As Object
    ''' <summary>
    ''' The store's precision, set by each CreatePrint call.
    ''' </summary>
    Public Precision As String

    ''' <summary>
    ''' Callers must check the type of the returned Object. It is an RPO4SybeRel on success, the
    ''' string " No Records to Display" when the header helper reports no record, and a formatted
    ''' error string when anything in the Try block throws.
    ''' </summary>
    Function CreatePrint() As Object Implements Fennoren.Shopaid.Interfaces.IPOPrint.CreatePrint
        Dim ClientName As String = ""
        Dim calVal As String
        Dim Ds As DataSet
        Dim Ds1 As DataSet
        Dim ValueTableForPOHeader As Hashtable
        Dim PoText As String
        Dim XtraRptPurchaseOrderCopy As RPO4SybeRel
        Dim PONumberAdjusted As String
        Dim PrintHeading As String
        Dim PODate() As String
        Dim strFilePath As String
        Dim oStreamReader As System.IO.StreamReader

        Dim objCity As Fennoren.Shopaid.Data4Sql.City

        Dim objStore As Fennoren.Shopaid.Data4Sql.Store
        Dim objSupplier As Fennoren.Shopaid.Data4Sql.Supplier
        Dim sbSupplierAddress As New Text.StringBuilder
        Try

            ' The state check lets a connection that is already open be used as it is, instead of
            ' calling Open on it again.
            Con = GetConnection()
            If Con.State <> ConnectionState.Open Then
                Con.Open()
            End If

            XtraRptPurchaseOrderCopy = New RPO4SybeRel
            ValueTableForPOHeader = New Hashtable
            ' Format produces text that is converted back to Date, so any time of day becomes
            ' midnight of the same day. Because this writes to the field, the TransactionDate
            ' property also returns the date-only value afterwards.
            Print_TransactionDate = Format(Print_TransactionDate, "yyyy-MM-dd")
            ' Precision is worked out for the requested store and is passed to both helper calls
            ' below.
            Precision = Fennoren.Web.Help.Helper.GetPrecision4XtraReports(Con, False, Print_StoreCode, False, Nothing, False, Nothing)
            ' The same key table drives both the header and the detail query. Status carries the
            ' pending flag as 1 for True and 0 for False.
            ValueTableForPOHeader.Add("PODate", Print_TransactionDate)
            ValueTableForPOHeader.Add("PONumber", Print_TransactionNumber)
            ValueTableForPOHeader.Add("SCode", Print_StoreCode)
            ValueTableForPOHeader.Add("Status", Convert.ToInt32(Print_IsPending))
            ValueTableForPOHeader.Add("POSeries", Print_TransactionSeries)

            'Format PoNumberAdjusted
            PONumberAdjusted = Print_TransactionSeries & Print_TransactionNumber
            ' Both helpers return XML text. Only the header text is checked for the "No Record
            ' Found" marker; the detail text is fetched before that check either way.
            PrintHeading = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyHeader4Print(Con, ValueTableForPOHeader, Precision)

            PoText = Fennoren.Web.Util4POPrint.POPrintHelper.GetPOCopyDetail4Print(Con, ValueTableForPOHeader, Precision)
            If PrintHeading <> "No Record Found" Then
                Dim HeaderReader As New System.IO.StringReader(PrintHeading)
                Ds1 = New DataSet
                ' ReadXml infers the table layout from the text. Every later header value is read
                ' from the first row of the first table: validity, supplier, totals.
                Ds1.ReadXml(HeaderReader)


                Dim DetailReader As New System.IO.StringReader(PoText)
                Ds = New DataSet
                Ds.ReadXml(DetailReader)
                ' The detail table is renamed because the report's DataMember and every cell
                ' binding below refer to it as "Products".
                Ds.Tables(0).TableName = "Products"


                objStore = New Fennoren.Shopaid.Data4Sql.Store("StoreCode=" & Print_StoreCode, Con)
                ' The store's brand name is preferred, and the client name from setup is the
                ' fallback. The same name also goes to XrLalSetupName further down.
                If objStore.StoreBrandName <> String.Empty Then
                    ClientName = objStore.StoreBrandName
                Else : ClientName = Fennoren.Shopaid.Data4Sql.Setup.GetClientName(Con)
                End If
                XtraRptPurchaseOrderCopy.HrStoreName.Text = ClientName
                ' Each address line ends with a comma and a line break. The pincode is added to
                ' the third line after a hyphen, so an empty Address3 with pincode 560001 gives
                ' "-560001.".
                If objStore.Address1 <> "" Then XtraRptPurchaseOrderCopy.cellAdd1.Text = objStore.Address1 & "," & vbCrLf
                If objStore.Address2 <> "" Then XtraRptPurchaseOrderCopy.cellAdd2.Text = objStore.Address2 & "," & vbCrLf
                If objStore.Address3 <> "" Then XtraRptPurchaseOrderCopy.cellAdd3.Text = objStore.Address3
                If objStore.Pincode <> String.Empty Then XtraRptPurchaseOrderCopy.cellAdd3.Text = XtraRptPurchaseOrderCopy.cellAdd3.Text & "-" & objStore.Pincode & "." & vbCrLf
                ' A landline takes priority over a mobile number. When both are empty, the phone
                ' cell keeps its design-time text.
                If objStore.LandLine <> "" Then
                    XtraRptPurchaseOrderCopy.cellPhone.Text = "Phone No : " & objStore.LandLine & vbCrLf
                ElseIf objStore.Mobile <> "" Then
                    XtraRptPurchaseOrderCopy.cellPhone.Text = "Phone No : " & objStore.Mobile & vbCrLf
                End If
                If objStore.TINNumber <> "" Then XtraRptPurchaseOrderCopy.cellTin.Text = "VAT TIN : " & objStore.TINNumber & " "
                ' A TransactionValidity of 1 marks the order as cancelled in the title. Any other
                ' value gives the normal title.
                If Ds1.Tables(0).Rows(0)("TransactionValidity") = 1 Then
                    XtraRptPurchaseOrderCopy.cellTitle.Text = "PURCHASE ORDER CANCELLED"
                Else
                    XtraRptPurchaseOrderCopy.cellTitle.Text = "PURCHASE ORDER"
                End If

                ' The supplier is found through the SupplierCode from the header row, quoted as
                ' text in the filter. The name printed comes from the header row, not from the
                ' supplier object.
                objSupplier = New Fennoren.Shopaid.Data4Sql.Supplier("SupplierCode='" & Ds1.Tables(0).Rows(0)("SupplierCode") & "'", Con)
                XtraRptPurchaseOrderCopy.cellSupplierCode.Text = Ds1.Tables(0).Rows(0)("SupplierName")
                If objSupplier.SPAddress1 <> String.Empty Then _
                         sbSupplierAddress.Append(objSupplier.SPAddress1 & "," & vbCrLf)
                If objSupplier.SPAddress2 <> String.Empty Then sbSupplierAddress.Append(objSupplier.SPAddress2 & "," & vbCrLf)
                If objSupplier.SPAddress3 <> String.Empty Then sbSupplierAddress.Append(objSupplier.SPAddress3 & "," & vbCrLf)
                ' A city code of 0 skips the whole city line, including the pincode. Otherwise the
                ' city name and pincode are joined with a hyphen.
                If objSupplier.SPCity <> 0 Then
                    objCity = New Fennoren.Shopaid.Data4Sql.City("CityCode=" & objSupplier.SPCity, Con)
                    sbSupplierAddress.Append(objCity.CityName & "-" & objSupplier.SPPinCode & vbCrLf)
                End If
                ' Every appended part ends with a line break, so the supplier address text ends
                ' with one too.
                XtraRptPurchaseOrderCopy.cellSupplierAdd.Text = sbSupplierAddress.ToString
                If objSupplier.SPLandLine <> "" Then
                    XtraRptPurchaseOrderCopy.cellSupplierPhone.Text = objSupplier.SPLandLine
                ElseIf objSupplier.SPMobile <> "" Then
                    XtraRptPurchaseOrderCopy.cellSupplierPhone.Text = objSupplier.SPMobile
                End If
                If objSupplier.TDTINNumber <> "" Then XtraRptPurchaseOrderCopy.cellSupplierVATTIN.Text = objSupplier.TDTINNumber


                ' Splitting "yyyy-MM-dd" on hyphens puts the year in part 0, the month in 1 and
                ' the day in 2. Reassembling them in reverse order gives "dd/MM/yyyy".
                calVal = Format(Print_TransactionDate, "yyyy-MM-dd")
                PODate = calVal.Split("-"c)
                calVal = PODate(2) + "/" + PODate(1) + "/" + PODate(0)

                XtraRptPurchaseOrderCopy.cellPONo.Text = PONumberAdjusted
                XtraRptPurchaseOrderCopy.cellPODate.Text = calVal

                ' The detail band repeats once per row of Products. Each binding below fills its
                ' cell from the matching column of the current row.
                XtraRptPurchaseOrderCopy.DetailReport.DataSource = Ds
                XtraRptPurchaseOrderCopy.DetailReport.DataMember = "Products"

                XtraRptPurchaseOrderCopy.cellSNo.DataBindings.Add("Text", Ds, "Products.SNo")
                XtraRptPurchaseOrderCopy.cellPCodePName.DataBindings.Add("Text", Ds, "Products.PCodeAndPName")
                XtraRptPurchaseOrderCopy.cellEANCode.DataBindings.Add("Text", Ds, "Products.EANCode")
                XtraRptPurchaseOrderCopy.cellQty.DataBindings.Add("Text", Ds, "Products.StockOrdered")
                XtraRptPurchaseOrderCopy.cellMrp.DataBindings.Add("Text", Ds, "Products.MRP")
                XtraRptPurchaseOrderCopy.cellPurchasePrice.DataBindings.Add("Text", Ds, "Products.PurchasePrice")
                XtraRptPurchaseOrderCopy.cellVATPer.DataBindings.Add("Text", Ds, "Products.VATDescription")
                XtraRptPurchaseOrderCopy.cellVATVal.DataBindings.Add("Text", Ds, "Products.Vat")
                XtraRptPurchaseOrderCopy.cellDisPer.DataBindings.Add("Text", Ds, "Products.DiscountPer")
                XtraRptPurchaseOrderCopy.cellDisVal.DataBindings.Add("Text", Ds, "Products.DiscountAmt")
                XtraRptPurchaseOrderCopy.cellFreeStk.DataBindings.Add("Text", Ds, "Products.FreeQty")
                XtraRptPurchaseOrderCopy.cellTotAmt.DataBindings.Add("Text", Ds, "Products.NetAmount")

                ' The totals are copied as the header XML gives them, with no rounding to
                ' Precision here.
                XtraRptPurchaseOrderCopy.cellTotalQty.Text = Ds1.Tables(0).Rows(0)("TotalQty")
                XtraRptPurchaseOrderCopy.cellTotalAmount.Text = Ds1.Tables(0).Rows(0)("TotalAmount")
                XtraRptPurchaseOrderCopy.cellTotalVat.Text = Ds1.Tables(0).Rows(0)("TotalVAT")
                XtraRptPurchaseOrderCopy.XrLalSetupName.Text = ClientName

                ' Val reads the leading number of each value, so "1000.50" and "50.25" give
                ' "1050.75". A value with no leading digits counts as 0.
                XtraRptPurchaseOrderCopy.CellTotGrand.Text = CStr(Val(Ds1.Tables(0).Rows(0)("TotalAmount")) + Val(Ds1.Tables(0).Rows(0)("TotalVAT")))


                'Read The Content of the File
                strFilePath = System.Web.HttpContext.Current.Server.MapPath("/shopaid/poprint/PrintText/Print.txt")
                ' MapPath needs HttpContext.Current, so outside a web request this throws and the
                ' Catch returns an error message. When the terms file is missing, the cell is left
                ' empty rather than failing.
                If Not System.IO.File.Exists(strFilePath) Then
                    XtraRptPurchaseOrderCopy.cellTeamsAndConditions.Text = ""
                Else
                    oStreamReader = System.IO.File.OpenText(strFilePath)
                    XtraRptPurchaseOrderCopy.cellTeamsAndConditions.Text = oStreamReader.ReadToEnd()
                    oStreamReader.Close()
                End If


                Result = XtraRptPurchaseOrderCopy
            Else
                Result = " No Records to Display"
            End If
        Catch ex As Exception
            ' Any failure in the Try block, whether in the database, in XML parsing or from a
            ' missing column, turns into an HTML message that is returned instead of a report.
            Result = Fennoren.Web.Help.Helper.FormatErrorMessage(ex, ErrorMsgFormat.Html)
        Finally
            ' The connection is closed on every path, including after a failure; there is none where GetConnection failed.
            If Con IsNot Nothing AndAlso Con.State <> ConnectionState.Closed Then Con.Close()
        End Try

        Return Result

    End Function

    ''' <summary>
    ''' This and the properties below pass values straight to and from their Print_ fields, with no
    ''' checks.
    ''' </summary>
    Public Property FilePath() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Public Property IsPending() As Boolean Implements Fennoren.Shopaid.Interfaces.IPOPrint.IsPending

        Get
            Return Print_IsPending
        End Get
        Set(ByVal Value As Boolean)
            Print_IsPending = Value
        End Set
    End Property

    Public Property Mode() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    ''' <summary>
    ''' The store code selects both the precision and the store record whose name, address and TIN
    ''' head the report.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.TerminalNumber

        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionDate

        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As Date)
            Print_TransactionDate = Value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionNumber

        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' The series is placed in front of the number for the printed order number, so series "PO" and
    ''' number 15 print as "PO15".
    ''' </summary>
    Public Property TransactionSeries() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.TransactionSeries

        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Public Property Type() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.Type

        Get
            Return Print_Type
        End Get
        Set(ByVal Value As String)
            Print_Type = Value
        End Set
    End Property

    Public Property ImagePath() As String Implements Fennoren.Shopaid.Interfaces.IPOPrint.ImagePath

        Get
            Return Print_ImagePath
        End Get
        Set(ByVal Value As String)
            Print_ImagePath = Value
        End Set
    End Property

End Class
