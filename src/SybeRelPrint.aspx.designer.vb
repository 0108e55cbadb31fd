Option Strict On
Option Explicit On

Partial Public Class WebForm1

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''More information on this property's protection level and modification:
    '''Change the file extension to .aspx and delete this comment.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''ReportViewer1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''More information on this property's protection level and modification:
    '''Change the file extension to .aspx and delete this comment.
    '''</remarks>
    Protected WithEvents ReportViewer1 As Global.DevExpress.XtraReports.Web.ReportViewer

    '''<summary>
    '''testdiv control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''More information on this property's protection level and modification:
    '''Change the file extension to .aspx and delete this comment.
    '''</remarks>
    Protected WithEvents testdiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''ReportToolbar1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''More information on this property's protection level and modification:
    '''Change the file extension to .aspx and delete this comment.
    '''</remarks>
    Protected WithEvents ReportToolbar1 As Global.DevExpress.XtraReports.Web.ReportToolbar
End Class
