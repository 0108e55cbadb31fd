' Stand-in for the back-office's data classes (the back-office's own libraries can't be had): each
' loads the row of its table that the caller's where-clause text matches. Where no row matches, or a
' column is NULL, a property reads as empty text, or as 0 for a number.
Imports System.Data.Common

Namespace Fennoren.Shopaid.Data4Sql

    Public MustInherit Class Record
        Private ReadOnly Row As DataRow

        Protected Sub New(ByVal Table As String, ByVal Filter As String, ByVal Con As DbConnection)
            Dim Rows As DataTable = Db.Query(Con, "SELECT * FROM " & Table & " WHERE " & Filter, New Hashtable)
            If Rows.Rows.Count > 0 Then Row = Rows.Rows(0)
        End Sub

        Protected Function Field(ByVal Name As String) As String
            If Row Is Nothing Then Return ""
            Return Convert.ToString(Row(Name))
        End Function
    End Class

    Public Class Store
        Inherits Record

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("Store", Filter, Con)
        End Sub

        Public ReadOnly Property StoreBrandName As String = Field("StoreBrandName")
        Public ReadOnly Property Address1 As String = Field("Address1")
        Public ReadOnly Property Address2 As String = Field("Address2")
        Public ReadOnly Property Address3 As String = Field("Address3")
        Public ReadOnly Property Pincode As String = Field("Pincode")
        Public ReadOnly Property LandLine As String = Field("LandLine")
        Public ReadOnly Property Mobile As String = Field("Mobile")
        Public ReadOnly Property TINNumber As String = Field("TINNumber")
    End Class

    Public Class Supplier
        Inherits Record

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("Supplier", Filter, Con)
        End Sub

        Public ReadOnly Property SPAddress1 As String = Field("SPAddress1")
        Public ReadOnly Property SPAddress2 As String = Field("SPAddress2")
        Public ReadOnly Property SPAddress3 As String = Field("SPAddress3")
        Public ReadOnly Property SPCity As Integer = CInt(Val(Field("SPCity")))
        Public ReadOnly Property SPPinCode As String = Field("SPPinCode")
        Public ReadOnly Property SPLandLine As String = Field("SPLandLine")
        Public ReadOnly Property SPMobile As String = Field("SPMobile")
        Public ReadOnly Property TDTINNumber As String = Field("TDTINNumber")
    End Class

    Public Class City
        Inherits Record

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            MyBase.New("City", Filter, Con)
        End Sub

        Public ReadOnly Property CityName As String = Field("CityName")
    End Class

    Public Class Setup
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Return Convert.ToString(Db.Query(Con, "SELECT ClientName FROM Setup", New Hashtable).Rows(0)(0))
        End Function
    End Class

End Namespace
