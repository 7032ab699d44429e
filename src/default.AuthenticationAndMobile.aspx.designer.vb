Namespace ASP
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRadBarcode1() As Telerik.Web.UI.RadBarcode
            Dim barcode As Telerik.Web.UI.RadBarcode = New Telerik.Web.UI.RadBarcode()
            RadBarcode1 = barcode
            barcode.ApplyStyleSheetSkin(Me)
            barcode.ID = "RadBarcode1"
            barcode.Type = Telerik.Web.UI.BarcodeType.QRCode
            barcode.Width = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            barcode.Height = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
            CType(barcode, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
            __BuildControl__control595(barcode.QRCodeSettings)
            Dim traceData(4) As Object
            traceData(0) = barcode
            traceData(1) = Nothing
            traceData(2) = 106095
            traceData(3) = 160
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return barcode
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control596() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>                                        " & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                            ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 106255
            traceData(3) = 254
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlGoogleOTPVisible() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GoogleOTPVisible = div
            div.ID = "GoogleOTPVisible"
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control590())
            parser.AddParsedSubObject(__BuildControlSecretKeyLabel())
            parser.AddParsedSubObject(__BuildControlSecretKey())
            parser.AddParsedSubObject(__BuildControl__control591())
            parser.AddParsedSubObject(__BuildControlShowButton())
            parser.AddParsedSubObject(__BuildControl__control592())
            parser.AddParsedSubObject(__BuildControlGenerateButton())
            parser.AddParsedSubObject(__BuildControl__control593())
            parser.AddParsedSubObject(__BuildControlClearButton())
            parser.AddParsedSubObject(__BuildControl__control594())
            parser.AddParsedSubObject(__BuildControlRadBarcode1())
            parser.AddParsedSubObject(__BuildControl__control596())
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 104537
            traceData(3) = 1978
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control597() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                     <br />" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 106515
            traceData(3) = 176
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlGoogleAuthenticatorSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GoogleAuthenticatorSettings = div
            div.ID = "GoogleAuthenticatorSettings"
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control584())
            parser.AddParsedSubObject(__BuildControlGoogleOTPHidden())
            parser.AddParsedSubObject(__BuildControl__control589())
            parser.AddParsedSubObject(__BuildControlGoogleOTPVisible())
            parser.AddParsedSubObject(__BuildControl__control597())
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 102280
            traceData(3) = 4417
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control598() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 106697
            traceData(3) = 36
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control599() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                                    <legend>Separate Password</legend>" & vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            Please specify a password to use if you have selected the 'Separate Password' authentication option." & vbCrLf & "                                            <br /><br />" & vbCrLf & "                                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 106807
            traceData(3) = 480
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control600() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    <strong>Password:</strong> ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 107350
            traceData(3) = 81
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSeparatePassword() As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            SeparatePassword = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "SeparatePassword"
            textBox.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
            textBox.MaxLength = 100
            textBox.TextMode = System.Web.UI.WebControls.TextBoxMode.Password
            textBox.AutoCompleteType = System.Web.UI.WebControls.AutoCompleteType.Disabled
            CType(textBox, System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
            Dim traceData(4) As Object
            traceData(0) = textBox
            traceData(1) = Nothing
            traceData(2) = 107431
            traceData(3) = 161
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control601() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 107592
            traceData(3) = 50
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthPassword2() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            AuthPassword2 = div
            div.ID = "AuthPassword2"
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control600())
            parser.AddParsedSubObject(__BuildControlSeparatePassword())
            parser.AddParsedSubObject(__BuildControl__control601())
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 107287
            traceData(3) = 361
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control602() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                     </fieldset>" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 107648
            traceData(3) = 132
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSeparatePasswordSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            SeparatePasswordSettings = div
            div.ID = "SeparatePasswordSettings"
            CType(div, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control599())
            parser.AddParsedSubObject(__BuildControlAuthPassword2())
            parser.AddParsedSubObject(__BuildControl__control602())
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 106733
            traceData(3) = 1053
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control603() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 107786
            traceData(3) = 62
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthenticationOptionsPage() As Telerik.Web.UI.RadPageView
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            AuthenticationOptionsPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "AuthenticationOptionsPage"
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(__BuildControl__control475())
            parser.AddParsedSubObject(__BuildControlAuthenticationOptionAlert())
            parser.AddParsedSubObject(__BuildControl__control476())
            parser.AddParsedSubObject(__BuildControlAuthenticationOption())
            parser.AddParsedSubObject(__BuildControl__control504())
            parser.AddParsedSubObject(__BuildControlFormsPasswordReset())
            parser.AddParsedSubObject(__BuildControl__control512())
            parser.AddParsedSubObject(__BuildControlScramblePadSettings())
            parser.AddParsedSubObject(__BuildControl__control517())
            parser.AddParsedSubObject(__BuildControlOneTimePasswordSettings())
            parser.AddParsedSubObject(__BuildControl__control541())
            parser.AddParsedSubObject(__BuildControlYubiKeySettings())
            parser.AddParsedSubObject(__BuildControl__control565())
            parser.AddParsedSubObject(__BuildControlRADIUSSettings())
            parser.AddParsedSubObject(__BuildControl__control568())
            parser.AddParsedSubObject(__BuildControlSecurIDSettings())
            parser.AddParsedSubObject(__BuildControl__control571())
            parser.AddParsedSubObject(__BuildControlAuthAnvilSettings())
            parser.AddParsedSubObject(__BuildControl__control574())
            parser.AddParsedSubObject(__BuildControlDuoSecuritySettings())
            parser.AddParsedSubObject(__BuildControl__control577())
            parser.AddParsedSubObject(__BuildControlSafeNetSettings())
            parser.AddParsedSubObject(__BuildControl__control580())
            parser.AddParsedSubObject(__BuildControlEmailTempPinCodeSettings())
            parser.AddParsedSubObject(__BuildControl__control583())
            parser.AddParsedSubObject(__BuildControlGoogleAuthenticatorSettings())
            parser.AddParsedSubObject(__BuildControl__control598())
            parser.AddParsedSubObject(__BuildControlSeparatePasswordSettings())
            parser.AddParsedSubObject(__BuildControl__control603())
            Dim traceData(4) As Object
            traceData(0) = pageView
            traceData(1) = Nothing
            traceData(2) = 68503
            traceData(3) = 39367
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return pageView
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control604() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                       <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                        ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 107870
            traceData(3) = 170
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control605() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 108098
            traceData(3) = 92
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control606() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                Please select select appropriate options below for accessing Passwordstate via a mobile device.<br /><br />" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 108253
            traceData(3) = 175
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileAccessEnabledDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            MobileAccessEnabledDIV = div
            div.ID = "MobileAccessEnabledDIV"
            div.Visible = True
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control606())
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 108190
            traceData(3) = 244
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control607() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 108434
            traceData(3) = 68
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control608() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 108567
            traceData(3) = 38
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlImage3() As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            Image3 = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "Image3"
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            Dim traceData(4) As Object
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 108605
            traceData(3) = 99
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control609() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;Please note your Passwordstate Security Administrator(s) have disabled mobile access for all users.<br /><br /><br />" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 108704
            traceData(3) = 157
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileAccessDisabledDIV() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            MobileAccessDisabledDIV = div
            div.ID = "MobileAccessDisabledDIV"
            div.Visible = False
            Dim parser As System.Web.UI.IParserAccessor = div
            parser.AddParsedSubObject(__BuildControl__control608())
            parser.AddParsedSubObject(__BuildControlImage3())
            parser.AddParsedSubObject(__BuildControl__control609())
            Dim traceData(4) As Object
            traceData(0) = div
            traceData(1) = Nothing
            traceData(2) = 108502
            traceData(3) = 365
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control610() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <strong>Set the Mobile default home page to:</strong>&nbsp;")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 108867
            traceData(3) = 95
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileHomePageAlert() As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            MobileHomePageAlert = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "MobileHomePageAlert"
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            image.Visible = False
            image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Dim traceData(4) As Object
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 108962
            traceData(3) = 204
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control611() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 109166
            traceData(3) = 40
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control613() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "L"
            item.Selected = True
            item.Text = "Password List Search"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control614() As System.Web.UI.WebControls.ListItem
            Dim item As System.Web.UI.WebControls.ListItem = New System.Web.UI.WebControls.ListItem()
            item.Value = "P"
            item.Text = "Password Search"
            Return item
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control612(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
            Dim listSearchItem As System.Web.UI.WebControls.ListItem = __BuildControl__control613()
            __ctrl.Add(listSearchItem)
            Dim passwordSearchItem As System.Web.UI.WebControls.ListItem = __BuildControl__control614()
            __ctrl.Add(passwordSearchItem)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileHomePage() As System.Web.UI.WebControls.RadioButtonList
            Dim radioList As System.Web.UI.WebControls.RadioButtonList = New System.Web.UI.WebControls.RadioButtonList()
            MobileHomePage = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "MobileHomePage"
            radioList.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
            __BuildControl__control612(radioList.Items)
            Dim traceData(4) As Object
            traceData(0) = radioList
            traceData(1) = Nothing
            traceData(2) = 109206
            traceData(3) = 346
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return radioList
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control615() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>When searching for Password Lists or Passwords, limit the number of records displayed to:</strong>&nbsp;")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 109552
            traceData(3) = 194
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileMaxRecordsAlert() As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            MobileMaxRecordsAlert = image
            image.ApplyStyleSheetSkin(Me)
            image.ID = "MobileMaxRecordsAlert"
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            image.Visible = False
            image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Dim traceData(4) As Object
            traceData(0) = image
            traceData(1) = Nothing
            traceData(2) = 109746
            traceData(3) = 206
            traceData(4) = False
            Me.__PageInspector_SetTraceData(traceData)
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control616() As System.Web.UI.LiteralControl
            Dim literal As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                (as mobile devices typically operate on slower networks, limiting the number of records returned can help improve performance)" & vbCrLf & "                                ")
            Dim traceData(4) As Object
            traceData(0) = literal
            traceData(1) = Nothing
            traceData(2) = 109952
            traceData(3) = 200
            traceData(4) = True
            Me.__PageInspector_SetTraceData(traceData)
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control475() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                <strong>Authentication option:</strong>&nbsp;")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthenticationOptionAlert() As System.Web.UI.WebControls.Image
            Dim image As System.Web.UI.WebControls.Image = New System.Web.UI.WebControls.Image()
            AuthenticationOptionAlert = image
            image.ID = "AuthenticationOptionAlert"
            image.ImageUrl = "~/images/red-info-16.png"
            image.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            image.Visible = False
            Return image
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control476() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl("&nbsp;")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthenticationOption() As System.Web.UI.WebControls.DropDownList
            Dim list As System.Web.UI.WebControls.DropDownList = New System.Web.UI.WebControls.DropDownList()
            AuthenticationOption = list
            list.ID = "AuthenticationOption"
            list.Items.Add(New System.Web.UI.WebControls.ListItem("Password Reset", "FormsPasswordReset"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("ScramblePad", "ScramblePadSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("One-Time Password", "OneTimePasswordSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("YubiKey", "YubiKeySettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("RADIUS", "RADIUSSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("SecurID", "SecurIDSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("AuthAnvil", "AuthAnvilSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("Duo Security", "DuoSecuritySettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("SafeNet", "SafeNetSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("Email Temporary PIN Code", "EmailTempPinCodeSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("Google Authenticator", "GoogleAuthenticatorSettings"))
            list.Items.Add(New System.Web.UI.WebControls.ListItem("Separate Password", "SeparatePasswordSettings"))
            Return list
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control504() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSettingsBlock(ByVal id As String) As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            div.ID = id
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlFormsPasswordReset() As System.Web.UI.HtmlControls.HtmlGenericControl
            FormsPasswordReset = __BuildControlSettingsBlock("FormsPasswordReset")
            Return FormsPasswordReset
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control512() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlScramblePadSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            ScramblePadSettings = __BuildControlSettingsBlock("ScramblePadSettings")
            Return ScramblePadSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control517() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control518() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px;"">" & vbCrLf & "                                    <legend>One-Time Password</legend>" & vbCrLf & "                                        <strong>Clock drift:</strong>&nbsp;")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlTOTPClockDrift() As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            TOTPClockDrift = textBox
            textBox.ID = "TOTPClockDrift"
            textBox.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control519() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                        <strong>Time step (seconds):</strong>&nbsp;")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlTOTPTimeStep() As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            TOTPTimeStep = textBox
            textBox.ID = "TOTPTimeStep"
            textBox.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control520() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                    </fieldset>" & vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlOneTimePasswordSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            OneTimePasswordSettings = __BuildControlSettingsBlock("OneTimePasswordSettings")
            Dim parser As System.Web.UI.IParserAccessor = OneTimePasswordSettings
            parser.AddParsedSubObject(__BuildControl__control518())
            parser.AddParsedSubObject(__BuildControlTOTPClockDrift())
            parser.AddParsedSubObject(__BuildControl__control519())
            parser.AddParsedSubObject(__BuildControlTOTPTimeStep())
            parser.AddParsedSubObject(__BuildControl__control520())
            Return OneTimePasswordSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control541() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlYubiKeySettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            YubiKeySettings = __BuildControlSettingsBlock("YubiKeySettings")
            Return YubiKeySettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control565() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlRADIUSSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            RADIUSSettings = __BuildControlSettingsBlock("RADIUSSettings")
            Return RADIUSSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control568() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSecurIDSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            SecurIDSettings = __BuildControlSettingsBlock("SecurIDSettings")
            Return SecurIDSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control571() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthAnvilSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            AuthAnvilSettings = __BuildControlSettingsBlock("AuthAnvilSettings")
            Return AuthAnvilSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control574() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlDuoSecuritySettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            DuoSecuritySettings = __BuildControlSettingsBlock("DuoSecuritySettings")
            Return DuoSecuritySettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control577() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSafeNetSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            SafeNetSettings = __BuildControlSettingsBlock("SafeNetSettings")
            Return SafeNetSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control580() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlEmailTempPinCodeSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
            EmailTempPinCodeSettings = __BuildControlSettingsBlock("EmailTempPinCodeSettings")
            Return EmailTempPinCodeSettings
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control583() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control584() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                                    <legend>Google Authenticator</legend>" & vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlGoogleOTPHidden() As System.Web.UI.HtmlControls.HtmlGenericControl
            Dim div As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
            GoogleOTPHidden = div
            div.ID = "GoogleOTPHidden"
            div.Visible = False
            div.InnerText = "A secret key is stored. Click Show to see it and its QR code."
            Return div
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control589() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control590() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                            <table>" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                    ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSecretKeyLabel() As System.Web.UI.WebControls.Label
            Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
            SecretKeyLabel = label
            label.ID = "SecretKeyLabel"
            label.Text = "<strong>Secret Key:</strong>&nbsp;"
            label.Visible = False
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlSecretKey() As System.Web.UI.WebControls.Label
            Dim label As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
            SecretKey = label
            label.ID = "SecretKey"
            label.Visible = False
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control591() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                                    ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlAuthenticatorButton(ByVal id As String, ByVal text As String) As System.Web.UI.WebControls.LinkButton
            Dim button As System.Web.UI.WebControls.LinkButton = New System.Web.UI.WebControls.LinkButton()
            button.ID = id
            button.Text = text
            button.CssClass = "stLink2"
            button.CausesValidation = False
            Return button
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlShowButton() As System.Web.UI.WebControls.LinkButton
            ShowButton = __BuildControlAuthenticatorButton("ShowButton", "Show")
            Return ShowButton
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control592() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlGenerateButton() As System.Web.UI.WebControls.LinkButton
            GenerateButton = __BuildControlAuthenticatorButton("GenerateButton", "Generate")
            Return GenerateButton
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control593() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                                    ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlClearButton() As System.Web.UI.WebControls.LinkButton
            ClearButton = __BuildControlAuthenticatorButton("ClearButton", "Clear")
            Return ClearButton
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control594() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td>" & vbCrLf & "                                                    ")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Sub __BuildControl__control595(ByVal settings As Telerik.Web.UI.QRCodeSettings)
            settings.ErrorCorrectionLevel = Telerik.Web.UI.ErrorCorrectionLevel.M
        End Sub

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileAccessPage() As Telerik.Web.UI.RadPageView
            Dim pageView As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
            MobileAccessPage = pageView
            pageView.ID = "MobileAccessPage"
            Dim parser As System.Web.UI.IParserAccessor = pageView
            parser.AddParsedSubObject(__BuildControl__control605())
            parser.AddParsedSubObject(__BuildControlMobileAccessEnabledDIV())
            parser.AddParsedSubObject(__BuildControl__control607())
            parser.AddParsedSubObject(__BuildControlMobileAccessDisabledDIV())
            parser.AddParsedSubObject(__BuildControl__control610())
            parser.AddParsedSubObject(__BuildControlMobileHomePageAlert())
            parser.AddParsedSubObject(__BuildControl__control611())
            parser.AddParsedSubObject(__BuildControlMobileHomePage())
            parser.AddParsedSubObject(__BuildControl__control615())
            parser.AddParsedSubObject(__BuildControlMobileMaxRecordsAlert())
            parser.AddParsedSubObject(__BuildControlMobileMaxRecords())
            parser.AddParsedSubObject(__BuildControl__control616())
            parser.AddParsedSubObject(__BuildControl__control617())
            parser.AddParsedSubObject(__BuildControlMobileAccessPin())
            parser.AddParsedSubObject(__BuildControl__control618())
            Return pageView
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileMaxRecords() As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            MobileMaxRecords = textBox
            textBox.ID = "MobileMaxRecords"
            textBox.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control617() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl("<br /><br />" & vbCrLf & "                                <strong>Mobile access PIN:</strong>&nbsp;")
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControlMobileAccessPin() As System.Web.UI.WebControls.TextBox
            Dim textBox As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
            MobileAccessPin = textBox
            textBox.ID = "MobileAccessPin"
            textBox.Width = New System.Web.UI.WebControls.Unit(100.0R, System.Web.UI.WebControls.UnitType.Pixel)
            Return textBox
        End Function

        <System.Diagnostics.DebuggerNonUserCode>
        Private Function __BuildControl__control618() As System.Web.UI.LiteralControl
            Return New System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        ")
        End Function

    End Class
End Namespace
