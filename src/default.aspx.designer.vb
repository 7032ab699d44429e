Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

    Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

    Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/preferences/Default.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/preferences/Default.aspx"
            dependencies(1) = "~/preferences/default.aspx.vb"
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

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 325, 68, True})
        Return __ctrl
    End Function

    Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
        Dim helperType As System.Type = System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
        If helperType IsNot Nothing Then
            Return helperType.GetMethod(helperName)
        Else
            Return Nothing
        End If
    End Function

    Private Sub __PageInspector_SetTraceData(ByVal parameters As Object())
        If __PageInspector_SetTraceDataMethod IsNot Nothing Then
            __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
        If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
            __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
        If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
            __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlLink
        Dim __ctrl As HtmlLink = New HtmlLink()
        __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 427, 81, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim __ctrl As HtmlLink = New HtmlLink()
        __ctrl.Href = "~/App_Themes/Menu.Metro.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 510, 76, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf & "<script type=""text/javascript"" src=""/App_JScript/cs_library-8680.min.js""></script>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 586, 172, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlTitle
        Dim __ctrl As HtmlTitle = New HtmlTitle()
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 758, 15, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
        Dim __ctrl As System.Web.UI.WebControls.Literal = New System.Web.UI.WebControls.Literal()
        Me.litHead = __ctrl
        __ctrl.ID = "litHead"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 775, 43, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadCodeBlock1() As RadCodeBlock
        Dim __ctrl As RadCodeBlock = New RadCodeBlock()
        Me.RadCodeBlock1 = __ctrl
        __ctrl.ID = "RadCodeBlock1"
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__RenderRadCodeBlock1))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 820, 3276, False})
        Return __ctrl
    End Function

    Private Sub __RenderRadCodeBlock1(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 876, 1470, True})
        Me.WriteUTF8ResourceString(__w, 0, 1471, False)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 2346, 34, False})
        __w.Write(Me.AuthenticationOption.ClientID)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 2380, 749, True})
        Me.WriteUTF8ResourceString(__w, 1471, 749, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 3129, 41, False})
        __w.Write(Me.Session("MobileAccessPinCodeLength"))
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
        Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 3170, 903, True})
        Me.WriteUTF8ResourceString(__w, 2220, 903, True)
        Me.__PageInspector_EndRenderTracing(New Object() {__w})
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHead1() As HtmlHead
        Dim __ctrl As HtmlHead = New HtmlHead("head")
        Me.Head1 = __ctrl
        __ctrl.ID = "Head1"
        Dim __ctrl1 As HtmlLink = Me.__BuildControl__control3()
        Dim __ctrl2 As HtmlLink
        Dim __ctrl3 As LiteralControl
        Dim __ctrl4 As HtmlTitle
        Dim __ctrl5 As System.Web.UI.WebControls.Literal
        Dim __ctrl6 As RadCodeBlock
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControllitHead()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlRadCodeBlock1()
        __parser.AddParsedSubObject(__ctrl6)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 393, 3712, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control7() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4105, 14, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control8() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4151, 11, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadScriptManager1() As RadScriptManager
        Dim __ctrl As RadScriptManager = New RadScriptManager()
        Me.RadScriptManager1 = __ctrl
        __ctrl.ID = "RadScriptManager1"
        __ctrl.AsyncPostBackTimeout = 3600
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4162, 119, False})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control9() As LiteralControl
        Dim __ctrl As LiteralControl = New LiteralControl(vbCrLf & "         ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4281, 11, True})
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control13() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "RadTreeView1"
        __ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control12(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control13()
        __ctrl.Add(updatedControl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control11() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "RadTreeView1"
        Me.__BuildControl__control12(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control16() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "SaveButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control15(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control16()
        __ctrl.Add(updatedControl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control14() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "SaveButton"
        Me.__BuildControl__control15(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control19() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "SaveCloseButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control18(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control19()
        __ctrl.Add(updatedControl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control17() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "SaveCloseButton"
        Me.__BuildControl__control18(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control22() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "GeneratePinButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control23() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "ScramblePadPin"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control21(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control22()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = Me.__BuildControl__control23()
        __ctrl.Add(updatedControl2)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control20() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "GeneratePinButton"
        Me.__BuildControl__control21(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control26() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control27() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control28() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "ClearButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control29() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control30() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "AuthenticationOption"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control25(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control26()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = Me.__BuildControl__control27()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As AjaxUpdatedControl = Me.__BuildControl__control28()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As AjaxUpdatedControl = Me.__BuildControl__control29()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As AjaxUpdatedControl = Me.__BuildControl__control30()
        __ctrl.Add(updatedControl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control24() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "GenerateButton"
        Me.__BuildControl__control25(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control35() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "ClearButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control36() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "ShowButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "AuthenticationOption"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control32(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control33()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = Me.__BuildControl__control34()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As AjaxUpdatedControl = Me.__BuildControl__control35()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As AjaxUpdatedControl = Me.__BuildControl__control36()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As AjaxUpdatedControl = Me.__BuildControl__control37()
        __ctrl.Add(updatedControl5)
        Dim updatedControl6 As AjaxUpdatedControl = Me.__BuildControl__control38()
        __ctrl.Add(updatedControl6)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "ClearButton"
        Me.__BuildControl__control32(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "SecretKey"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "EmailGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "GenerateGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "ClearGoogleKeyButton"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As AjaxUpdatedControl
        Dim __ctrl As AjaxUpdatedControl = New AjaxUpdatedControl()
        __ctrl.ControlID = "RadBarcode1"
        __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control40(ByVal __ctrl As AjaxUpdatedControlsCollection)
        Dim updatedControl1 As AjaxUpdatedControl = Me.__BuildControl__control41()
        __ctrl.Add(updatedControl1)
        Dim updatedControl2 As AjaxUpdatedControl = Me.__BuildControl__control42()
        __ctrl.Add(updatedControl2)
        Dim updatedControl3 As AjaxUpdatedControl = Me.__BuildControl__control43()
        __ctrl.Add(updatedControl3)
        Dim updatedControl4 As AjaxUpdatedControl = Me.__BuildControl__control44()
        __ctrl.Add(updatedControl4)
        Dim updatedControl5 As AjaxUpdatedControl = Me.__BuildControl__control45()
        __ctrl.Add(updatedControl5)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As AjaxSetting
        Dim __ctrl As AjaxSetting = New AjaxSetting()
        __ctrl.AjaxControlID = "GenerateGoogleKeyButton"
        Me.__BuildControl__control40(__ctrl.UpdatedControls)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadAjaxManager1() As RadAjaxManager
        Dim __ctrl As RadAjaxManager = New RadAjaxManager()
        Me.RadAjaxManager1 = __ctrl
        __ctrl.ID = "RadAjaxManager1"
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control11())
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control14())
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control17())
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control20())
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control24())
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control31())
        __ctrl.AjaxSettings.Add(Me.__BuildControl__control39())
        Return __ctrl
    End Function
End Class
End Namespace
