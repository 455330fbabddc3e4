Option Explicit On

Imports System
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.TextReader
Imports System.Reflection.BindingFlags
Imports System.ComponentModel
Imports System.Management
Imports System.Security.Cryptography
Imports System.Timers
Imports System.Net

''' <summary>
''' Serves as a launcher and settings screen for a set of dialer helper programs, keeping its state
''' in form controls and in INI files under c:\powerdialer\bin. MainForm_Load fills the two combo
''' boxes, loads the account settings, reads the saved caller ID and then, for customer numbers that
''' start with neither DT nor DZ, runs the trial-day check through startd and getdate. Each settings
''' change goes through SaveIniData, which writes every control to the INI file and then calls
''' LoadIniData, so button visibility is always rebuilt from the saved values. The launch buttons
''' pick which program to start from the newcheck and workstationCheck boxes, and the caller ID must
''' pass cidButton's digit check before the main dialer starts.
''' </summary>
Public Class MainForm


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Disposes the form directly rather than calling Close.
        dispose()
        
    End Sub

    ''' <summary>
    ''' Stops on an empty caller ID, and runs the digit check only for raw text of 10 or 11
    ''' characters. For example, "(555) 012-3456" is 14 characters long, so it goes straight to the
    ''' message at the end without being cleaned; "555-0123456" is 11 characters, which cidButton
    ''' strips to "5550123456" and accepts.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'powerdialer 
        If EditAccountDisplayName.Text = "" Then
            Exit Sub
        End If
        If Len(EditAccountDisplayName.Text) >= 10 Then
            If Len(EditAccountDisplayName.Text) <= 11 Then
                cidButton.PerformClick()
                ' cidButton_Click sets LightBlue when the number is rejected and White when it is
                ' saved, so this colour is the only signal that validation failed.
                If EditAccountDisplayName.BackColor = Color.LightBlue Then Exit Sub
                ' From here on, a failing Process.Start, such as a missing program file, is
                ' skipped silently.
                On Error Resume Next
                ' When newcheck is unchecked the older program starts and the handler returns.
                ' When it is checked, workstationCheck chooses between the two newer programs.
                If newcheck.Checked = False Then
                    Process.Start("c:\powerdialer\apps\vpdn.exe")
                End If
                If newcheck.Checked = False Then Exit Sub
                If workstationCheck.Checked = True Then
                    Process.Start("c:\PowerDialer\apps\vpdr.exe")

                End If
                If workstationCheck.Checked = False Then
                    Process.Start("c:\powerdialer\apps\vpd.exe")
                End If
                Exit Sub
            End If
        End If
        ' Reached only for a non-empty caller ID shorter than 10 or longer than 11 characters.
        MsgBox("Enter a valid Caller Id Number.")
        EditAccountDisplayName.Focus()
        EditAccountDisplayName.BackColor = Color.LightBlue
    End Sub
    ''' <summary>
    ''' Stores the trial start date shown in TextBox1. Write errors are ignored.
    ''' </summary>
    Sub SaveIniTrial()
        Dim inipath As String = "C:\powerdialer\bin\startdate.ini"
        On Error Resume Next
        WriteINI("Data", "startdate", TextBox1.Text, inipath)
    End Sub
    ''' <summary>
    ''' Leaves TextBox1 empty when the file or key is missing, and MainForm_Load treats that as a
    ''' first run.
    ''' </summary>
    Sub LoadIniTrial()
        On Error Resume Next
        Dim inipath As String = "c:\powerdialer\bin\startdate.ini"
        TextBox1.Text = ReadINI("Data", "startdate", inipath)

    End Sub

    ''' <summary>
    ''' Boolean check states are passed to WriteINI and stored in their "True"/"False" string form,
    ''' which LoadIniData compares against. The "AuthLogin" key is taken from EditAccountUserName
    ''' and "Login" from EditAccountAuthLogin, and LoadIniData reads them back the same way, so a
    ''' change to either mapping must be made on both sides. The emailapi key is written only by the
    ''' ComboBox2 handler.
    ''' </summary>
    Sub SaveIniData()
        Dim inipath As String = "C:\powerdialer\bin\zoomacc.ini"
        On Error Resume Next
        WriteINI("Data", "extpass", extPasswordTxT.Text, inipath)
        WriteINI("Data", "customernumber", custNumberTxT.Text, inipath)
        WriteINI("Data", "AuthLogin", EditAccountUserName.Text, inipath)
        WriteINI("Data", "Login", EditAccountAuthLogin.Text, inipath)
        WriteINI("Data", "Password", EditAccountAuthPassword.Text, inipath)
        WriteINI("Data", "SipProxy", EditAccountDomain.Text, inipath)
        WriteINI("Data", "OutBoundProxy", EditAccountSIPProxy.Text, inipath)
        WriteINI("Data", "macAddress", macAddressTxT.Text, inipath)
        WriteINI("Data", "crmapi", ComboBox1.Text, inipath)
        WriteINI("Data", "clickdialer", CheckBox1.Checked, inipath)
        WriteINI("Data", "usecrm", CheckBox2.Checked, inipath)
        WriteINI("Data", "workstation", workstationCheck.Checked, inipath)
        WriteINI("Data", "newversion", newcheck.Checked, inipath)
        ' Reloading right away reapplies the visibility rules, so the buttons always match what
        ' was just saved.
        LoadIniData()
    End Sub

    ''' <summary>
    ''' Because of On Error Resume Next, a missing or non-Boolean value in a check-box key makes
    ''' that assignment throw and be skipped, so the control keeps its previous state.
    ''' </summary>
    Sub LoadIniData()
        On Error Resume Next
        Dim inipath As String = "c:\powerdialer\bin\zoomacc.ini"
        Dim adminAccess As String
        extPasswordTxT.Text = ReadINI("Data", "extpass", inipath)
        ' The customer number goes both to the display box cusNumber, whose handler copies it into
        ' custLab, and to the editable custNumberTxT.
        cusNumber.Text = ReadINI("Data", "customernumber", inipath)
        EditAccountUserName.Text = ReadINI("Data", "AuthLogin", inipath)
        EditAccountAuthLogin.Text = ReadINI("Data", "Login", inipath)
        EditAccountAuthPassword.Text = ReadINI("Data", "Password", inipath)
        EditAccountDomain.Text = ReadINI("Data", "SIPProxy", inipath)
        EditAccountSIPProxy.Text = ReadINI("Data", "OutBoundProxy", inipath)
        UserAccountTxT.Text = ReadINI("Data", "Login", inipath)
        custNumberTxT.Text = ReadINI("Data", "customernumber", inipath)
        macAddressTxT.Text = ReadINI("Data", "macAddress", inipath)
        adminAccess = ReadINI("Data", "adminaccess", inipath)
        ComboBox1.Text = ReadINI("Data", "crmapi", inipath)
        ComboBox2.Text = ReadINI("Data", "emailapi", inipath)
        ' Only the value "1" enables editing. Any other value leaves Enabled as it was and does
        ' not disable it.
        If adminAccess = "1" Then custNumberTxT.Enabled = True
        CheckBox2.Checked = ReadINI("Data", "usecrm", inipath)
        workstationCheck.Checked = ReadINI("Data", "workstation", inipath)
        ' Workstation mode first hides Buttons 2 to 4. The CheckBox2 rule below then overrides
        ' Button4, and the CheckBox1 rule overrides Button3. For example, workstation True with
        ' usecrm True leaves Button4 visible.
        If workstationCheck.Checked = "True" Then Button4.Visible = False
        If workstationCheck.Checked = "True" Then Button3.Visible = False
        If workstationCheck.Checked = "True" Then Button2.Visible = False
        If workstationCheck.Checked = "False" Then Button4.Visible = True
        If workstationCheck.Checked = "False" Then Button3.Visible = True
        If workstationCheck.Checked = "False" Then Button2.Visible = True
        If CheckBox2.Checked = "True" Then
            Button4.Visible = True
        End If
        If CheckBox2.Checked = "False" Then
            Button4.Visible = False
        End If
        ' Setting CheckBox1 fires its CheckedChanged handler, which calls SaveIniData and writes
        ' the still-stale newcheck state into "newversion". Capturing the value first and
        ' reapplying it at the end keeps the saved value intact.
        Dim newversion As String = ReadINI("Data", "newversion", inipath) 'before CheckBox1 saves the settings
        CheckBox1.Checked = ReadINI("Data", "clickdialer", inipath)
        If CheckBox1.Checked = "True" Then
            Button3.Visible = True
        End If
        If CheckBox1.Checked = "False" Then
            Button3.Visible = False
        End If
        ' A change here fires newcheck_CheckedChanged, which saves and reloads once more. On that
        ' nested pass every value already matches, so no further events fire and the recursion
        ' stops.
        newcheck.Checked = newversion

    End Sub
    ''' <summary>
    ''' The order matters: the combo lists are filled before LoadIniData sets their text, and the
    ''' account is loaded before the customer-number checks that decide whether the trial runs.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'load ini
        On Error Resume Next

     
        ComboBox1.Items.Clear()
        LoadComboBox(ComboBox1, "crmlist", ".txt")


        ComboBox2.Items.Clear()
        LoadComboBox(ComboBox2, "emaillist", ".txt")

        If CheckIni("c:\powerdialer\bin\zoomacc.ini") Then
            LoadIniData()
        End If
        ' An empty MAC address field is treated as an unconfigured install, so the extra form and
        ' the settings panel are shown.
        If macAddressTxT.Text = "" Then Form1.Show()
        If macAddressTxT.Text = "" Then
            Panel1.Visible = True

        End If
        Dim AccFileCID As String = "c:\powerdialer\bin\zoomaccCID.ini"
        ' The caller ID lives in its own INI file, separate from the account settings.
        EditAccountDisplayName.Text = ReadINI("Data", "Displayname", AccFileCID)
        Dim AccFileVER As String = "c:\PowerDialer\bin\VerNum.ini"
        ' The running version is written on every start, and checkforupdates compares the
        ' downloaded version against this key.
        WriteINI("System", "Version", "6.0.24", AccFileVER)

        ' This one fixed customer number hides the dialer button and locks the click-dialer
        ' option.
        If custNumberTxT.Text = "DT12340000" Then
            Button1.Visible = False
        End If
        If custNumberTxT.Text = "DT12340000" Then
            CheckBox1.Enabled = False
        End If


        ' DT and DZ numbers skip the trial. Every other value, including an empty one, continues
        ' into the trial check.
        If Mid(custNumberTxT.Text, 1, 2) = "DT" Then
            Exit Sub
        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            Exit Sub
        End If
        Call LoadIniTrial()


        ' Without a stored start date, startd records today's date, so the first run counts as day
        ' 0.
        If TextBox1.Text = "" Then
            startd.PerformClick()
        End If
        getdate.PerformClick()


    End Sub
    ''' <summary>
    ''' Counts whole days from the stored start date to now. For example, a start of 03-01-yyyy
    ''' checked on 03-05 gives Days 4 and the "day 5" message. Days 7 is labelled the last day, and
    ''' 8 or more ends the trial and disables Button1 and Button3.
    ''' </summary>
    Private Sub getdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getdate.Click
        Dim dtmDateTime As DateTime = Date.Now
        Dim dtmFirstDate As String = TextBox1.Text
        Dim Days As Long = DateDiff("d", dtmFirstDate, dtmDateTime)
        If Days >= 0 Then
            TextBox2.Text = Days.ToString()

            ' The text is compared with numbers through the usual VB string-to-number conversion.
            If TextBox2.Text = 0 Then MsgBox("  You are in day 1 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 1 Then MsgBox("  You are in day 2 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 2 Then MsgBox("  You are in day 3 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 3 Then MsgBox("  You are in day 4 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 4 Then MsgBox("  You are in day 5 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 5 Then MsgBox("  You are in day 6 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 6 Then MsgBox("  You are in day 7 of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text = 7 Then MsgBox("  You are in the Last Day of your 7 day trial" & vbNewLine & "with a maximum of 200 connected calls.")
            If TextBox2.Text > 7 Then MsgBox("  Your 7 day trial has ended.")
            If TextBox2.Text > 7 Then Button1.Enabled = False
            If TextBox2.Text > 7 Then Button3.Enabled = False
       
            Exit Sub
        End If

        ' Reached only when Days is negative, that is, when the stored start date lies after
        ' today; the trial is then ended and the start-date file deleted.
        On Error Resume Next
        Kill("c:\powerdialer\bin\startdate.ini")
        MsgBox("  Your 7 day trial has ended.")
        Button1.Enabled = False
        Button3.Enabled = False


    End Sub
    ''' <summary>
    ''' Does nothing without a customer number. Upper-casing custNumberTxT fires its TextChanged
    ''' handler, which recomputes the SIP fields before they are saved.
    ''' </summary>
    Private Sub SaveSettingsCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettingsCmd.Click

        If custNumberTxT.Text = "" Then Exit Sub

        extPasswordTxT.Text = UCase(extPasswordTxT.Text)
        custNumberTxT.Text = UCase(custNumberTxT.Text)
        'password
        If Mid(custNumberTxT.Text, 1, 2) = "DA" Then
            EditAccountAuthPassword.Text = custNumberTxT.Text
        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DT" Then
            EditAccountAuthPassword.Text = macAddressTxT.Text
        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            EditAccountAuthPassword.Text = custNumberTxT.Text & extPasswordTxT.Text

        End If

        SaveIniData()
        Panel1.Visible = False

        

        ' Re-enables the launch buttons that Label3_Click disabled while the settings panel was
        ' open.
        Button1.Visible = True
        Button1.Enabled = True
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        If custNumberTxT.Text = "DT12340000" Then
            Button1.Visible = False
        End If
        If custNumberTxT.Text = "DT12340000" Then
            CheckBox1.Enabled = False
        End If
        On Error Resume Next
        ' Saving a DT or DZ number deletes the trial start file, so those accounts leave the
        ' trial.
        If Mid(custNumberTxT.Text, 1, 2) = "DT" Then
            Kill("c:\powerdialer\bin\startdate.ini")
        End If

        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            Kill("c:\powerdialer\bin\startdate.ini")
        End If

    End Sub

    ''' <summary>
    ''' Characters 3 to 6 of the customer number become the host prefix, and characters 7 to 14
    ''' become the user name. For example, "DA12345678" gives host prefix "1234" and user "5678".
    ''' Mid returns an empty string when the start position is past the end, so a short number
    ''' leaves the user fields blank.
    ''' </summary>
    Private Sub custNumberTxT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custNumberTxT.TextChanged


        EditAccountDomain.Text = Mid(custNumberTxT.Text, 3, 4) & ".sip-provider.example"
        EditAccountSIPProxy.Text = Mid(custNumberTxT.Text, 3, 4) & ".sip-provider.example"
        EditAccountUserName.Text = Mid(custNumberTxT.Text, 7, 8)
        EditAccountAuthLogin.Text = Mid(custNumberTxT.Text, 7, 8)

    End Sub

    ''' <summary>
    ''' Any length other than 10 marks the caller ID as unsaved by changing the button caption.
    ''' cidButton_Click sets the caption back after a successful save.
    ''' </summary>
    Private Sub EditAccountDisplayName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditAccountDisplayName.TextChanged
        If Len(EditAccountDisplayName.Text) = 10 Then
            Exit Sub
        End If

        cidButton.Text = "TO SAVE CLICK HERE:"
    End Sub
   
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Form1.Show()
        Form1.Visible = True
    End Sub

    ''' <summary>
    ''' Opens the settings panel and disables the launch buttons until SaveSettingsCmd enables them
    ''' again. The prefix decides what is shown: DT shows the password-copy button, and DZ shows the
    ''' extension-password controls and hides Button5. Nothing here makes Button5 visible again.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

        Panel1.Visible = True
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False


        extpwlb.Visible = False
        extPasswordTxT.Visible = False
        Label16.Visible = False
        copypasswordCmd.Visible = False
        If Mid(custNumberTxT.Text, 1, 2) = "DA" Then
            copypasswordCmd.Visible = False
        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DT" Then
            copypasswordCmd.Visible = True
        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            extpwlb.Visible = True

        End If

        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            extPasswordTxT.Visible = True

        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            Label16.Visible = True

        End If
        If Mid(custNumberTxT.Text, 1, 2) = "DZ" Then
            Button5.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Same newcheck switch as the dialer button: unchecked starts the older list program, checked
    ''' starts the newer one.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'list manager
        On Error Resume Next
        If newcheck.Checked = False Then
            Process.Start("c:\powerdialer\apps\dlb.exe")
        End If
        If newcheck.Checked = False Then Exit Sub
        Process.Start("c:\powerdialer\apps\plm.exe")
    End Sub

    ''' <summary>
    ''' Needs only a non-empty caller ID; cidButton's digit check is not run here.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'cricketdialer 
        If EditAccountDisplayName.Text = "" Then
            Exit Sub
        Else
            On Error Resume Next
            Process.Start("c:\powerdialer\CricketDialer.exe")
            Exit Sub
        End If

        MsgBox("Enter a valid Caller Id Number")
    End Sub

    ''' <summary>
    ''' Has no error handler, so a missing program file raises an exception here, unlike the other
    ''' launch buttons.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'custommer  crm
        Process.Start("c:\powerdialer\apps\cc.exe")


    End Sub

    ''' <summary>
    ''' Opens the address through the shell's default handler for it.
    ''' </summary>
    Private Sub buynowCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buynowCmd.Click

        Dim webAddress As String = "https://www.dialer-store.example/product/dolphin-power-dialing-software"
        Process.Start(webAddress)
    End Sub

    Private Sub PaymentCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentCmd.Click

        Dim webAddress As String = "https://www.dialer-store.example/product/voip-service"
        Process.Start(webAddress)

    End Sub

    Private Sub LegalCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LegalCmd.Click

        Dim webAddress As String = "http://www.dialer-help.example/legal"
        Process.Start(webAddress)
    End Sub

    Private Sub TutorialsCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TutorialsCmd.Click

        Dim webAddress As String = "http://www.dialer-help.example/dolphin-tutorials"
        Process.Start(webAddress)

    End Sub

    Private Sub MoveCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoveCmd.Click

        Dim webAddress As String = "http://www.dialer-help.example/move"
        Process.Start(webAddress)

    End Sub

    ''' <summary>
    ''' Starts the updater and then disposes this form.
    ''' </summary>
    Private Sub UpdateCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateCmd.Click

        On Error Resume Next
        Process.Start("c:\PowerDialer\apps\dolphinupdate.exe")

        Me.Dispose()

    End Sub

    Private Sub SpeedTestCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeedTestCmd.Click

        Dim webAddress As String = "www.speedtest.net/?r=f"
        Process.Start(webAddress)

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

   
    ''' <summary>
    ''' Same newcheck switch: older report program when unchecked, newer one when checked.
    ''' </summary>
    Private Sub ReportCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportCmd.Click
        On Error Resume Next
        If newcheck.Checked = False Then
            Process.Start("c:\powerdialer\apps\drb.exe")
        End If
        If newcheck.Checked = False Then Exit Sub
        Process.Start("c:\PowerDialer\apps\reportLight.exe")

    End Sub

    Private Sub PlayRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlayRecord.Click

        On Error Resume Next
        ' Opens the recorded-messages folder in Explorer.
        Process.Start("explorer.exe", "C:\PowerDialer\messages\")


    End Sub

    Private Sub RecordButtonCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordButtonCmd.Click

        On Error Resume Next
        Process.Start("c:\PowerDialer\apps\recmsg.exe")

    End Sub
    Private Sub ByerUserAgreementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByerUserAgreementToolStripMenuItem.Click

        Dim webAddress As String = "https://www.dialer-store.example/docs/dialer-buyer-agreement.php"
        Process.Start(webAddress)

    End Sub

    Private Sub PingCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PingCmd.Click
        On Error Resume Next
        Process.Start("c:\PowerDialer\bin\pingtest.exe")

    End Sub
    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so setting Checked in LoadIniData does not trigger
    ''' a save; only user clicks save.
    ''' </summary>
    Private Sub CheckBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.Click

        If CheckBox2.Checked = True Then
            Button4.Visible = True
        End If

        If CheckBox2.Checked = False Then
            Button4.Visible = False
        End If
        SaveIniData()
    End Sub

    Private Sub workstationCheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles workstationCheck.CheckedChanged


    End Sub
    ''' <summary>
    ''' Applies only the workstation part of the visibility rules. The SaveIniData call at the end
    ''' reloads and then reapplies the CheckBox1 and CheckBox2 overrides.
    ''' </summary>
    Private Sub workstationCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles workstationCheck.Click
        If workstationCheck.Checked = True Then
            Button4.Visible = False
        End If

        If workstationCheck.Checked = False Then
            Button4.Visible = True
        End If
        If workstationCheck.Checked = True Then
            Button3.Visible = False
        End If

        If workstationCheck.Checked = False Then
            Button3.Visible = True
        End If
        If workstationCheck.Checked = True Then
            Button2.Visible = False
        End If

        If workstationCheck.Checked = False Then
            Button2.Visible = True
        End If
        SaveIniData()


    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Disables itself first so the save runs once per enable.
    ''' </summary>
    Private Sub SaveTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveTimer.Tick
        SaveTimer.Enabled = False

        SaveSettingsCmd.PerformClick()
    End Sub

    ''' <summary>
    ''' custLab is read again by copypasswordCmd, which uses its characters 3 to 6.
    ''' </summary>
    Private Sub cusNumber_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cusNumber.TextChanged
        custLab.Text = cusNumber.Text
    End Sub

    Private Sub loginUserLb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles loginUserLb.Click

    End Sub

  
    Private Sub UserAccountTxT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserAccountTxT.TextChanged
        loginUserLb.Text = UserAccountTxT.Text
    End Sub
    Private Sub audioDevices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles audioDevices.Click

        On Error Resume Next
        ' Opens the Sound control panel on its first tab.
        Shell("rundll32.exe shell32.dll,Control_RunDLL mmsys.cpl,,0", AppWinStyle.MinimizedFocus)

    End Sub

    Private Sub getipPush_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles getipPush.Click

        Dim webAddress As String = "www.ipchicken.com"
        Process.Start(webAddress)


    End Sub

    Private Sub websiteCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles websiteCmd.Click

        On Error Resume Next
        ' Opens the User Account Control settings window.
        Shell("C:\Windows\System32\UserAccountControlSettings.exe", AppWinStyle.MinimizedFocus)

    End Sub

    Private Sub custLab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles custLab.Click

    End Sub

    Private Sub controlCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles controlCmd.Click

        On Error Resume Next
        ' Opens the main Control Panel.
        Shell("rundll32.exe shell32.dll,Control_RunDLL", AppWinStyle.MinimizedFocus)
    End Sub


    ''' <summary>
    ''' Records today's date in MM-dd-yyyy format, which getdate later parses back through DateDiff.
    ''' </summary>
    Private Sub startd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startd.Click
        Dim datetextresult As String

        Dim datevalue As DateTime = DateTime.Now

        datetextresult = ("MM-dd-yyyy")

        TextBox1.Text = datevalue.ToString(datetextresult)
        SaveIniTrial()


    End Sub

    ''' <summary>
    ''' Keeps only ASCII 48 to 57 (the digits 0 to 9) and accepts 10 or more digits whose first
    ''' digit is not "1". For example, "(555) 012-3456" becomes "5550123456" and is saved, while
    ''' "15550123456" is rejected. This check has no upper limit; Button1 caps the raw text at 11
    ''' characters.
    ''' </summary>
    Private Sub cidButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cidButton.Click

        On Error Resume Next

        Dim el As Integer

        Dim i As Integer

        Dim s As String = EditAccountDisplayName.Text

        Dim l As Integer = Len(s)

        Dim u As String = ""

        Dim v As String = ""

        For i = 1 To l

            u = Mid(s, i, 1)

            el = Asc(u)

            If el < 48 Or el > 57 Then u = ""

            v = v + u

        Next

        EditAccountDisplayName.Text = v


        If Len(EditAccountDisplayName.Text) >= 10 And Mid(EditAccountDisplayName.Text, 1, 1) <> "1" Then

            Dim AccFileCID As String = "C:\powerdialer\bin\zoomaccCID.ini"

            WriteINI("Data", "Displayname", EditAccountDisplayName.Text, AccFileCID)
            ' Clearing Modified lets MainForm_MouseEnter reload the saved value again.
            EditAccountDisplayName.Modified = False

            cidButton.Text = "Caller ID:"

            EditAccountDisplayName.BackColor = Color.White

            Exit Sub

        End If

        ' The LightBlue colour set on failure is the signal Button1_Click checks to stop.
        EditAccountDisplayName.Focus()

        EditAccountDisplayName.BackColor = Color.LightBlue

        MsgBox("10 Digits only and 1 is not the first number.")

    End Sub

    ''' <summary>
    ''' Deletes the trial start file and closes the form. On the next start a non-DT/DZ account has
    ''' no start date, so the trial count begins again at day 0.
    ''' </summary>
    Private Sub Label7_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label7.DoubleClick
        'Reset trial db
        On Error Resume Next

        Kill("c:\powerdialer\bin\startdate.ini")


        Me.Dispose()

    End Sub
    Private Sub BuyPhoneListsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyPhoneListsToolStripMenuItem.Click

        Dim webAddress As String = "http://www.phone-lists.example"
        Process.Start(webAddress)
    End Sub

    Private Sub phonelistsCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles phonelistsCmd.Click

        Dim webAddress As String = "http://www.phone-lists.example"
        Process.Start(webAddress)

    End Sub

    Private Sub copypasswordCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copypasswordCmd.Click

        ' For DT accounts, SaveSettingsCmd set the SIP password to this MAC address field, so that
        ' value is what gets copied.
        Clipboard.SetDataObject(macAddressTxT.Text)

        Dim MsgBoxResult As MsgBoxResult
        Dim MsgBoxStyle As MsgBoxStyle
        Dim msg As String
        Dim title As String
        msg = "If you do NOT have a DIY please click No. " & vbNewLine & vbNewLine & "If you have access to your portal click Yes."
        title = "      Your Password has been copied to the clipboard."

        ' The style flags are combined with Or into a single MsgBox style value.
        MsgBoxStyle = vbYesNo Or vbExclamation Or vbQuestion Or vbDefaultButton2

        MsgBoxResult = MsgBox(msg, MsgBoxStyle, title)

        If MsgBoxResult = vbYes Then


            ' Builds the portal host from characters 3 to 6 of the displayed customer number, the
            ' same part custNumberTxT_TextChanged uses for the SIP domain.
            Dim accessnum As String = Mid(custLab.Text, 3, 4)

            Dim webAddress As String = "http://pbx" & accessnum & ".sip-provider.example"

            Process.Start(webAddress)


        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Firewall
        On Error Resume Next
        Shell("RunDll32.exe shell32.dll,Control_RunDLL firewall.cpl", AppWinStyle.MinimizedFocus)
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        Dim AccFileCRM As String = "c:\powerdialer\bin\zoomacc.ini"

        ' Writes the CRM choice at once, apart from the full SaveIniData pass.
        WriteINI("Data", "crmapi", ComboBox1.Text, AccFileCRM)
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        Dim emailfile As String = "c:\powerdialer\bin\zoomacc.ini"

        ' This is the only place the emailapi key is written.
        WriteINI("Data", "emailapi", ComboBox2.Text, emailfile)

    End Sub

    ''' <summary>
    ''' Handles CheckedChanged, so this also fires when LoadIniData sets the box. That nested save
    ''' is why LoadIniData captures newversion beforehand.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        
        If CheckBox1.Checked = True Then
            Button3.Visible = True
        End If

        If CheckBox1.Checked = False Then
            Button3.Visible = False
        End If

        On Error Resume Next
        SaveIniData()

    End Sub

    ''' <summary>
    ''' Saves on every change, including the one LoadIniData makes at its end.
    ''' </summary>
    Private Sub newcheck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles newcheck.CheckedChanged

        SaveIniData()
    End Sub

   
    ''' <summary>
    ''' The password box is disabled while the pointer is over it and is enabled again once the
    ''' pointer moves over the tab page background.
    ''' </summary>
    Private Sub EditAccountAuthPassword_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EditAccountAuthPassword.MouseMove
        EditAccountAuthPassword.Enabled = False
    End Sub
 
    Private Sub TabPage1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseMove


        EditAccountAuthPassword.Enabled = True
    End Sub

    ''' <summary>
    ''' One-shot: downloads the published version text and compares it with the local VerNum.ini
    ''' value. If the download fails, page stays Nothing, which VB treats as equal to "", so the
    ''' handler exits. For example, local "6.0.24" and remote "6.1.0" make the update button offer
    ''' the new version, while a lower remote version keeps "You have the latest version."
    ''' </summary>
    Private Sub checkforupdates_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles checkforupdates.Tick

        checkforupdates.Enabled = False
        On Error Resume Next
        Dim AccFileVER As String = "c:\PowerDialer\bin\VerNum.ini"
        Dim verx As String = ReadINI("System", "Version", AccFileVER)
    
        Dim verURL As String = "http://www.dialer-help.example/downloads/powerseller/pdver.txt"
        Dim WC As System.Net.WebClient = New System.Net.WebClient()
        Dim SR As System.IO.StreamReader = New System.IO.StreamReader(WC.OpenRead(verURL))
        Dim page As String = SR.ReadToEnd
        SR.Close()
        WC.Dispose()
        If page = "" Then Exit Sub

        vernum.Text = page.Trim()
        UpdateCmd.Text = "You have the latest version."
        If verx = vernum.Text Then Exit Sub
        ' An unparsable version string throws here, and On Error Resume Next skips it, leaving the
        ' "latest version" text.
        If New Version(verx) < New Version(vernum.Text) Then
            UpdateCmd.Text = "Download Update Ver. " & vernum.Text
        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        Process.Start("c:\PowerDialer\apps\convert5_6.exe")
    End Sub

    Private Sub extPasswordTxT_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles extPasswordTxT.TextChanged

    End Sub

    Private Sub extpwlb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles extpwlb.Click

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Refreshes the caller ID from its file whenever the pointer enters the form, unless the user
    ''' has typed changes that cidButton_Click has not yet saved.
    ''' </summary>
    Private Sub MainForm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter

        If EditAccountDisplayName.Modified Then Exit Sub
        Dim AccFileCID As String = "c:\powerdialer\bin\zoomaccCID.ini"
        EditAccountDisplayName.Text = ReadINI("Data", "Displayname", AccFileCID)

    End Sub
End Class
