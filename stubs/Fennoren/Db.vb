' Part of the stand-in for the back-office's libraries: runs their SQL on the stand-in database.
Imports System.Data.Common

Friend Module Db

    ''' <summary>Runs Sql on Con with each entry of Values as the parameter "@" &amp; key, and gives back the rows.</summary>
    Friend Function Query(ByVal Con As DbConnection, ByVal Sql As String, ByVal Values As IDictionary) As DataTable
        Using Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = Sql
            For Each Entry As DictionaryEntry In Values
                Dim Parameter As DbParameter = Cmd.CreateParameter()
                Parameter.ParameterName = "@" & CStr(Entry.Key)
                Parameter.Value = Entry.Value
                Cmd.Parameters.Add(Parameter)
            Next
            Dim Rows As New DataTable
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                Rows.Load(Reader)
            End Using
            Return Rows
        End Using
    End Function

End Module
