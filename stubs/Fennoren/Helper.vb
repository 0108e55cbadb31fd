' Stand-in for the back-office's web helper library (the back-office's own libraries can't be had):
' the connection, the store's precision and the error text that print formats use.
Imports System.Configuration
Imports System.Data.Common
Imports System.Web

Namespace Fennoren.Web.Help

    Public Class Helper

        Public Enum ErrorMsgFormat
            Html
        End Enum

        ''' <summary>
        ''' A closed connection made from the connection string "Shopaid" of the configuration, by
        ''' the provider that its providerName names.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Dim Setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("Shopaid")
            Dim Con As DbConnection = DbProviderFactories.GetFactory(Setting.ProviderName).CreateConnection()
            Con.ConnectionString = Setting.ConnectionString
            Return Con
        End Function

        ''' <summary>The number of decimals that the store prints amounts with, as text. The stand-in reads the
        ''' store's own and asks nothing of the other arguments.</summary>
        Public Shared Function GetPrecision4XtraReports(ByVal Con As DbConnection, ByVal InTransaction As Boolean, ByVal StoreCode As Integer, ByVal ForTerminal As Boolean, ByVal TerminalNumber As Object, ByVal ForItem As Boolean, ByVal ItemCode As Object) As String
            Return Convert.ToString(Db.Query(Con, "SELECT DecimalPlaces FROM Store WHERE StoreCode = @StoreCode", New Hashtable From {{"StoreCode", StoreCode}}).Rows(0)(0))
        End Function

        ''' <summary>The exception's message, HTML-encoded, for a page to show.</summary>
        Public Shared Function FormatErrorMessage(ByVal ex As Exception, ByVal Format As ErrorMsgFormat) As String
            Return "<span class=""error"">" & HttpUtility.HtmlEncode(ex.Message) & "</span>"
        End Function

    End Class

End Namespace
