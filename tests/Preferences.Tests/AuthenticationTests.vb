' Authentication options: the chosen option's block, the authenticator key with its QR code, the separate password.
Public Class AuthenticationTests

    Private Shared Function ShownKey(page As PageClient) As String
        ' The SecretKey span renders only while it is visible, so a hidden key gives no match and
        ' the empty group value "".
        Return Regex.Match(page.Html, "id=""SecretKey"">([^<]*)<").Groups(1).Value
    End Function

    <Fact>
    Public Sub GenerateShowsABase32KeyAndAQRCodeOfItsOtpauthUri()
        Dim page As New PageClient()
        page.Get()
        page.PostBack("GenerateButton")
        Dim key As String = ShownKey(page)
        ' 20 random bytes give 32 Base32 characters with no padding; the pattern asks only for at
        ' least 16.
        Assert.Matches("^[A-Z2-7]{16,}=*$", key)
        ' The hidden text box posts the same key, and this is what Save stores.
        Assert.Equal(key, page.FormFields()("HiddenGoogleSecretKey"))

        Dim source As String = PageClient.Attribute(page.Element("RadBarcode1"), "src")
        Dim image As String = Path.GetTempFileName()
        File.WriteAllBytes(image, Convert.FromBase64String(source.Substring("data:image/png;base64,".Length)))
        ' Decodes the PNG with the external zbarimg tool, which must be on the PATH; --raw -q
        ' prints only the decoded text.
        Dim zbar As Process = Process.Start(New ProcessStartInfo("zbarimg", "--raw -q " & image) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim decoded As String = zbar.StandardOutput.ReadToEnd().Trim()
        zbar.WaitForExit()
        File.Delete(image)
        Dim host As String = New Uri(PageClient.BaseUrl).Host
        ' The test client's user name is empty, so nothing follows the colon; the issuer is the
        ' host of BaseUrl.
        Assert.Equal("otpauth://totp/" & host & ":?secret=" & key & "&issuer=" & host, decoded)
    End Sub

    <Fact>
    Public Sub SavedKeyIsHiddenUntilShowAndClearThenSaveRemovesIt()
        Dim page As New PageClient()
        page.Get()
        page.PostBack("GenerateButton")
        Dim key As String = ShownKey(page)
        page.PostBack("SaveButton")
        Assert.Equal(key, ShownKey(page))

        Dim fresh As New PageClient()
        fresh.Get()
        ' A fresh GET must not show the saved key; only the GoogleOTPHidden marker shows that one
        ' exists.
        Assert.DoesNotContain(key, fresh.Element("SecretKey") & fresh.Element("RadBarcode1"))
        Assert.NotEqual("", fresh.Element("GoogleOTPHidden"))
        fresh.PostBack("ShowButton")
        Assert.Equal(key, ShownKey(fresh))
        Assert.NotEqual("", fresh.Element("RadBarcode1"))
        fresh.PostBack("ClearButton")
        Assert.Equal("", fresh.Element("SecretKey") & fresh.Element("RadBarcode1"))
        fresh.PostBack("SaveButton")

        Dim cleared As New PageClient()
        cleared.Get()
        ' After Clear and Save the stored key is "", so the marker is empty and Show shows
        ' nothing.
        Assert.Equal("", cleared.Element("GoogleOTPHidden"))
        cleared.PostBack("ShowButton")
        Assert.Equal("", cleared.Element("SecretKey") & cleared.Element("RadBarcode1"))
    End Sub

    <Fact>
    Public Sub OnlyTheChosenOptionsBlockShowsAfterPostBackAndOnGet()
        Dim page As New PageClient()
        page.Get()
        ' The option posts together with Save; PreRender must set the styles on this postback, and
        ' a later GET gets them from the stored value.
        page.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"AuthenticationOption", "SeparatePasswordSettings"}})
        Assert.Contains("display: block", page.Element("SeparatePasswordSettings"))
        Assert.Contains("display: none", page.Element("GoogleAuthenticatorSettings"))
        Dim fresh As New PageClient()
        fresh.Get()
        Assert.Contains("display: block", fresh.Element("SeparatePasswordSettings"))
        Assert.Contains("display: none", fresh.Element("FormsPasswordReset"))
    End Sub

    <Fact>
    Public Sub SeparatePasswordIsStoredHashedNeverShownAndKeptWhenLeftEmpty()
        Dim page As New PageClient()
        page.Get()
        page.PostBack("SaveButton", "", New Dictionary(Of String, String) From {{"SeparatePassword", "Pass-word-42"}})
        Assert.DoesNotContain("Pass-word-42", page.Html)
        Dim stored As String = Regex.Match(File.ReadAllText(PageClient.StorePath), "<SeparatePassword>([^<]*)<").Groups(1).Value
        ' Base64 of the 16-byte salt is 24 characters and of the 32-byte hash 44 characters, on
        ' either side of the colon.
        Assert.Matches("^[A-Za-z0-9+/=]{16,}:[A-Za-z0-9+/=]{32,}$", stored)

        Dim fresh As New PageClient()
        fresh.Get()
        Assert.DoesNotContain("Pass-word-42", fresh.Html)
        ' Saving with the password box empty must leave the stored hash byte for byte the same.
        fresh.PostBack("SaveButton")
        Assert.Contains("<SeparatePassword>" & stored & "<", File.ReadAllText(PageClient.StorePath))
    End Sub

End Class
