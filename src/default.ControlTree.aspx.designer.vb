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
        panel.Width = New Unit(100.0R, UnitType.Percentage)
        panel.Height = New Unit(100.0R, UnitType.Percentage)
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

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control88() As LiteralControl
        Return New LiteralControl(vbCrLf & "    <div class=""page"">" & vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As LiteralControl
        Return New LiteralControl(vbCrLf & "            <div class=""pageContent"">" & vbCrLf & "                <h1 class=""pageTitle"">")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlImage1() As Image
        Dim image As New Image()
        Image1 = image
        image.ID = "Image1"
        image.ImageUrl = "~/images/preferences-32.png"
        image.ImageAlign = ImageAlign.AbsMiddle
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control90() As LiteralControl
        Return New LiteralControl("&nbsp;Preferences</h1>" & vbCrLf & "                ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlUserAccountPolicyLabel() As HtmlGenericControl
        Dim span As New HtmlGenericControl("span")
        UserAccountPolicyLabel = span
        span.ID = "UserAccountPolicyLabel"
        span.Visible = False
        Return span
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As LiteralControl
        Return New LiteralControl(vbCrLf & "                ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRadTabStrip1() As Global.Telerik.Web.UI.RadTabStrip
        Dim tabStrip As New Global.Telerik.Web.UI.RadTabStrip()
        RadTabStrip1 = tabStrip
        tabStrip.ID = "RadTabStrip1"
        tabStrip.Skin = "Metro"
        tabStrip.MultiPageID = "RadMultiPage1"
        tabStrip.SelectedIndex = 0
        For Each text As String In New String() {"Home", "Remote Session Launcher", "Miscellaneous", "Color Theme", "Authentication Options", "Mobile Access", "Browser Extension"}
            tabStrip.Tabs.Add(New Global.Telerik.Web.UI.RadTab() With {.Text = text})
        Next
        Return tabStrip
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As LiteralControl
        Return New LiteralControl(vbCrLf & "                ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator5() As RegularExpressionValidator
        Dim validator As New RegularExpressionValidator()
        RegularExpressionValidator5 = validator
        validator.ID = "RegularExpressionValidator5"
        validator.ControlToValidate = "BEAutoLogoutIdle"
        validator.Display = ValidatorDisplay.None
        validator.ValidationExpression = "^\d+$"
        validator.ErrorMessage = "Please enter a whole number of minutes for the browser extension's idle logout"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDisabledRegularExpressionValidator(id As String) As RegularExpressionValidator
        Return New RegularExpressionValidator() With {.ID = id, .Enabled = False, .Visible = False}
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator6() As RegularExpressionValidator
        RegularExpressionValidator6 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator6")
        Return RegularExpressionValidator6
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator7() As RegularExpressionValidator
        RegularExpressionValidator7 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator7")
        Return RegularExpressionValidator7
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator8() As RegularExpressionValidator
        RegularExpressionValidator8 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator8")
        Return RegularExpressionValidator8
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator9() As RegularExpressionValidator
        RegularExpressionValidator9 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator9")
        Return RegularExpressionValidator9
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator10() As RegularExpressionValidator
        RegularExpressionValidator10 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator10")
        Return RegularExpressionValidator10
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator11() As RegularExpressionValidator
        RegularExpressionValidator11 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator11")
        Return RegularExpressionValidator11
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator12() As RegularExpressionValidator
        RegularExpressionValidator12 = __BuildControlDisabledRegularExpressionValidator("RegularExpressionValidator12")
        Return RegularExpressionValidator12
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator1() As RequiredFieldValidator
        Dim validator As New RequiredFieldValidator()
        RequiredFieldValidator1 = validator
        validator.ID = "RequiredFieldValidator1"
        validator.ControlToValidate = "URL"
        validator.ValidationGroup = "URL"
        validator.Display = ValidatorDisplay.Dynamic
        validator.ErrorMessage = "Please enter a URL to add"
        Return validator
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDisabledRequiredFieldValidator(id As String) As RequiredFieldValidator
        Return New RequiredFieldValidator() With {.ID = id, .Enabled = False, .Visible = False}
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator2() As RequiredFieldValidator
        RequiredFieldValidator2 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator2")
        Return RequiredFieldValidator2
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator3() As RequiredFieldValidator
        RequiredFieldValidator3 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator3")
        Return RequiredFieldValidator3
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator4() As RequiredFieldValidator
        RequiredFieldValidator4 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator4")
        Return RequiredFieldValidator4
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator5() As RequiredFieldValidator
        RequiredFieldValidator5 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator5")
        Return RequiredFieldValidator5
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator6() As RequiredFieldValidator
        RequiredFieldValidator6 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator6")
        Return RequiredFieldValidator6
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator7() As RequiredFieldValidator
        RequiredFieldValidator7 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator7")
        Return RequiredFieldValidator7
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRequiredFieldValidator8() As RequiredFieldValidator
        RequiredFieldValidator8 = __BuildControlDisabledRequiredFieldValidator("RequiredFieldValidator8")
        Return RequiredFieldValidator8
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlValidationSummary1() As ValidationSummary
        Dim summary As New ValidationSummary()
        ValidationSummary1 = summary
        summary.ID = "ValidationSummary1"
        summary.HeaderText = "Please correct the following:"
        Return summary
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control671() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control672() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control673() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control674() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control675() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control676() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control677() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control678() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control679() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control680() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control681() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control682() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control683() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control684() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control685() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control686() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control687() As LiteralControl
        Return New LiteralControl(vbCrLf & "        ")
    End Function

End Class
End Namespace
