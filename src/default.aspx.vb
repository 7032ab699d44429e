' Lets the signed-in user edit and save preferences kept in one XML file,
' App_Data/Preferences.xml, which each request loads into a fresh DataSet shaped by
' App_Data/Preferences.xsd: one UserPreferences row per user name and any number of URLs rows per
' user name. Page_Load binds the user's URLs on every request and copies the stored row into the
' form only on the first GET. Button handlers then change the form or the store, and
' Page_PreRender, which runs after them, shows only the chosen authentication option's settings
' block. Each change reads the store, edits it and writes it back inside the shared StoreLock, so
' concurrent requests do not drop each other's writes. The authenticator key moves between
' Generate, Show, Clear and Save in the HiddenGoogleSecretKey text box rather than in the store,
' so only Save changes the key that is kept.
Imports System.Data
Imports Telerik.Web.UI

' Code-behind of the user Preferences page (~/preferences/Default.aspx).
Partial Public Class preferences_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    Protected WithEvents Head1 As HtmlHead
    Protected WithEvents litHead As Literal
    Protected WithEvents RadCodeBlock1 As RadCodeBlock
    Protected WithEvents form1 As HtmlForm
    Protected WithEvents RadScriptManager1 As RadScriptManager
    Protected WithEvents RadAjaxManager1 As RadAjaxManager
    Protected WithEvents MainPanel As RadAjaxPanel
    Protected WithEvents Image1 As Image
    Protected WithEvents UserAccountPolicyLabel As HtmlGenericControl
    Protected WithEvents RadTabStrip1 As RadTabStrip
    Protected WithEvents RadMultiPage1 As RadMultiPage
    Protected WithEvents HomePage As RadPageView
    Protected WithEvents RemoteSessionLauncherPage As RadPageView
    Protected WithEvents MiscellaneousPage As RadPageView
    Protected WithEvents ColorThemePage As RadPageView
    Protected WithEvents AuthenticationOptionsPage As RadPageView
    Protected WithEvents AuthenticationOptionAlert As Image
    Protected WithEvents AuthenticationOption As DropDownList
    ''' <summary>
    ''' Page_PreRender looks up each AuthenticationOption item's value as a control ID inside
    ''' AuthenticationOptionsPage, so these settings blocks' IDs must equal the list's values, for
    ''' example SeparatePasswordSettings.
    ''' </summary>
    Protected WithEvents FormsPasswordReset As HtmlGenericControl
    Protected WithEvents ScramblePadSettings As HtmlGenericControl
    Protected WithEvents OneTimePasswordSettings As HtmlGenericControl
    Protected WithEvents TOTPClockDrift As TextBox
    Protected WithEvents TOTPTimeStep As TextBox
    Protected WithEvents YubiKeySettings As HtmlGenericControl
    Protected WithEvents RADIUSSettings As HtmlGenericControl
    Protected WithEvents SecurIDSettings As HtmlGenericControl
    Protected WithEvents AuthAnvilSettings As HtmlGenericControl
    Protected WithEvents DuoSecuritySettings As HtmlGenericControl
    Protected WithEvents SafeNetSettings As HtmlGenericControl
    Protected WithEvents EmailTempPinCodeSettings As HtmlGenericControl
    Protected WithEvents GoogleAuthenticatorSettings As HtmlGenericControl
    Protected WithEvents GoogleOTPHidden As HtmlGenericControl
    Protected WithEvents GoogleOTPVisible As HtmlGenericControl
    Protected WithEvents SecretKeyLabel As Label
    Protected WithEvents SecretKey As Label
    Protected WithEvents ShowButton As LinkButton
    Protected WithEvents GenerateButton As LinkButton
    Protected WithEvents ClearButton As LinkButton
    Protected WithEvents RadBarcode1 As RadBarcode
    Protected WithEvents SeparatePasswordSettings As HtmlGenericControl
    Protected WithEvents AuthPassword2 As HtmlGenericControl
    Protected WithEvents SeparatePassword As TextBox
    Protected WithEvents MobileAccessPage As RadPageView
    Protected WithEvents MobileAccessEnabledDIV As HtmlGenericControl
    Protected WithEvents MobileAccessDisabledDIV As HtmlGenericControl
    Protected WithEvents Image3 As Image
    Protected WithEvents MobileHomePageAlert As Image
    Protected WithEvents MobileHomePage As RadioButtonList
    Protected WithEvents MobileMaxRecordsAlert As Image
    Protected WithEvents MobileMaxRecords As TextBox
    Protected WithEvents MobileAccessPin As TextBox
    Protected WithEvents BrowserExtensionPage As RadPageView
    Protected WithEvents Div1 As HtmlGenericControl
    Protected WithEvents BEAutoLogoutAfterClose As RadioButtonList
    Protected WithEvents BEAutoLogoutIdle As TextBox
    Protected WithEvents BrowserSystemSettingsApplied As HtmlGenericControl
    Protected WithEvents URL As TextBox
    Protected WithEvents AddButton As LinkButton
    Protected WithEvents RadGrid1 As RadGrid
    Protected WithEvents SaveButton As LinkButton
    Protected WithEvents SaveCloseButton As LinkButton
    Protected WithEvents RegularExpressionValidator1 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator2 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator3 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator4 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator5 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator6 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator7 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator8 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator9 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator10 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator11 As RegularExpressionValidator
    Protected WithEvents RegularExpressionValidator12 As RegularExpressionValidator
    Protected WithEvents RequiredFieldValidator1 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator2 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator3 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator4 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator5 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator6 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator7 As RequiredFieldValidator
    Protected WithEvents RequiredFieldValidator8 As RequiredFieldValidator
    Protected WithEvents ValidationSummary1 As ValidationSummary
    ''' <summary>
    ''' A TextBox, so its text comes back with every posted form; this carries a generated, shown or
    ''' cleared key to SavePreferences without touching the store.
    ''' </summary>
    Protected WithEvents HiddenGoogleSecretKey As TextBox

    ' Mono's System.Web has no Control.ValidateRequestMode, which the page class sets to Disabled in
    ' FrameworkInitialize; web.config's <pages validateRequest="false"> gives that under Mono.
    Public Shadows Property ValidateRequestMode As ValidateRequestMode

    ' The menu of a grid row deletes that row's URL (the head script's onGridMenuClicked1 asks first).
    Protected Sub RadMenu1_ItemClick(sender As Object, e As RadMenuEventArgs)
        ' The menu sits in a row template, and its naming container is the grid row, whose
        ' SettingID data key names the URLs row; Rows.Find searches by the URLs table's primary
        ' key as the schema defines it.
        Dim item As GridDataItem = CType(CType(sender, RadMenu).NamingContainer, GridDataItem)
        Dim store As DataSet
        ' The read, the delete and the write happen under one lock so no other request can write
        ' between them; ReadStore takes StoreLock again, which Monitor allows on the same thread.
        SyncLock StoreLock
            store = ReadStore()
            store.Tables("URLs").Rows.Find(item.GetDataKeyValue("SettingID")).Delete()
            WriteStore(store)
        End SyncLock
        ' Binding this request's edited copy shows the change at once; the deleted row stays in
        ' the table in the Deleted state, and BindUrls filters it out.
        BindUrls(store)
    End Sub

    ' Add puts the URL into the user's list when RequiredFieldValidator1 (group "URL") passes.
    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        ' On a button's click, IsValid reflects the validators that ran for that button, so an
        ' empty URL adds nothing and the summary shows why.
        If Not Page.IsValid Then Return
        Dim store As DataSet
        SyncLock StoreLock
            store = ReadStore()
            Dim row As DataRow = store.Tables("URLs").NewRow()
            ' BindUrls filters on this column, so the row appears only in this user's grid; the
            ' same URL may be added more than once.
            row("UserName") = User.Identity.Name
            row("URL") = URL.Text
            store.Tables("URLs").Rows.Add(row)
            WriteStore(store)
        End SyncLock
        ' Cleared only after the write succeeded, so a failed write leaves the typed URL in the
        ' box.
        URL.Text = ""
        BindUrls(store)
    End Sub

    ' RadGrid1 lists the user's URLs, bound on every request so that its rows' menus exist for their postbacks.
    Private Sub BindUrls(store As DataSet)
        ' The view is sorted by UserName, so FindRows returns every current row with that name;
        ' for example rows for a, b, a give two rows for user a, and a user with none gets an
        ' empty grid. CurrentRows leaves out rows deleted earlier in the same request.
        RadGrid1.DataSource = New DataView(store.Tables("URLs"), "", "UserName", DataViewRowState.CurrentRows).FindRows(User.Identity.Name)
        RadGrid1.DataBind()
    End Sub

    ' The user's stored preferences fill the page's fields on the first GET.
    Private Sub Page_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Read without holding StoreLock here; ReadStore locks it itself for the read, and nothing
        ' is written back.
        Dim store As DataSet = ReadStore()
        BindUrls(store)
        ' On a postback the controls keep the posted values, and copying the stored row over them
        ' would discard what the user just typed.
        If IsPostBack Then Return
        Dim row As DataRow = UserPreferences(store)
        ' A user who has never saved has no row and keeps the markup's defaults.
        If row Is Nothing Then Return
        ' A DBNull column gives "" through ToString, so the list-based fields must have a matching
        ' item for each stored value.
        AuthenticationOption.SelectedValue = row("AuthenticationOption").ToString()
        MobileHomePage.SelectedValue = row("MobileHomePage").ToString()
        MobileMaxRecords.Text = row("MobileMaxRecords").ToString()
        MobileAccessPin.Text = row("MobileAccessPin").ToString()
        TOTPClockDrift.Text = row("TOTPClockDrift").ToString()
        TOTPTimeStep.Text = row("TOTPTimeStep").ToString()
        BEAutoLogoutAfterClose.SelectedValue = row("BEAutoLogoutAfterClose").ToString()
        BEAutoLogoutIdle.Text = row("BEAutoLogoutIdle").ToString()
        HiddenGoogleSecretKey.Text = row("GoogleSecretKey").ToString()
        ' Only a marker that a key is saved; SecretKey and the QR code stay empty until Show is
        ' clicked.
        GoogleOTPHidden.Visible = HiddenGoogleSecretKey.Text <> ""
    End Sub

    ' The chosen authentication option's settings block shows and the others are hidden; the head script
    ' does the same in the browser when the choice changes.
    Private Sub Page_PreRender(sender As Object, e As EventArgs) Handles Me.PreRender
        ' PreRender runs after the click handlers, so the block chosen in the posted form shows
        ' after Save, and the stored choice shows on a GET; for example the value
        ' SeparatePasswordSettings gives that div display: block and every other block display:
        ' none.
        For Each item As ListItem In AuthenticationOption.Items
            CType(AuthenticationOptionsPage.FindControl(item.Value), HtmlGenericControl).Attributes("style") = If(item.Value = AuthenticationOption.SelectedValue, "display: block;", "display: none;")
        Next
    End Sub

    ' Generate makes a new random secret key for an authenticator app; Save stores it.
    Private Sub GenerateButton_Click(sender As Object, e As EventArgs) Handles GenerateButton.Click
        ' 20 random bytes are 160 bits, and Base32 carries 5 bits a character, so the key is 32
        ' characters with no padding, because 20 is a multiple of 5 bytes.
        ShowSecretKey(OtpNet.Base32Encoding.ToString(OtpNet.KeyGeneration.GenerateRandomKey(20)))
    End Sub

    Private Sub ShowButton_Click(sender As Object, e As EventArgs) Handles ShowButton.Click
        ' Reads the saved key, not the hidden text box, so an unsaved generated key is replaced; a
        ' user with no row gets "", which hides both.
        Dim row As DataRow = UserPreferences(ReadStore())
        ShowSecretKey(If(row Is Nothing, "", row("GoogleSecretKey").ToString()))
    End Sub

    ' Clear hides the key and its code; Save removes the stored one.
    Private Sub ClearButton_Click(sender As Object, e As EventArgs) Handles ClearButton.Click
        ' Setting the hidden text box to "" makes the next Save store an empty key.
        ShowSecretKey("")
    End Sub

    ' Shows the key and its QR code, an otpauth URI that authenticator apps read, and keeps the key in
    ' HiddenGoogleSecretKey for Save; an empty key hides both.
    Private Sub ShowSecretKey(key As String)
        HiddenGoogleSecretKey.Text = key
        SecretKey.Text = key
        SecretKeyLabel.Visible = key <> ""
        SecretKey.Visible = key <> ""
        ' The saved-key marker hides whenever a key is shown or cleared, even if the store still
        ' holds one.
        GoogleOTPHidden.Visible = False
        Dim issuer As String = Uri.EscapeDataString(Request.Url.Host)
        RadBarcode1.Text = If(key = "", "", String.Format("otpauth://totp/{0}:{1}?secret={2}&issuer={0}", issuer, Uri.EscapeDataString(User.Identity.Name), key))
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        SavePreferences()
    End Sub

    Private Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click
        ' A failed validation returns False, so the page renders again with its ValidationSummary
        ' instead of redirecting.
        If SavePreferences() Then Response.Redirect("~/")
    End Sub

    ' Stores every preference field of the page when the validators pass; the ValidationSummary shows why not.
    Private Function SavePreferences() As Boolean
        If Not Page.IsValid Then Return False
        SyncLock StoreLock
            Dim store As DataSet = ReadStore()
            ' If no row exists yet, one is created and keyed by user name, so the first Save
            ' inserts and later Saves update that same row.
            Dim row As DataRow = UserPreferences(store)
            If row Is Nothing Then
                row = store.Tables("UserPreferences").NewRow()
                row("UserName") = User.Identity.Name
                store.Tables("UserPreferences").Rows.Add(row)
            End If
            ' Every field is written from the posted form, changed or not, so Save stores the
            ' whole page as it stands.
            row("AuthenticationOption") = AuthenticationOption.SelectedValue
            row("MobileHomePage") = MobileHomePage.SelectedValue
            row("MobileMaxRecords") = MobileMaxRecords.Text
            row("MobileAccessPin") = MobileAccessPin.Text
            row("TOTPClockDrift") = TOTPClockDrift.Text
            row("TOTPTimeStep") = TOTPTimeStep.Text
            row("BEAutoLogoutAfterClose") = BEAutoLogoutAfterClose.SelectedValue
            row("BEAutoLogoutIdle") = BEAutoLogoutIdle.Text
            ' The key comes from the hidden text box: Generate then Save stores the new key, Clear
            ' then Save stores "", and a plain Save keeps the key loaded on GET.
            row("GoogleSecretKey") = HiddenGoogleSecretKey.Text
            ' An empty box leaves the stored hash as it is, so saving other preferences does not
            ' clear the separate password.
            If SeparatePassword.Text <> "" Then row("SeparatePassword") = HashPassword(SeparatePassword.Text)
            WriteStore(store)
        End SyncLock
        Return True
    End Function

    ' A salted PBKDF2 hash of the password, stored as "salt:hash" in Base64; the password itself is never stored.
    Private Shared Function HashPassword(password As String) As String
        ' The constructor makes a fresh random 16-byte salt for each call and runs 10000
        ' iterations; the 16-byte salt encodes to 24 Base64 characters and the 32-byte hash to 44.
        ' Checking a password needs the same salt, iteration count and 32 bytes.
        Using derive As New System.Security.Cryptography.Rfc2898DeriveBytes(password, 16, 10000)
            Return Convert.ToBase64String(derive.Salt) & ":" & Convert.ToBase64String(derive.GetBytes(32))
        End Using
    End Function

    ' The store: App_Data/Preferences.xml read and written as a DataSet of the schema App_Data/Preferences.xsd.
    Private Shared ReadOnly StoreLock As New Object()

    ''' <summary>
    ''' The schema loads first, so tables, keys and column types exist even before the XML file
    ''' does, and a missing file gives empty tables. Each call builds a new DataSet, so every
    ''' request edits its own copy.
    ''' </summary>
    Private Function ReadStore() As DataSet
        Dim store As New DataSet()
        SyncLock StoreLock
            store.ReadXmlSchema(Server.MapPath("~/App_Data/Preferences.xsd"))
            Dim path As String = Server.MapPath("~/App_Data/Preferences.xml")
            If System.IO.File.Exists(path) Then store.ReadXml(path)
        End SyncLock
        Return store
    End Function

    Private Sub WriteStore(store As DataSet)
        ' Writes the data only, and writes over the file with the whole set; callers hold
        ' StoreLock and pass the set read inside that same lock, otherwise writes made in between
        ' would be lost. Rows in the Deleted state are not written.
        store.WriteXml(Server.MapPath("~/App_Data/Preferences.xml"))
    End Sub

    Private Function UserPreferences(store As DataSet) As DataRow
        ' Searches by the UserPreferences primary key, which must be UserName for this lookup;
        ' Nothing means no saved row.
        Return store.Tables("UserPreferences").Rows.Find(User.Identity.Name)
    End Function

End Class
