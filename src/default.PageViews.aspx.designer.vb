Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control645() As Telerik.Web.UI.RadMenu
        Dim menu As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        CType(menu, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        menu.OnClientItemClicking = "onGridMenuClicked1"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        CType(menu, System.Web.UI.IAttributeAccessor).SetAttribute("Value", "RootMenu")
        __BuildControl__control646(menu.Items)
        AddHandler menu.ItemClick, AddressOf Me.RadMenu1_ItemClick
        Dim traceData(4) As Object
        traceData(0) = menu
        traceData(1) = Nothing
        traceData(2) = 116071
        traceData(3) = 1313
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return menu
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control650() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 117384
        traceData(3) = 62
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control643(ByVal container As System.Web.UI.Control)
        Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control644()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(leadingLiteral)
        menu = __BuildControl__control645()
        parser.AddParsedSubObject(menu)
        trailingLiteral = __BuildControl__control650()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control642() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control643), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(60R, System.Web.UI.WebControls.UnitType.Pixel)
        column.ItemStyle.Width = New System.Web.UI.WebControls.Unit(60R, System.Web.UI.WebControls.UnitType.Pixel)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control653() As System.Web.UI.DataBoundLiteralControl
        Dim literal As System.Web.UI.DataBoundLiteralControl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf Me.__DataBind__control653
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 117864
        traceData(3) = 207
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    Public Sub __DataBind__control653(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim container As Telerik.Web.UI.GridItem
        Dim literal As System.Web.UI.DataBoundLiteralControl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        container = CType(literal.BindingContainer, Telerik.Web.UI.GridItem)
        literal.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Me.Eval("URL").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control652(ByVal container As System.Web.UI.Control)
        Dim literal As System.Web.UI.DataBoundLiteralControl = __BuildControl__control653()
        Dim parser As System.Web.UI.IParserAccessor = container
        parser.AddParsedSubObject(literal)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control651() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        column.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control652), Nothing)
        column.UniqueName = "URL"
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Left
        column.FilterControlWidth = New System.Web.UI.WebControls.Unit(565R, System.Web.UI.WebControls.UnitType.Pixel)
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control637(ByVal columns As Telerik.Web.UI.GridColumnCollection)
        Dim firstColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control638()
        columns.Add(firstColumn)
        Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control642()
        columns.Add(actionsColumn)
        Dim urlColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control651()
        columns.Add(urlColumn)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control636(ByVal tableView As Telerik.Web.UI.GridTableView)
        Dim keyNames(1) As String
        keyNames(0) = "SettingID"
        keyNames(1) = "URL"
        tableView.DataKeyNames = keyNames
        keyNames = New String(1) {}
        keyNames(0) = "SettingID"
        keyNames(1) = "URL"
        tableView.ClientDataKeyNames = keyNames
        tableView.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
        __BuildControl__control637(tableView.Columns)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control654(ByVal groupingSettings As Telerik.Web.UI.GridGroupingSettings)
        groupingSettings.CaseSensitive = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control656(ByVal selecting As Telerik.Web.UI.GridSelecting)
        selecting.AllowRowSelect = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control657(ByVal resizing As Telerik.Web.UI.GridResizing)
        resizing.AllowResizeToFit = True
        resizing.AllowColumnResize = True
        resizing.AllowRowResize = False
        resizing.ResizeGridOnColumnResize = False
        resizing.ClipCellContentOnResize = False
        resizing.EnableRealTimeResize = False
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control655(ByVal clientSettings As Telerik.Web.UI.GridClientSettings)
        clientSettings.AllowColumnsReorder = True
        clientSettings.ReorderColumnsOnClient = False
        clientSettings.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        clientSettings.EnableRowHoverStyle = True
        __BuildControl__control656(clientSettings.Selecting)
        __BuildControl__control657(clientSettings.Resizing)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control659(ByVal animation As Telerik.Web.UI.AnimationSettings)
        animation.Type = Telerik.Web.UI.AnimationType.OutQuint
        animation.Duration = 200
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control658(ByVal filterMenu As Telerik.Web.UI.GridFilterMenu)
        filterMenu.Skin = "Metro"
        filterMenu.EnableTheming = True
        __BuildControl__control659(filterMenu.CollapseAnimation)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim grid As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
        RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        CType(grid, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.ShowHeader = True
        grid.AllowFilteringByColumn = True
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        __BuildControl__control636(grid.MasterTableView)
        __BuildControl__control654(grid.GroupingSettings)
        __BuildControl__control655(grid.ClientSettings)
        __BuildControl__control658(grid.FilterMenu)
        Dim traceData(4) As Object
        traceData(0) = grid
        traceData(1) = Nothing
        traceData(2) = 114749
        traceData(3) = 4584
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return grid
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control660() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                </fieldset>" & vbCrLf & "                                <br /><br />" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 119333
        traceData(3) = 153
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBrowserExtensionPage() As Telerik.Web.UI.RadPageView
        Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        BrowserExtensionPage = pageView
        pageView.ApplyStyleSheetSkin(Me)
        pageView.ID = "BrowserExtensionPage"
        Dim leadingLiteral As System.Web.UI.LiteralControl = __BuildControl__control622()
        Dim urlTextBox As System.Web.UI.WebControls.TextBox
        Dim afterUrlLiteral As System.Web.UI.LiteralControl
        Dim addButton As System.Web.UI.WebControls.LinkButton
        Dim afterAddLiteral As System.Web.UI.LiteralControl
        Dim grid As Telerik.Web.UI.RadGrid
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim div1Control As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim afterDivLiteral As System.Web.UI.LiteralControl
        Dim logoutAfterCloseList As System.Web.UI.WebControls.RadioButtonList
        Dim afterLogoutCloseLiteral As System.Web.UI.LiteralControl
        Dim logoutIdleTextBox As System.Web.UI.WebControls.TextBox
        Dim afterLogoutIdleLiteral As System.Web.UI.LiteralControl
        Dim settingsAppliedControl As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim afterSettingsLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor = pageView
        parser.AddParsedSubObject(leadingLiteral)
        div1Control = __BuildControlDiv1()
        parser.AddParsedSubObject(div1Control)
        afterDivLiteral = __BuildControl__control624()
        parser.AddParsedSubObject(afterDivLiteral)
        logoutAfterCloseList = __BuildControlBEAutoLogoutAfterClose()
        parser.AddParsedSubObject(logoutAfterCloseList)
        afterLogoutCloseLiteral = __BuildControl__control628()
        parser.AddParsedSubObject(afterLogoutCloseLiteral)
        logoutIdleTextBox = __BuildControlBEAutoLogoutIdle()
        parser.AddParsedSubObject(logoutIdleTextBox)
        afterLogoutIdleLiteral = __BuildControl__control629()
        parser.AddParsedSubObject(afterLogoutIdleLiteral)
        settingsAppliedControl = __BuildControlBrowserSystemSettingsApplied()
        parser.AddParsedSubObject(settingsAppliedControl)
        afterSettingsLiteral = __BuildControl__control632()
        parser.AddParsedSubObject(afterSettingsLiteral)
        urlTextBox = __BuildControlURL()
        parser.AddParsedSubObject(urlTextBox)
        afterUrlLiteral = __BuildControl__control633()
        parser.AddParsedSubObject(afterUrlLiteral)
        addButton = __BuildControlAddButton()
        parser.AddParsedSubObject(addButton)
        afterAddLiteral = __BuildControl__control635()
        parser.AddParsedSubObject(afterAddLiteral)
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        trailingLiteral = __BuildControl__control660()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = pageView
        traceData(1) = Nothing
        traceData(2) = 111335
        traceData(3) = 8173
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control661() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Browser Extension Tab -->                                              " & vbCrLf & vbCrLf & "                        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 119508
        traceData(3) = 135
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        multiPage.SelectedIndex = 0
        Dim leadingLiteral As System.Web.UI.LiteralControl
        Dim authenticationPageView As Telerik.Web.UI.RadPageView
        Dim afterAuthenticationLiteral As System.Web.UI.LiteralControl
        Dim mobilePageView As Telerik.Web.UI.RadPageView
        Dim afterMobileLiteral As System.Web.UI.LiteralControl
        Dim browserExtensionPageView As Telerik.Web.UI.RadPageView
        Dim trailingLiteral As System.Web.UI.LiteralControl
        Dim homePageView As Telerik.Web.UI.RadPageView
        Dim afterHomeLiteral As System.Web.UI.LiteralControl
        Dim remoteSessionPageView As Telerik.Web.UI.RadPageView
        Dim afterRemoteSessionLiteral As System.Web.UI.LiteralControl
        Dim miscellaneousPageView As Telerik.Web.UI.RadPageView
        Dim afterMiscellaneousLiteral As System.Web.UI.LiteralControl
        Dim colorThemePageView As Telerik.Web.UI.RadPageView
        Dim afterColorThemeLiteral As System.Web.UI.LiteralControl
        Dim parser As System.Web.UI.IParserAccessor
        multiPage.Width = New System.Web.UI.WebControls.Unit(1095R, System.Web.UI.WebControls.UnitType.Pixel)
        multiPage.Height = New System.Web.UI.WebControls.Unit(100R, System.Web.UI.WebControls.UnitType.Percentage)
        multiPage.CssClass = "multiPage"
        leadingLiteral = __BuildControl__control103()
        parser = multiPage
        parser.AddParsedSubObject(leadingLiteral)
        homePageView = __BuildControlHomePage()
        parser.AddParsedSubObject(homePageView)
        afterHomeLiteral = __BuildControl__control128()
        parser.AddParsedSubObject(afterHomeLiteral)
        remoteSessionPageView = __BuildControlRemoteSessionLauncherPage()
        parser.AddParsedSubObject(remoteSessionPageView)
        afterRemoteSessionLiteral = __BuildControl__control141()
        parser.AddParsedSubObject(afterRemoteSessionLiteral)
        miscellaneousPageView = __BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(miscellaneousPageView)
        afterMiscellaneousLiteral = __BuildControl__control416()
        parser.AddParsedSubObject(afterMiscellaneousLiteral)
        colorThemePageView = __BuildControlColorThemePage()
        parser.AddParsedSubObject(colorThemePageView)
        afterColorThemeLiteral = __BuildControl__control474()
        parser.AddParsedSubObject(afterColorThemeLiteral)
        authenticationPageView = __BuildControlAuthenticationOptionsPage()
        parser.AddParsedSubObject(authenticationPageView)
        afterAuthenticationLiteral = __BuildControl__control604()
        parser.AddParsedSubObject(afterAuthenticationLiteral)
        mobilePageView = __BuildControlMobileAccessPage()
        parser.AddParsedSubObject(mobilePageView)
        afterMobileLiteral = __BuildControl__control621()
        parser.AddParsedSubObject(afterMobileLiteral)
        browserExtensionPageView = __BuildControlBrowserExtensionPage()
        parser.AddParsedSubObject(browserExtensionPageView)
        trailingLiteral = __BuildControl__control661()
        parser.AddParsedSubObject(trailingLiteral)
        Dim traceData(4) As Object
        traceData(0) = multiPage
        traceData(1) = Nothing
        traceData(2) = 14565
        traceData(3) = 105101
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return multiPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control662() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "     " & vbCrLf & "                <div style=""padding-top:10px; padding-left: 945px; white-space: nowrap !important;"">" & vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 119666
        traceData(3) = 131
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control663() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Save")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 119903
        traceData(3) = 4
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveButton() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        button.OnClientClick = "return checkPageValid()"
        Dim captionLiteral As System.Web.UI.LiteralControl = __BuildControl__control663()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(captionLiteral)
        Dim traceData(4) As Object
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 119797
        traceData(3) = 127
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control664() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                    ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 119924
        traceData(3) = 22
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control665() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("Save & Close")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 120057
        traceData(3) = 12
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSaveCloseButton() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        SaveCloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveCloseButton"
        button.CssClass = "stLink2"
        button.OnClientClick = "return checkPageValid()"
        Dim captionLiteral As System.Web.UI.LiteralControl = __BuildControl__control665()
        Dim parser As System.Web.UI.IParserAccessor = button
        parser.AddParsedSubObject(captionLiteral)
        Dim traceData(4) As Object
        traceData(0) = button
        traceData(1) = Nothing
        traceData(2) = 119946
        traceData(3) = 140
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control666() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 120086
        traceData(3) = 56
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator1() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim validator As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator1"
        validator.ControlToValidate = "MobileMaxRecords"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the number of search records to return"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 120142
        traceData(3) = 306
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control667() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 120448
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator2() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim validator As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator2"
        validator.ControlToValidate = "MobileAccessPin"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Mobile Pin Number"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 120458
        traceData(3) = 288
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control668() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 120746
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator3() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim validator As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator3 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator3"
        validator.ControlToValidate = "TOTPClockDrift"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 120756
        traceData(3) = 280
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control669() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 121036
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRegularExpressionValidator4() As System.Web.UI.WebControls.RegularExpressionValidator
        Dim validator As System.Web.UI.WebControls.RegularExpressionValidator = New System.Web.UI.WebControls.RegularExpressionValidator()
        RegularExpressionValidator4 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator4"
        validator.ControlToValidate = "TOTPTimeStep"
        validator.Display = System.Web.UI.WebControls.ValidatorDisplay.None
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Dim traceData(4) As Object
        traceData(0) = validator
        traceData(1) = Nothing
        traceData(2) = 121046
        traceData(3) = 276
        traceData(4) = False
        Me.__PageInspector_SetTraceData(traceData)
        Return validator
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control670() As System.Web.UI.LiteralControl
        Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "        ")
        Dim traceData(4) As Object
        traceData(0) = literal
        traceData(1) = Nothing
        traceData(2) = 121322
        traceData(3) = 10
        traceData(4) = True
        Me.__PageInspector_SetTraceData(traceData)
        Return literal
    End Function
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                        ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmptyPageView(ByVal id As String) As Telerik.Web.UI.RadPageView
        Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        pageView.ID = id
        Return pageView
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHomePage() As Telerik.Web.UI.RadPageView
        HomePage = __BuildControlEmptyPageView("HomePage")
        Return HomePage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                        ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoteSessionLauncherPage() As Telerik.Web.UI.RadPageView
        RemoteSessionLauncherPage = __BuildControlEmptyPageView("RemoteSessionLauncherPage")
        Return RemoteSessionLauncherPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                        ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMiscellaneousPage() As Telerik.Web.UI.RadPageView
        MiscellaneousPage = __BuildControlEmptyPageView("MiscellaneousPage")
        Return MiscellaneousPage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control416() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                        ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlColorThemePage() As Telerik.Web.UI.RadPageView
        ColorThemePage = __BuildControlEmptyPageView("ColorThemePage")
        Return ColorThemePage
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                        ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control621() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                        ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control622() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDiv1() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Div1 = div
        div.ID = "Div1"
        div.InnerText = "Please select the options below for the browser extension."
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control624() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                                <br />" & vbCrLf & "                                <fieldset style=""width: 900px;"">" & vbCrLf & "                                <legend>Auto Logout</legend>" & vbCrLf & "                                    <strong>Log out of the browser extension when the browser closes:</strong>")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBEAutoLogoutAfterClose() As System.Web.UI.WebControls.RadioButtonList
        Dim radioList As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
        BEAutoLogoutAfterClose = radioList
        radioList.ID = "BEAutoLogoutAfterClose"
        radioList.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        radioList.Items.Add(New System.Web.UI.WebControls.ListItem("Yes", "True"))
        radioList.Items.Add(New System.Web.UI.WebControls.ListItem("No", "False"))
        radioList.SelectedIndex = 1
        Return radioList
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control628() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                                    <strong>Log out of the browser extension after being idle for (minutes):</strong>&nbsp;")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBEAutoLogoutIdle() As System.Web.UI.WebControls.TextBox
        Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        BEAutoLogoutIdle = textBox
        textBox.ID = "BEAutoLogoutIdle"
        textBox.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control629() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                                    ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlBrowserSystemSettingsApplied() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        BrowserSystemSettingsApplied = div
        div.ID = "BrowserSystemSettingsApplied"
        div.Visible = False
        Return div
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control632() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                                </fieldset>" & vbCrLf & "                                <br />" & vbCrLf & "                                <fieldset style=""width: 900px;"">" & vbCrLf & "                                <legend>URLs</legend>" & vbCrLf & "                                    <strong>URL:</strong>&nbsp;")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlURL() As System.Web.UI.WebControls.TextBox
        Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        URL = textBox
        textBox.ID = "URL"
        textBox.Width = New System.Web.UI.WebControls.Unit(565.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Return textBox
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control633() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl("&nbsp;")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As System.Web.UI.WebControls.LinkButton
        Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
        AddButton = button
        button.ID = "AddButton"
        button.CssClass = "stLink2"
        button.Text = "Add"
        button.ValidationGroup = "URL"
        Return button
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control635() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                    ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control638() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        column.UniqueName = "SettingID"
        column.DataField = "SettingID"
        column.HeaderText = "SettingID"
        column.Visible = False
        Return column
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control644() As System.Web.UI.LiteralControl
        Return New System.Web.UI.LiteralControl(vbCrLf & "                                                            ")
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control646(ByVal items As Telerik.Web.UI.RadMenuItemCollection)
        Dim deleteItem As Telerik.Web.UI.RadMenuItem = New Telerik.Web.UI.RadMenuItem()
        deleteItem.Text = "Delete"
        deleteItem.Value = "Delete"
        items.Add(deleteItem)
    End Sub

End Class
End Namespace
