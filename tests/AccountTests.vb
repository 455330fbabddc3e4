''' <summary>
''' Checks the account panel end to end: each test shows the menu with Start, drives controls with
''' PerformClick or with Raise for handlers a click can't reach, and reads the saved settings back
''' through Ini and CheckIni. The two-letter prefix of the customer number picks the password rule.
''' DA keeps the number itself, DT saves the stored MAC address and removes startdate.ini, and DZ
''' appends the upper-cased extension password. Message boxes are answered with the button named by
''' Answer, and their texts gather in Messages.
''' </summary>
Public Class AccountTests
    Inherits MenuTest

    'A trial user opens the account panel, types the number and opens the panel again for that number's fields.
    Private Function OpenPanel(ByVal number As String) As MainForm
        ' The MAC address stored here is what a DT number later saves as its password and copies
        ' to the clipboard.
        Dim menu As MainForm = Start("macAddress=00:11:22:33:44:55")
        Raise(menu.Label3, "OnClick")
        menu.custNumberTxT.Text = number
        Raise(menu.Label3, "OnClick")
        Return menu
    End Function

    <Fact>
    Public Sub DANumberFillsTheFieldsAndSaveAndHideKeepsIt()
        ' With no number typed the panel is open and the dialer button stays disabled until a
        ' number is saved.
        Dim menu As MainForm = OpenPanel("")
        Assert.True(menu.Panel1.Visible)
        Assert.False(menu.Button1.Enabled)
        ' The number is typed in lower case. The fields fill as the text changes, before any save:
        ' from da12345678 the digits 1234 build the domain and 5678 becomes the login.
        menu.custNumberTxT.Text = "da12345678"
        Assert.Equal("1234.sip-provider.example", menu.EditAccountDomain.Text)
        Assert.Equal("5678", menu.EditAccountAuthLogin.Text)
        menu.SaveSettingsCmd.PerformClick()
        Assert.False(menu.Panel1.Visible)
        Assert.True(menu.Button1.Enabled)
        ' The save stores the number upper-cased, and for DA the password is that same number.
        Assert.Equal("DA12345678", Ini("customernumber"))
        Assert.Equal("DA12345678", Ini("Password"))
        menu.Dispose()
        ' Start without data leaves the zoomacc.ini written by the save in place, so the new menu
        ' shows what was saved.
        menu = Start()
        Assert.Equal("DA12345678", menu.custLab.Text)
        Assert.Equal("1234.sip-provider.example", menu.EditAccountSIPProxy.Text)
        Assert.Equal("5678", menu.loginUserLb.Text)
    End Sub

    <Fact>
    Public Sub DTNumberUsesTheMacAddressAndDeletesTheStartDate()
        Dim menu As MainForm = OpenPanel("DT12345678")
        Assert.True(menu.copypasswordCmd.Visible)
        Assert.False(menu.extPasswordTxT.Visible)
        ' Start as a trial user wrote startdate.ini, so its removal below comes from the DT save.
        Assert.True(CheckIni("c:\powerdialer\bin\startdate.ini"))
        menu.SaveSettingsCmd.PerformClick()
        Assert.Equal("00:11:22:33:44:55", Ini("Password"))
        Assert.False(CheckIni("c:\powerdialer\bin\startdate.ini"))
    End Sub

    <Fact>
    Public Sub DZNumberAddsTheExtPassword()
        Dim menu As MainForm = OpenPanel("DZ12345678")
        Assert.True(menu.extPasswordTxT.Visible)
        Assert.False(menu.copypasswordCmd.Visible)
        menu.extPasswordTxT.Text = "ab"
        menu.SaveSettingsCmd.PerformClick()
        ' The typed "ab" is upper-cased and appended: DZ12345678 plus AB.
        Assert.Equal("DZ12345678AB", Ini("Password"))
        Assert.Equal("AB", Ini("extpass"))
        Assert.False(CheckIni("c:\powerdialer\bin\startdate.ini"))
    End Sub

    <Fact>
    Public Sub AnEmptyNumberSavesNothing()
        Dim menu As MainForm = Start()
        ' Without data, Start never writes zoomacc.ini, so a save with an empty number leaves no
        ' file at all and keeps the panel open.
        menu.SaveSettingsCmd.PerformClick()
        Assert.False(CheckIni("c:\powerdialer\bin\zoomacc.ini"))
        Assert.True(menu.Panel1.Visible)
    End Sub

    <Fact>
    Public Sub CopyPasswordPutsTheMacAddressOnTheClipboardAndYesOpensThePortal()
        Dim menu As MainForm = OpenPanel("DT12345678")
        menu.SaveSettingsCmd.PerformClick()
        ' The save hid the panel, so it is opened again before copypasswordCmd is clicked.
        Raise(menu.Label3, "OnClick")
        ' The Answerer timer clicks the box button whose text equals Answer, so "No" declines the
        ' portal and nothing reaches the launch log.
        Answer = "No"
        menu.copypasswordCmd.PerformClick()
        Assert.Equal("00:11:22:33:44:55", Clipboard.GetText())
        Assert.StartsWith("If you do NOT have a DIY please click No.", Messages.Last())
        Assert.False(IO.File.Exists(LaunchLog))
        Answer = "Yes"
        menu.copypasswordCmd.PerformClick()
        ' With "Yes" the portal address is built from 1234 of the number and is opened through
        ' xdg-open.
        Assert.Equal({"xdg-open http://pbx1234.sip-provider.example"}, Launches())
    End Sub

    <Fact>
    Public Sub CallerIdKeepsDigitsAndSavesTenOrMore()
        Dim menu As MainForm = Start()
        menu.EditAccountDisplayName.Text = "(555) 123-4567"
        menu.EditAccountDisplayName.Modified = True 'as typing leaves it
        Assert.Equal("TO SAVE CLICK HERE:", menu.cidButton.Text)
        ' "(555) 123-4567" keeps only its ten digits, 5551234567, which are shown back and saved
        ' to zoomaccCID.ini.
        menu.cidButton.PerformClick()
        Assert.Equal("5551234567", menu.EditAccountDisplayName.Text)
        Assert.Equal("5551234567", Ini("Displayname", "zoomaccCID.ini"))
        Assert.Equal("Caller ID:", menu.cidButton.Text)
        ' The file changes behind the menu, and a mouse entering the menu loads it into the
        ' unmodified field.
        WriteINI("Data", "Displayname", "5554445555", "c:\powerdialer\bin\zoomaccCID.ini")
        Raise(menu, "OnMouseEnter")
        Assert.Equal("5554445555", menu.EditAccountDisplayName.Text)
        ' A field marked modified is not overwritten on mouse enter, even with only seven digits
        ' in it.
        menu.EditAccountDisplayName.Text = "5559999"
        menu.EditAccountDisplayName.Modified = True
        Raise(menu, "OnMouseEnter")
        Assert.Equal("5559999", menu.EditAccountDisplayName.Text)
    End Sub

    <Fact>
    Public Sub CallerIdShortOrStartingWith1IsNotSaved()
        Dim menu As MainForm = Start()
        ' "555-1234" has seven digits, so it is refused and the field turns light blue.
        menu.EditAccountDisplayName.Text = "555-1234"
        menu.cidButton.PerformClick()
        Assert.Equal("10 Digits only and 1 is not the first number.", Messages.Last())
        Assert.Equal(Color.LightBlue, menu.EditAccountDisplayName.BackColor)
        menu.EditAccountDisplayName.Text = "15551234567"
        Messages.Clear()
        ' Eleven digits starting with 1 give exactly one message, and no caller ID file is
        ' written.
        menu.cidButton.PerformClick()
        Assert.Equal({"10 Digits only and 1 is not the first number."}, Messages)
        Assert.False(CheckIni("c:\powerdialer\bin\zoomaccCID.ini"))
    End Sub

End Class
