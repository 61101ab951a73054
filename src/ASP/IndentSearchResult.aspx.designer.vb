Option Explicit On

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class pharmacystore_indentsearchresult_aspx
    Inherits Global.PharmacyStore_IndentSearchResult

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/PharmacyStore/IndentSearchResult.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/PharmacyStore/IndentSearchResult.aspx"
            dependencies(1) = "~/PharmacyStore/IndentSearchResult.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
        Me.Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlTitle
        Dim title As System.Web.UI.HtmlControls.HtmlTitle = New System.Web.UI.HtmlControls.HtmlTitle()
        Dim parser As System.Web.UI.IParserAccessor = CType(title, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("Indent Wise Search"))
        Return title
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../CSS/EMRStyle.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../CSS/EMRPatientRecord.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
        Dim link As System.Web.UI.HtmlControls.HtmlLink = New System.Web.UI.HtmlControls.HtmlLink()
        link.Href = "../CSS/jquery-DT-pagination.css"
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        Return link
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
        Dim head As System.Web.UI.HtmlControls.HtmlHead = New System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim title As System.Web.UI.HtmlControls.HtmlTitle = Me.__BuildControl__control2()
        Dim link1, link2, link3, link4 As System.Web.UI.HtmlControls.HtmlLink
        Dim parser As System.Web.UI.IParserAccessor = CType(head, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(title)
        link1 = Me.__BuildControl__control3()
        parser.AddParsedSubObject(link1)
        link2 = Me.__BuildControl__control4()
        parser.AddParsedSubObject(link2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 349, True))
        link3 = Me.__BuildControl__control5()
        parser.AddParsedSubObject(link3)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(349, 283, True))
        link4 = Me.__BuildControl__control6()
        parser.AddParsedSubObject(link4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(632, 2377, True))
        Return head
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlintdisplay() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.intdisplay = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "intdisplay"
        label.Text = ""
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldatedisply() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.datedisply = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "datedisply"
        label.Text = ""
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlotldisply() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.otldisply = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "otldisply"
        label.Text = ""
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlScriptManager2() As System.Web.UI.ScriptManager
        Dim manager As System.Web.UI.ScriptManager = New System.Web.UI.ScriptManager()
        Me.ScriptManager2 = manager
        manager.ID = "ScriptManager2"
        Return manager
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control8(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3009, 1211, True))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control10() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                            <body>" & vbCrLf & "                                <tr>" & vbCrLf & "                                    <td style=""width: 10%;"">" & vbCrLf & "                                        ")
        literal.SetStaticString(1, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 10%;"">" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control10
        Return literal
    End Function

    Public Sub __DataBind__control10(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("ITC_DESC"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control11() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "qtylbl"
        label.CssClass = "FLR"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control11
        Return label
    End Function

    Public Sub __DataBinding__control11(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        dataBindingExpressionBuilderTarget.Text = String.Format("{0:0}", Me.Eval("INN_QTY"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control12() As System.Web.UI.WebControls.Label
        Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        label.TemplateControl = Me
        label.ApplyStyleSheetSkin(Me)
        label.ID = "ratelbl"
        label.CssClass = "FLR"
        AddHandler label.DataBinding, AddressOf Me.__DataBinding__control12
        Return label
    End Function

    Public Sub __DataBinding__control12(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim dataBindingExpressionBuilderTarget As System.Web.UI.WebControls.Label = CType(sender, System.Web.UI.WebControls.Label)
        dataBindingExpressionBuilderTarget.Text = String.Format("{0:n2}", Me.Eval("INN_RATE"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control13() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 10%;"">" & vbCrLf & "                                        ")
        literal.SetStaticString(1, vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 10%;"">" & vbCrLf & "                                        ")
        literal.SetStaticString(2, vbCrLf & "                                    </td>" & vbCrLf & "                                </tr>" & vbCrLf & "                            </body>" & vbCrLf & "                        ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control13
        Return literal
    End Function

    Public Sub __DataBind__control13(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim target As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        target.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("po"), System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, System.Convert.ToString(Container.DataItem("QU_NO"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control9(ByVal __ctrl As System.Web.UI.Control)
        Dim descLiteral As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control10()
        Dim qtyLabel, rateLabel As System.Web.UI.WebControls.Label
        Dim orderLiteral As System.Web.UI.DataBoundLiteralControl
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(descLiteral)
        qtyLabel = Me.__BuildControl__control11()
        parser.AddParsedSubObject(qtyLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    </td>" & vbCrLf & "                                    <td style=""width: 10%;padding-right:1em;"">" & vbCrLf & "                                        "))
        rateLabel = Me.__BuildControl__control12()
        parser.AddParsedSubObject(rateLabel)
        orderLiteral = Me.__BuildControl__control13()
        parser.AddParsedSubObject(orderLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As System.Web.UI.Control)
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                            </table>" & vbCrLf & "                        "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlrptINTWiseSearch2() As System.Web.UI.WebControls.Repeater
        Dim repeater As System.Web.UI.WebControls.Repeater = New System.Web.UI.WebControls.Repeater()
        Me.rptINTWiseSearch2 = repeater
        repeater.TemplateControl = Me
        repeater.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control8))
        repeater.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control9))
        repeater.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control14))
        repeater.ID = "rptINTWiseSearch2"
        Return repeater
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControl__control7(ByVal __ctrl As System.Web.UI.Control)
        Dim repeater As System.Web.UI.WebControls.Repeater
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                    <div class=""spacerdiv"">" & vbCrLf & "                    </div>" & vbCrLf & "                    "))
        repeater = Me.__BuildControlrptINTWiseSearch2()
        parser.AddParsedSubObject(repeater)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                "))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlUpdatePanel2() As System.Web.UI.UpdatePanel
        Dim panel As System.Web.UI.UpdatePanel = New System.Web.UI.UpdatePanel()
        Me.UpdatePanel2 = panel
        panel.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control7))
        panel.ID = "UpdatePanel2"
        Return panel
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldivINTSchedule() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.divINTSchedule = div
        div.ID = "divINTSchedule"
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("class", "")
        CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; padding-top: 0%;")
        Dim indentLabel, dateLabel, outletLabel As System.Web.UI.WebControls.Label
        Dim manager As System.Web.UI.ScriptManager
        Dim panel As System.Web.UI.UpdatePanel
        Dim parser As System.Web.UI.IParserAccessor = CType(div, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        <div align=""center"">" & vbCrLf & "            <div class=""headdiv"" align=""center"">" & vbCrLf & "                <div class=""lfthead"">" & vbCrLf & "                    Indent#" & vbCrLf & "                    "))
        indentLabel = Me.__BuildControlintdisplay()
        parser.AddParsedSubObject(indentLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div class=""cnthead"">" & vbCrLf & "                    "))
        dateLabel = Me.__BuildControldatedisply()
        parser.AddParsedSubObject(dateLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "                <div class=""rgthead"">" & vbCrLf & "                    Outlet#" & vbCrLf & "                    "))
        outletLabel = Me.__BuildControlotldisply()
        parser.AddParsedSubObject(outletLabel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl("</div>" & vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "        <div>" & vbCrLf & "            "))
        manager = Me.__BuildControlScriptManager2()
        parser.AddParsedSubObject(manager)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "            "))
        panel = Me.__BuildControlUpdatePanel2()
        parser.AddParsedSubObject(panel)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "        </div>" & vbCrLf & "    "))
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim form As System.Web.UI.HtmlControls.HtmlForm = New System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = form
        form.ID = "form1"
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim parser As System.Web.UI.IParserAccessor = CType(form, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    <div class=""spacerdiv"">" & vbCrLf & "    </div>" & vbCrLf & "    "))
        div = Me.__BuildControldivINTSchedule()
        parser.AddParsedSubObject(div)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return form
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As pharmacystore_indentsearchresult_aspx)
        Me.InitializeCulture()
        Dim head As System.Web.UI.HtmlControls.HtmlHead
        Dim form As System.Web.UI.HtmlControls.HtmlForm
        Dim parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        head = Me.__BuildControlHead1()
        parser.AddParsedSubObject(head)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        form = Me.__BuildControlform1()
        parser.AddParsedSubObject(form)
        parser.AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -185424610
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
