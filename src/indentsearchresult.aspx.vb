' Loads the rows for the indent chosen by the "slno" query value into a repeater, and fills the
' header labels from other query values only when rows come back. After binding, it registers a
' client call to setPageNation() so paging runs in the browser. Any exception is logged rather
' than shown.
Imports System.Web.Services
Imports System.Web.Script.Services
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Web

Imports Cylaza.Sysatro.CAS.Domain

Partial Public Class PharmacyStore_IndentSearchResult
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    Protected WithEvents intdisplay As Global.System.Web.UI.WebControls.Label

    Protected WithEvents datedisply As Global.System.Web.UI.WebControls.Label

    Protected WithEvents otldisply As Global.System.Web.UI.WebControls.Label

    Protected WithEvents ScriptManager2 As Global.System.Web.UI.ScriptManager

    Protected WithEvents rptINTWiseSearch2 As Global.System.Web.UI.WebControls.Repeater

    Protected WithEvents UpdatePanel2 As Global.System.Web.UI.UpdatePanel

    Protected WithEvents divINTSchedule As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try


            Dim dt As DataTable
            Dim bllINTSearch As New IndentSearchBLL


            dt = bllINTSearch.INTwiseSearch2(Request.QueryString("slno"))
            rptINTWiseSearch2.DataSource = dt
            rptINTWiseSearch2.DataBind()


            ' With no rows the header labels are left as the markup sets them.
            If dt.Rows.Count = 0 Then

            Else

                ' Query values are HTML-encoded before being put into the label text.
                intdisplay.Text = HttpUtility.HtmlEncode(Request.QueryString("inno"))
                datedisply.Text = HttpUtility.HtmlEncode(Request.QueryString("intdate"))
                otldisply.Text = HttpUtility.HtmlEncode(Request.QueryString("desc"))

            End If

            ' This runs whether or not rows were found. The "getscript" key means a second
            ' registration in the same request is ignored.
            ScriptManager.RegisterClientScriptBlock(Page, Me.GetType, "getscript", "setPageNation()", True)

        Catch ex As Exception
            ' The exception is not rethrown, so the page still renders whatever was bound before
            ' the failure.
            Dim objGenFunc As New GenFunction
            objGenFunc.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message & " Exception Path : " & HttpContext.Current.Request.RawUrl, ex, "", "")
        End Try
    End Sub

End Class
