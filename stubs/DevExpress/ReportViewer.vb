' Stand-in for DevExpress.XtraReports.Web (DevExpress XtraReports is served by no registry). No
' renderer is rebuilt: ReportViewer writes its report as plain HTML, with no layout, fonts, paging
' or export; ReportToolbar shows nothing.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraReports.Web

    ''' <summary>
    ''' Writes the report's bands in print order, each control as an element whose class is the
    ''' control's name and whose content is its text; a detail report band is written once for each
    ''' row of its data, each bound control showing that row's value.
    ''' </summary>
    Public Class ReportViewer
        Inherits WebControl

        Private Shared ReadOnly PrintOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(DetailReportBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public Property Report As XtraReport

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub RenderContents(ByVal writer As HtmlTextWriter)
            If Report IsNot Nothing Then WriteBands(writer, Report.Bands, Nothing)
        End Sub

        Private Shared Sub WriteBands(ByVal writer As HtmlTextWriter, ByVal Bands As List(Of XRControl), ByVal Row As DataRow)
            For Each BandType As Type In PrintOrder
                For Each Band As XRControl In Bands
                    If Band.GetType() IsNot BandType Then Continue For
                    Dim DetailReport As DetailReportBand = TryCast(Band, DetailReportBand)
                    If DetailReport Is Nothing Then
                        WriteControl(writer, Band, Row)
                    Else
                        For Each DataRow As DataRow In CType(DetailReport.DataSource, DataSet).Tables(DetailReport.DataMember).Rows
                            WriteBands(writer, DetailReport.Bands, DataRow)
                        Next
                    End If
                Next
            Next
        End Sub

        Private Shared Sub WriteControl(ByVal writer As HtmlTextWriter, ByVal Control As XRControl, ByVal Row As DataRow)
            Dim Tag As String = If(TypeOf Control Is XRTable, "table", If(TypeOf Control Is XRTableRow, "tr", If(TypeOf Control Is XRTableCell, "td", "div")))
            writer.Write("<" & Tag & " class=""" & Control.Name & """>")
            writer.WriteEncodedText(GetText(Control, Row))
            For Each Child As XRControl In Control.Controls
                WriteControl(writer, Child, Row)
            Next
            writer.Write("</" & Tag & ">")
        End Sub

        ''' <summary>The value of the column that the control's Text binding names in Row's table, else its Text.</summary>
        Private Shared Function GetText(ByVal Control As XRControl, ByVal Row As DataRow) As String
            For Each Binding As XRBinding In Control.DataBindings
                If Row IsNot Nothing AndAlso Binding.PropertyName = "Text" AndAlso Binding.DataMember.StartsWith(Row.Table.TableName & ".") Then
                    Return Convert.ToString(Row(Binding.DataMember.Substring(Row.Table.TableName.Length + 1)))
                End If
            Next
            Return Control.Text
        End Function
    End Class

    Public Class ReportToolbar
        Inherits WebControl
    End Class

End Namespace
