''' <summary>
''' Checks what the menu does as it starts: filling both combo lists, showing Form1 and the account
''' panel when nothing is stored, loading stored settings, writing VerNum.ini, and the seven-day
''' trial kept in startdate.ini. Files the load must read are written before Start, and the trial's
''' message box is answered and collected by the Answerer timer.
''' </summary>
Public Class StartTests
    Inherits MenuTest

    <Fact>
    Public Sub FirstStartFillsListsShowsForm1AndAccountPanelAndWritesVersion()
        ' The caller ID file is written before the start so that the load fills the field from it.
        IO.File.WriteAllLines("c:\powerdialer\bin\zoomaccCID.ini", {"[Data]", "Displayname=5551234567"})
        Dim menu As MainForm = Start()
        Assert.Equal(IO.File.ReadAllLines("c:\powerdialer\bin\crmlist.txt"), menu.ComboBox1.Items.Cast(Of String))
        Assert.Equal(IO.File.ReadAllLines("c:\powerdialer\bin\emaillist.txt"), menu.ComboBox2.Items.Cast(Of String))
        ' With no MAC address stored, Form1 is shown next to the menu.
        Assert.True(Application.OpenForms.OfType(Of Form1).Single().Visible)
        Assert.True(menu.Panel1.Visible)
        Assert.Equal("5551234567", menu.EditAccountDisplayName.Text)
        Assert.Equal("6.0.24", ReadINI("System", "Version", "c:\PowerDialer\bin\VerNum.ini"))
    End Sub

    <Fact>
    Public Sub StoredSettingsAreLoadedWithoutForm1()
        Dim menu As MainForm = Start("customernumber=DA12345678", "Login=5678", "SipProxy=1234.sip-provider.example", "macAddress=00:11:22:33:44:55")
        Assert.Equal("DA12345678", menu.custLab.Text)
        Assert.Equal("5678", menu.loginUserLb.Text)
        Assert.Equal("1234.sip-provider.example", menu.EditAccountDomain.Text)
        Assert.False(menu.Panel1.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of Form1))
    End Sub

    <Fact>
    Public Sub TrialFirstStartWritesTodayAndSaysDay1()
        Dim menu As MainForm = Start()
        ' The start date is stored as MM-dd-yyyy.
        Assert.Equal(Date.Today.ToString("MM-dd-yyyy"), Ini("startdate", "startdate.ini"))
        Assert.StartsWith("  You are in day 1 of your 7 day trial", Messages.Single())
        Assert.True(menu.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub TrialEndsAfterDay7()
        ' A start eight days before today is past day 7, so both the dialer and Button3 are
        ' disabled.
        WriteINI("Data", "startdate", Date.Today.AddDays(-8).ToString("MM-dd-yyyy"), "c:\powerdialer\bin\startdate.ini")
        Dim menu As MainForm = Start()
        Assert.Equal("  Your 7 day trial has ended.", Messages.Single())
        Assert.False(menu.Button1.Enabled)
        Assert.False(menu.Button3.Enabled)
    End Sub

    <Fact>
    Public Sub TrialWithAStartDateAfterTodayHasEndedAndLosesTheDate()
        ' A start date after today also counts as ended, and the file is removed.
        WriteINI("Data", "startdate", Date.Today.AddDays(2).ToString("MM-dd-yyyy"), "c:\powerdialer\bin\startdate.ini")
        Dim menu As MainForm = Start()
        Assert.Equal("  Your 7 day trial has ended.", Messages.Single())
        Assert.False(menu.Button1.Enabled)
        Assert.False(CheckIni("c:\powerdialer\bin\startdate.ini"))
    End Sub

    <Fact>
    Public Sub DoubleClickOnLiveHelpDeletesTheStartDateAndCloses()
        Dim menu As MainForm = Start()
        Raise(menu.Label7, "OnDoubleClick")
        Assert.False(CheckIni("c:\powerdialer\bin\startdate.ini"))
        Assert.True(menu.IsDisposed)
    End Sub

    <Fact>
    Public Sub Form1HandsTheMacAddressOnAndSaveTimerSavesIt()
        ' Form1 appears because no MAC address is stored. After the load it puts this computer's
        ' first non-loopback six-byte address into the menu and enables SaveTimer.
        Dim menu As MainForm = Start("customernumber=DA12345678")
        Dim mac As String = Application.OpenForms.OfType(Of Form1).Single().macTxT.Text
        ' Six bytes as upper-case two-digit hex, joined by colons.
        Assert.Matches("^([0-9A-F]{2}:){5}[0-9A-F]{2}$", mac)
        Assert.Equal(mac, menu.macAddressTxT.Text)
        ' This waits for SaveTimer to write the address into zoomacc.ini.
        Pump(1500)
        Assert.Equal(mac, Ini("macAddress"))
        Assert.False(menu.Panel1.Visible)
    End Sub

End Class
