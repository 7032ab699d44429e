Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    <DebuggerNonUserCode()>
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim panel As New Global.Telerik.Web.UI.RadAjaxPanel()
        MainPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "MainPanel"
        Dim size As New Unit(100.0R, UnitType.Percentage)
        panel.Width = size
        size = New Unit(100.0R, UnitType.Percentage)
        panel.Height = size
        panel.CssClass = "mainPanel"
        Dim literal89 As LiteralControl = __BuildControl__control89()
        Dim parser As IParserAccessor = panel
        parser.AddParsedSubObject(literal89)
        Dim image1 As Image = __BuildControlImage1()
        parser.AddParsedSubObject(image1)
        Dim literal90 As LiteralControl = __BuildControl__control90()
        parser.AddParsedSubObject(literal90)
        Dim userAccountPolicyLabel As HtmlGenericControl = __BuildControlUserAccountPolicyLabel()
        parser.AddParsedSubObject(userAccountPolicyLabel)
        Dim literal93 As LiteralControl = __BuildControl__control93()
        parser.AddParsedSubObject(literal93)
        Dim tabStrip As Global.Telerik.Web.UI.RadTabStrip = __BuildControlRadTabStrip1()
        parser.AddParsedSubObject(tabStrip)
        Dim literal102 As LiteralControl = __BuildControl__control102()
        parser.AddParsedSubObject(literal102)
        Dim multiPage As Global.Telerik.Web.UI.RadMultiPage = __BuildControlRadMultiPage1()
        parser.AddParsedSubObject(multiPage)
        Dim literal662 As LiteralControl = __BuildControl__control662()
        parser.AddParsedSubObject(literal662)
        Dim saveButton As LinkButton = __BuildControlSaveButton()
        parser.AddParsedSubObject(saveButton)
        Dim literal664 As LiteralControl = __BuildControl__control664()
        parser.AddParsedSubObject(literal664)
        Dim saveCloseButton As LinkButton = __BuildControlSaveCloseButton()
        parser.AddParsedSubObject(saveCloseButton)
        Dim literal666 As LiteralControl = __BuildControl__control666()
        parser.AddParsedSubObject(literal666)
        Dim regexValidator1 As RegularExpressionValidator = __BuildControlRegularExpressionValidator1()
        parser.AddParsedSubObject(regexValidator1)
        Dim literal667 As LiteralControl = __BuildControl__control667()
        parser.AddParsedSubObject(literal667)
        Dim regexValidator2 As RegularExpressionValidator = __BuildControlRegularExpressionValidator2()
        parser.AddParsedSubObject(regexValidator2)
        Dim literal668 As LiteralControl = __BuildControl__control668()
        parser.AddParsedSubObject(literal668)
        Dim regexValidator3 As RegularExpressionValidator = __BuildControlRegularExpressionValidator3()
        parser.AddParsedSubObject(regexValidator3)
        Dim literal669 As LiteralControl = __BuildControl__control669()
        parser.AddParsedSubObject(literal669)
        Dim regexValidator4 As RegularExpressionValidator = __BuildControlRegularExpressionValidator4()
        parser.AddParsedSubObject(regexValidator4)
        Dim literal670 As LiteralControl = __BuildControl__control670()
        parser.AddParsedSubObject(literal670)
        Dim regexValidator5 As RegularExpressionValidator = __BuildControlRegularExpressionValidator5()
        parser.AddParsedSubObject(regexValidator5)
        Dim literal671 As LiteralControl = __BuildControl__control671()
        parser.AddParsedSubObject(literal671)
        Dim regexValidator6 As RegularExpressionValidator = __BuildControlRegularExpressionValidator6()
        parser.AddParsedSubObject(regexValidator6)
        Dim literal672 As LiteralControl = __BuildControl__control672()
        parser.AddParsedSubObject(literal672)
        Dim regexValidator7 As RegularExpressionValidator = __BuildControlRegularExpressionValidator7()
        parser.AddParsedSubObject(regexValidator7)
        Dim literal673 As LiteralControl = __BuildControl__control673()
        parser.AddParsedSubObject(literal673)
        Dim regexValidator8 As RegularExpressionValidator = __BuildControlRegularExpressionValidator8()
        parser.AddParsedSubObject(regexValidator8)
        Dim literal674 As LiteralControl = __BuildControl__control674()
        parser.AddParsedSubObject(literal674)
        Dim requiredValidator1 As RequiredFieldValidator = __BuildControlRequiredFieldValidator1()
        parser.AddParsedSubObject(requiredValidator1)
        Dim literal675 As LiteralControl = __BuildControl__control675()
        parser.AddParsedSubObject(literal675)
        Dim requiredValidator2 As RequiredFieldValidator = __BuildControlRequiredFieldValidator2()
        parser.AddParsedSubObject(requiredValidator2)
        Dim literal676 As LiteralControl = __BuildControl__control676()
        parser.AddParsedSubObject(literal676)
        Dim requiredValidator3 As RequiredFieldValidator = __BuildControlRequiredFieldValidator3()
        parser.AddParsedSubObject(requiredValidator3)
        Dim literal677 As LiteralControl = __BuildControl__control677()
        parser.AddParsedSubObject(literal677)
        Dim requiredValidator4 As RequiredFieldValidator = __BuildControlRequiredFieldValidator4()
        parser.AddParsedSubObject(requiredValidator4)
        Dim literal678 As LiteralControl = __BuildControl__control678()
        parser.AddParsedSubObject(literal678)
        Dim regexValidator9 As RegularExpressionValidator = __BuildControlRegularExpressionValidator9()
        parser.AddParsedSubObject(regexValidator9)
        Dim literal679 As LiteralControl = __BuildControl__control679()
        parser.AddParsedSubObject(literal679)
        Dim regexValidator10 As RegularExpressionValidator = __BuildControlRegularExpressionValidator10()
        parser.AddParsedSubObject(regexValidator10)
        Dim literal680 As LiteralControl = __BuildControl__control680()
        parser.AddParsedSubObject(literal680)
        Dim regexValidator11 As RegularExpressionValidator = __BuildControlRegularExpressionValidator11()
        parser.AddParsedSubObject(regexValidator11)
        Dim literal681 As LiteralControl = __BuildControl__control681()
        parser.AddParsedSubObject(literal681)
        Dim regexValidator12 As RegularExpressionValidator = __BuildControlRegularExpressionValidator12()
        parser.AddParsedSubObject(regexValidator12)
        Dim literal682 As LiteralControl = __BuildControl__control682()
        parser.AddParsedSubObject(literal682)
        Dim requiredValidator5 As RequiredFieldValidator = __BuildControlRequiredFieldValidator5()
        parser.AddParsedSubObject(requiredValidator5)
        Dim literal683 As LiteralControl = __BuildControl__control683()
        parser.AddParsedSubObject(literal683)
        Dim requiredValidator6 As RequiredFieldValidator = __BuildControlRequiredFieldValidator6()
        parser.AddParsedSubObject(requiredValidator6)
        Dim literal684 As LiteralControl = __BuildControl__control684()
        parser.AddParsedSubObject(literal684)
        Dim requiredValidator7 As RequiredFieldValidator = __BuildControlRequiredFieldValidator7()
        parser.AddParsedSubObject(requiredValidator7)
        Dim literal685 As LiteralControl = __BuildControl__control685()
        parser.AddParsedSubObject(literal685)
        Dim requiredValidator8 As RequiredFieldValidator = __BuildControlRequiredFieldValidator8()
        parser.AddParsedSubObject(requiredValidator8)
        Dim literal686 As LiteralControl = __BuildControl__control686()
        parser.AddParsedSubObject(literal686)
        Dim validationSummary As ValidationSummary = __BuildControlValidationSummary1()
        parser.AddParsedSubObject(validationSummary)
        Dim literal687 As LiteralControl = __BuildControl__control687()
        parser.AddParsedSubObject(literal687)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = panel
        traceData(1) = Nothing
        traceData(2) = 12186
        traceData(3) = 113452
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control688() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 125638
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHiddenGoogleSecretKey() As TextBox
        Dim textBox As New TextBox()
        HiddenGoogleSecretKey = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "HiddenGoogleSecretKey"
        CType(textBox, IAttributeAccessor).SetAttribute("style", "display: none;")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = textBox
        traceData(1) = Nothing
        traceData(2) = 125656
        traceData(3) = 92
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control689() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "    " & vbCrLf & "    ")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 125748
        traceData(3) = 12
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim literal8 As LiteralControl = __BuildControl__control8()
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(literal8)
        Dim scriptManager As Global.Telerik.Web.UI.RadScriptManager = __BuildControlRadScriptManager1()
        parser.AddParsedSubObject(scriptManager)
        Dim literal9 As LiteralControl = __BuildControl__control9()
        parser.AddParsedSubObject(literal9)
        Dim ajaxManager As Global.Telerik.Web.UI.RadAjaxManager = __BuildControlRadAjaxManager1()
        parser.AddParsedSubObject(ajaxManager)
        Dim literal88 As LiteralControl = __BuildControl__control88()
        parser.AddParsedSubObject(literal88)
        Dim panel As Global.Telerik.Web.UI.RadAjaxPanel = __BuildControlMainPanel()
        parser.AddParsedSubObject(panel)
        Dim literal688 As LiteralControl = __BuildControl__control688()
        parser.AddParsedSubObject(literal688)
        Dim hiddenKey As TextBox = __BuildControlHiddenGoogleSecretKey()
        parser.AddParsedSubObject(hiddenKey)
        Dim literal689 As LiteralControl = __BuildControl__control689()
        parser.AddParsedSubObject(literal689)
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = form
        traceData(1) = Nothing
        traceData(2) = 4119
        traceData(3) = 121648
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return form
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control690() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
        Dim traceData As Object() = New Object(4) {}
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 125767
        traceData(3) = 18
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ctrl As preferences_default_aspx)
        ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        InitializeCulture()
        Dim literal2 As LiteralControl = __BuildControl__control2()
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(literal2)
        Dim head As HtmlHead = __BuildControlHead1()
        parser.AddParsedSubObject(head)
        Dim literal7 As LiteralControl = __BuildControl__control7()
        parser.AddParsedSubObject(literal7)
        Dim form As HtmlForm = __BuildControlform1()
        parser.AddParsedSubObject(form)
        Dim literal690 As LiteralControl = __BuildControl__control690()
        parser.AddParsedSubObject(literal690)
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ValidateRequestMode = Global.System.Web.UI.ValidateRequestMode.Disabled
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 688733988
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
