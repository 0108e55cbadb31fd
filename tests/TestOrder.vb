Imports System.Data.Common
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Web

''' <summary>The tests' own order PO34 of store 2, and readers of the report as the viewer writes it.</summary>
Friend Module TestOrder

    Friend ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../"))

    ''' <summary>The stand-in database's script and the order's rows, its two lines out of SNo order.</summary>
    Friend ReadOnly Database As String = File.ReadAllText(Path.Combine(Root, "stubs/Fennoren/Shopaid.sql")) &
        "INSERT INTO Setup VALUES ('Fennoren Retail');" &
        "INSERT INTO Store VALUES (2, 'Sybe Mart', '12 Main Road', 'Jayanagar', 'Sector 5', '560001', '080-2345678', '9845000000', 'TIN29001', 2);" &
        "INSERT INTO City VALUES (7, 'Mysore');" &
        "INSERT INTO Supplier VALUES ('S01', 'Rel Traders', 'Plot 9', 'Industrial Area', '', 7, '570001', '0821-111222', '9900000000', 'TIN29555');" &
        "INSERT INTO POHeader VALUES (1, 2, 'PO', 34, '2016-06-24', 1, 0, 'S01', 15, 1000.5, 50.03);" &
        "INSERT INTO PODetail VALUES (1, 2, 'P002', 'Oil 1l', '8901000000028', 5, 100, 95, 'VAT 5%', 23.75, 2, 9.5, 1, 475.5);" &
        "INSERT INTO PODetail VALUES (1, 1, 'P001', 'Rice 5kg', '8901000000011', 10, 60, 50, 'VAT 5%', 26.28, 0, 0, 0, 525);"

    ''' <summary>The order's lines as printed: SNo, item, EAN, quantity, MRP, price, VAT %, VAT, discount %, discount, free, amount.</summary>
    Friend ReadOnly PrintedLines As String()() = {
        New String() {"1", "P001 - Rice 5kg", "8901000000011", "10", "60.00", "50.00", "VAT 5%", "26.28", "0", "0.00", "0", "525.00"},
        New String() {"2", "P002 - Oil 1l", "8901000000028", "5", "100.00", "95.00", "VAT 5%", "23.75", "2", "9.50", "1", "475.50"}}

    Friend Sub Execute(ByVal Con As DbConnection, ByVal Sql As String)
        Using Con
            Con.Open()
            Using Cmd As DbCommand = Con.CreateCommand()
                Cmd.CommandText = Sql
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The texts of the report's controls of that name, in print order.</summary>
    Friend Function Cells(ByVal Html As String, ByVal Name As String) As String()
        Return Regex.Matches(Html, "class=""" & Name & """>([^<]*)<").Cast(Of Match)().Select(Function(Cell) HttpUtility.HtmlDecode(Cell.Groups(1).Value)).ToArray()
    End Function

    ''' <summary>The texts of the cells of each printed line of the detail report.</summary>
    Friend Function Lines(ByVal Html As String) As String()()
        Return Regex.Matches(Html, "<tr class=""XrTableRow10"">(.*?)</tr>").Cast(Of Match)().Select(Function(Line) Cells(Line.Groups(1).Value, "[^""]*")).ToArray()
    End Function

End Module
