Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
<System.Runtime.CompilerServices.CompilerGlobalScope()>
Public Class passwords_shared_bulkupdatesuccesstest_aspx
    Inherits Global.passwords_shared_bulkupdatesuccesstest

    Public Sub New()
        Me.AppRelativeVirtualPath = "~/passwords/shared/bulkupdatesuccesstest.aspx"
        Server.ScriptTimeout = 30000000
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
        Get
            Return False
        End Get
    End Property

    Private Function BuildLitHead() As Literal
        Dim headLiteral As New Literal()
        litHead = headLiteral
        headLiteral.ID = "litHead"
        Return headLiteral
    End Function

    Private Function BuildHead1() As HtmlHead
        Dim pageHead As New HtmlHead("head")
        Head1 = pageHead
        pageHead.ID = "Head1"

        Dim styleLink As New HtmlLink()
        styleLink.Href = "~/App_Themes/stylesheet-8000.css"
        DirectCast(styleLink, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(styleLink, IAttributeAccessor).SetAttribute("type", "text/css")

        Dim parser As IParserAccessor = pageHead
        parser.AddParsedSubObject(styleLink)
        parser.AddParsedSubObject(New HtmlTitle())
        parser.AddParsedSubObject(BuildLitHead())
        Return pageHead
    End Function

    Private Function BuildRadScriptManager1() As Telerik.Web.UI.RadScriptManager
        Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
        RadScriptManager1 = scriptManager
        scriptManager.ID = "RadScriptManager1"
        scriptManager.AsyncPostBackTimeout = 3600
        Return scriptManager
    End Function

    Private Function BuildImage2() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        Image2 = img
        img.ApplyStyleSheetSkin(Me)
        img.ID = "Image2"
        img.ImageUrl = "~/images/black-import-16.png"
        img.ImageAlign = ImageAlign.Baseline
        Return img
    End Function

    Private Function BuildContinueButton() As LinkButton
        Dim continueLink As New LinkButton()
        ContinueButton = continueLink
        continueLink.ApplyStyleSheetSkin(Me)
        continueLink.ID = "ContinueButton"
        continueLink.CssClass = "stLink2"
        continueLink.Text = "Continue"
        continueLink.CausesValidation = False
        Return continueLink
    End Function

    Private Function BuildRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
        Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
        RadCodeBlock1 = codeBlock
        codeBlock.ID = "RadCodeBlock1"
        Dim parser As IParserAccessor = codeBlock
        parser.AddParsedSubObject(BuildContinueButton())
        codeBlock.SetRenderMethodDelegate(AddressOf RenderRadCodeBlock1)
        Return codeBlock
    End Function

    Private Sub RenderRadCodeBlock1(writer As HtmlTextWriter, parameterContainer As Control)
        writer.Write(vbCrLf & "        Please note during the test import all '")
        writer.Write(Server.HtmlEncode(Request.QueryString("Successes")))
        writer.Write("' records successfully passed the import process. <br /><br />" & vbCrLf & "        To return to the Password List, please click on the 'Continue' button.<br /><br />" & vbCrLf & "        ")
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf & vbCrLf & "        ")
    End Sub

    Private Function BuildMainPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim ajaxPanel As New Telerik.Web.UI.RadAjaxPanel()
        MainPanel = ajaxPanel
        ajaxPanel.ApplyStyleSheetSkin(Me)
        ajaxPanel.ID = "MainPanel"
        ajaxPanel.Width = New Unit(100.0R, UnitType.Percentage)
        ajaxPanel.Height = New Unit(100.0R, UnitType.Percentage)
        ajaxPanel.CssClass = "mainPanel"

        Dim parser As IParserAccessor = ajaxPanel
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf & "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf & "         <div class=""title"">"))
        parser.AddParsedSubObject(BuildImage2())
        parser.AddParsedSubObject(New LiteralControl("&nbsp;Import Successful</div> " & vbCrLf & "    <div class=""line"" style=""width: 150px;""></div>  " & vbCrLf & "        <table border=""0"" cellpadding=""0"" cellspacing=""0"">" & vbCrLf & "      <tr>" & vbCrLf & "        <td>" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildRadCodeBlock1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <br /></td>" & vbCrLf & "      </tr>" & vbCrLf & "      </table>" & vbCrLf & "      </div>" & vbCrLf & "            </div>" & vbCrLf & "        "))
        Return ajaxPanel
    End Function

    Private Function BuildForm1() As HtmlForm
        Dim pageForm As New HtmlForm()
        form1 = pageForm
        pageForm.ID = "form1"

        Dim parser As IParserAccessor = pageForm
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(BuildRadScriptManager1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     <div id=""outerPageContainer"" class=""outerPageContainer"">" & vbCrLf & "        "))
        parser.AddParsedSubObject(BuildMainPanel())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "     </div>" & vbCrLf & "    "))
        Return pageForm
    End Function

    Private Sub BuildControlTree(ctrl As passwords_shared_bulkupdatesuccesstest_aspx)
        ctrl.ViewStateEncryptionMode = System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()

        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        parser.AddParsedSubObject(BuildHead1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(BuildForm1())
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        BuildControlTree(Me)
        Request.ValidateInput()
    End Sub

    Public Overrides Function GetTypeHashCode() As Integer
        Return 515145849
    End Function

    Public Overrides Sub ProcessRequest(context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
