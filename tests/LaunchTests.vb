''' <summary>
''' Checks what each button starts by reading the launch log. Click stores a MAC address and the
''' given options, types a valid caller ID, and lets Press select the tab page holding the button
''' before clicking it. The theories pair the newversion and workstation options with the program
''' line expected in the log. The update tests wait on UpdateCmd's text.
''' </summary>
Public Class LaunchTests
    Inherits MenuTest

    'Starts the menu with a caller ID and the given options, and clicks a button on the tab page that holds it.
    Private Function Click(ByVal button As String, ParamArray options As String()) As MainForm
        Dim menu As MainForm = Start({"macAddress=00:11:22:33:44:55"}.Concat(options).ToArray())
        ' Ten digits that don't start with 1 pass the dialer's caller ID check.
        menu.EditAccountDisplayName.Text = "5551234567"
        Press(menu, button)
        Return menu
    End Function

    Private Sub Press(ByVal menu As MainForm, ByVal button As String)
        ' Find searches nested children too, and Single fails if the name is missing or used
        ' twice.
        Dim target As Control = menu.Controls.Find(button, True).Single()
        Dim page As Control = target
        ' The walk climbs parents up to the tab page; for a control outside every tab page it
        ' reaches Nothing and then throws on .Parent.
        Do Until TypeOf page Is TabPage
            page = page.Parent
        Loop
        menu.TabControl1.SelectedTab = page
        CType(target, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Both options False starts vpdn.exe, both True starts vpdr.exe, and newversion True alone
    ''' starts vpd.exe.
    ''' </summary>
    <Theory>
    <InlineData("False", "False", "vpdn.exe")>
    <InlineData("True", "True", "vpdr.exe")>
    <InlineData("True", "False", "vpd.exe")>
    Public Sub PowerDialerSavesTheCallerIdAndStartsByVer5AndWorkstation(ByVal ver5 As String, ByVal workstation As String, ByVal program As String)
        Click("Button1", "newversion=" & ver5, "workstation=" & workstation)
        Assert.Equal({program}, Launches())
        ' Starting the dialer also saves the caller ID.
        Assert.Equal("5551234567", Ini("Displayname", "zoomaccCID.ini"))
    End Sub

    <Fact>
    Public Sub PowerDialerRefusesAShortCallerIdOrOneStartingWith1()
        Dim menu As MainForm = Start("macAddress=00:11:22:33:44:55")
        ' 15551234567 starts with 1 and 555123 is too short, and each gets its own message.
        menu.EditAccountDisplayName.Text = "15551234567"
        menu.Button1.PerformClick()
        Assert.Equal("10 Digits only and 1 is not the first number.", Messages.Last())
        menu.EditAccountDisplayName.Text = "555123"
        menu.Button1.PerformClick()
        Assert.Equal("Enter a valid Caller Id Number.", Messages.Last())
        ' The wait gives a late launch time to land. Launches(0) then returns on its first pass,
        ' since zero lines already meet the count.
        Pump(500)
        Assert.Empty(Launches(0))
    End Sub

    <Theory>
    <InlineData("Button2", "False", "dlb.exe")>
    <InlineData("Button2", "True", "plm.exe")>
    <InlineData("Button3", "False", "CricketDialer.exe")>
    <InlineData("Button4", "False", "cc.exe")>
    <InlineData("ReportCmd", "False", "drb.exe")>
    <InlineData("ReportCmd", "True", "reportLight.exe")>
    <InlineData("PlayRecord", "False", "explorer.exe C:\PowerDialer\messages\")>
    <InlineData("RecordButtonCmd", "False", "recmsg.exe")>
    <InlineData("Button7", "False", "convert5_6.exe")>
    <InlineData("PingCmd", "False", "pingtest.exe")>
    <InlineData("audioDevices", "False", "rundll32.exe shell32.dll,Control_RunDLL mmsys.cpl,,0")>
    <InlineData("controlCmd", "False", "rundll32.exe shell32.dll,Control_RunDLL")>
    <InlineData("Button6", "False", "RunDll32.exe shell32.dll,Control_RunDLL firewall.cpl")>
    <InlineData("websiteCmd", "False", "UserAccountControlSettings.exe")>
    Public Sub ButtonStartsItsProgram(ByVal button As String, ByVal ver5 As String, ByVal program As String)
        ' clickdialer and usecrm are set so that Button3 and Button4 are shown.
        Click(button, "newversion=" & ver5, "clickdialer=True", "usecrm=True")
        Assert.Equal({program}, Launches())
    End Sub

    <Fact>
    Public Sub WebPagesOpenInTheBrowser()
        Dim menu As MainForm = Start()
        For Each page As String In {"SpeedTestCmd", "getipPush", "LegalCmd", "MoveCmd", "TutorialsCmd", "buynowCmd", "PaymentCmd", "phonelistsCmd"}
            Press(menu, page)
        Next
        menu.ByerUserAgreementToolStripMenuItem.PerformClick()
        menu.BuyPhoneListsToolStripMenuItem.PerformClick()
        ' Both sides are sorted because launches are logged as they land. Launches(10) waits for
        ' all ten, and the phone-lists address appears twice because two controls open it.
        Assert.Equal({"www.speedtest.net/?r=f", "www.ipchicken.com", "http://www.dialer-help.example/legal",
                      "http://www.dialer-help.example/move", "http://www.dialer-help.example/dolphin-tutorials",
                      "https://www.dialer-store.example/product/dolphin-power-dialing-software",
                      "https://www.dialer-store.example/product/voip-service", "http://www.phone-lists.example",
                      "https://www.dialer-store.example/docs/dialer-buyer-agreement.php", "http://www.phone-lists.example"}.OrderBy(Function(page) page),
                     Launches(10).Select(Function(line) line.Replace("xdg-open ", "")).OrderBy(Function(page) page))
    End Sub

    'The update check runs 5 s after the start, against the version that stubs/update-server.py serves.
    Private Function CheckForUpdates(ByVal menu As MainForm) As String
        ' 100 rounds of 100 ms give up to 10 s, more than the 5 s delay; the text stays "Download
        ' Update" until the check answers.
        For i As Integer = 1 To 100
            If menu.UpdateCmd.Text <> "Download Update" Then Exit For
            Pump(100)
        Next
        Return menu.UpdateCmd.Text
    End Function

    <Fact>
    Public Sub UpdateCheckOffersANewerVersionAndDownloadStartsTheUpdater()
        Dim menu As MainForm = Start()
        ' The served 6.0.25 is newer than the 6.0.24 the menu writes to VerNum.ini on start.
        Assert.Equal("Download Update Ver. 6.0.25", CheckForUpdates(menu))
        Press(menu, "UpdateCmd")
        Assert.Equal({"dolphinupdate.exe"}, Launches())
        ' The menu closes once the updater starts.
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub UpdateCheckWithTheSameVersionSaysItIsTheLatest()
        Dim menu As MainForm = Start()
        ' After start, VerNum.ini is set to the served version, so the check finds nothing newer.
        WriteINI("System", "Version", "6.0.25", "c:\PowerDialer\bin\VerNum.ini")
        Assert.Equal("You have the latest version.", CheckForUpdates(menu))
    End Sub

End Class
