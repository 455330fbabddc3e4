<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.EditAccountDisplayName = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.cidButton = New System.Windows.Forms.Button()
        Me.getdate = New System.Windows.Forms.Button()
        Me.startd = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.loginUserLb = New System.Windows.Forms.Label()
        Me.custLab = New System.Windows.Forms.Label()
        Me.cusNumber = New System.Windows.Forms.TextBox()
        Me.EditAccountAuthLogin = New System.Windows.Forms.TextBox()
        Me.UserAccountTxT = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.extpwlb = New System.Windows.Forms.Label()
        Me.EditAccountAuthPassword = New System.Windows.Forms.TextBox()
        Me.extPasswordTxT = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.copypasswordCmd = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.macAddressTxT = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.EditAccountSIPProxy = New System.Windows.Forms.TextBox()
        Me.EditAccountUserName = New System.Windows.Forms.TextBox()
        Me.EditAccountDomain = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.custNumberTxT = New System.Windows.Forms.TextBox()
        Me.SaveSettingsCmd = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.UpdateCmd = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.RecordButtonCmd = New System.Windows.Forms.Button()
        Me.PlayRecord = New System.Windows.Forms.Button()
        Me.ReportCmd = New System.Windows.Forms.Button()
        Me.controlCmd = New System.Windows.Forms.Button()
        Me.LegalCmd = New System.Windows.Forms.Button()
        Me.audioDevices = New System.Windows.Forms.Button()
        Me.websiteCmd = New System.Windows.Forms.Button()
        Me.MoveCmd = New System.Windows.Forms.Button()
        Me.SpeedTestCmd = New System.Windows.Forms.Button()
        Me.PingCmd = New System.Windows.Forms.Button()
        Me.getipPush = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.newcheck = New System.Windows.Forms.CheckBox()
        Me.phonelistsCmd = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.workstationCheck = New System.Windows.Forms.CheckBox()
        Me.buynowCmd = New System.Windows.Forms.Button()
        Me.PaymentCmd = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TutorialsCmd = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ByerUserAgreementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuyPhoneListsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveTimer = New System.Windows.Forms.Timer(Me.components)
        Me.checkforupdates = New System.Windows.Forms.Timer(Me.components)
        Me.vernum = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(7, 28)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(641, 405)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.EditAccountDisplayName)
        Me.TabPage1.Controls.Add(Me.Button4)
        Me.TabPage1.Controls.Add(Me.cidButton)
        Me.TabPage1.Controls.Add(Me.getdate)
        Me.TabPage1.Controls.Add(Me.startd)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.loginUserLb)
        Me.TabPage1.Controls.Add(Me.custLab)
        Me.TabPage1.Controls.Add(Me.cusNumber)
        Me.TabPage1.Controls.Add(Me.EditAccountAuthLogin)
        Me.TabPage1.Controls.Add(Me.UserAccountTxT)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(633, 376)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Main Menu"
        '
        'EditAccountDisplayName
        '
        Me.EditAccountDisplayName.AcceptsReturn = True
        Me.EditAccountDisplayName.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountDisplayName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountDisplayName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountDisplayName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountDisplayName.Location = New System.Drawing.Point(493, 90)
        Me.EditAccountDisplayName.MaxLength = 0
        Me.EditAccountDisplayName.Name = "EditAccountDisplayName"
        Me.EditAccountDisplayName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountDisplayName.Size = New System.Drawing.Size(123, 22)
        Me.EditAccountDisplayName.TabIndex = 147
        Me.EditAccountDisplayName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(359, 300)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(257, 51)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Dolphin CRM"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'cidButton
        '
        Me.cidButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.cidButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.cidButton.FlatAppearance.BorderSize = 0
        Me.cidButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.cidButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.cidButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cidButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cidButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cidButton.Location = New System.Drawing.Point(348, 88)
        Me.cidButton.Name = "cidButton"
        Me.cidButton.Size = New System.Drawing.Size(139, 22)
        Me.cidButton.TabIndex = 154
        Me.cidButton.Text = "Caller ID:"
        Me.cidButton.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.cidButton.UseVisualStyleBackColor = False
        '
        'getdate
        '
        Me.getdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.getdate.ForeColor = System.Drawing.Color.White
        Me.getdate.Location = New System.Drawing.Point(608, 358)
        Me.getdate.Name = "getdate"
        Me.getdate.Size = New System.Drawing.Size(22, 16)
        Me.getdate.TabIndex = 153
        Me.getdate.UseVisualStyleBackColor = True
        '
        'startd
        '
        Me.startd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startd.ForeColor = System.Drawing.Color.White
        Me.startd.Location = New System.Drawing.Point(576, 358)
        Me.startd.Name = "startd"
        Me.startd.Size = New System.Drawing.Size(23, 16)
        Me.startd.TabIndex = 152
        Me.startd.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(348, 76)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(71, 22)
        Me.TextBox2.TabIndex = 151
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(348, 51)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(71, 22)
        Me.TextBox1.TabIndex = 150
        Me.TextBox1.Visible = False
        '
        'loginUserLb
        '
        Me.loginUserLb.BackColor = System.Drawing.Color.White
        Me.loginUserLb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loginUserLb.ForeColor = System.Drawing.Color.Black
        Me.loginUserLb.Location = New System.Drawing.Point(493, 51)
        Me.loginUserLb.Name = "loginUserLb"
        Me.loginUserLb.Size = New System.Drawing.Size(123, 25)
        Me.loginUserLb.TabIndex = 149
        Me.loginUserLb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'custLab
        '
        Me.custLab.BackColor = System.Drawing.Color.White
        Me.custLab.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custLab.ForeColor = System.Drawing.Color.Black
        Me.custLab.Location = New System.Drawing.Point(496, 20)
        Me.custLab.Name = "custLab"
        Me.custLab.Size = New System.Drawing.Size(120, 25)
        Me.custLab.TabIndex = 148
        Me.custLab.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cusNumber
        '
        Me.cusNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cusNumber.Enabled = False
        Me.cusNumber.Location = New System.Drawing.Point(319, 141)
        Me.cusNumber.Name = "cusNumber"
        Me.cusNumber.Size = New System.Drawing.Size(33, 22)
        Me.cusNumber.TabIndex = 10
        Me.cusNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cusNumber.Visible = False
        '
        'EditAccountAuthLogin
        '
        Me.EditAccountAuthLogin.AcceptsReturn = True
        Me.EditAccountAuthLogin.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountAuthLogin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountAuthLogin.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountAuthLogin.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountAuthLogin.Location = New System.Drawing.Point(319, 196)
        Me.EditAccountAuthLogin.MaxLength = 0
        Me.EditAccountAuthLogin.Name = "EditAccountAuthLogin"
        Me.EditAccountAuthLogin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountAuthLogin.Size = New System.Drawing.Size(33, 21)
        Me.EditAccountAuthLogin.TabIndex = 144
        Me.EditAccountAuthLogin.Visible = False
        '
        'UserAccountTxT
        '
        Me.UserAccountTxT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserAccountTxT.Enabled = False
        Me.UserAccountTxT.Location = New System.Drawing.Point(319, 169)
        Me.UserAccountTxT.Name = "UserAccountTxT"
        Me.UserAccountTxT.Size = New System.Drawing.Size(33, 22)
        Me.UserAccountTxT.TabIndex = 9
        Me.UserAccountTxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.UserAccountTxT.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.extpwlb)
        Me.Panel1.Controls.Add(Me.EditAccountAuthPassword)
        Me.Panel1.Controls.Add(Me.extPasswordTxT)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.copypasswordCmd)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.macAddressTxT)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.EditAccountSIPProxy)
        Me.Panel1.Controls.Add(Me.EditAccountUserName)
        Me.Panel1.Controls.Add(Me.EditAccountDomain)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.custNumberTxT)
        Me.Panel1.Controls.Add(Me.SaveSettingsCmd)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(327, 359)
        Me.Panel1.TabIndex = 8
        Me.Panel1.Visible = False
        '
        'extpwlb
        '
        Me.extpwlb.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extpwlb.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.extpwlb.Location = New System.Drawing.Point(206, 159)
        Me.extpwlb.Name = "extpwlb"
        Me.extpwlb.Size = New System.Drawing.Size(100, 15)
        Me.extpwlb.TabIndex = 155
        Me.extpwlb.Text = "Ext. Password:"
        Me.extpwlb.Visible = False
        '
        'EditAccountAuthPassword
        '
        Me.EditAccountAuthPassword.AcceptsReturn = True
        Me.EditAccountAuthPassword.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountAuthPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountAuthPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountAuthPassword.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountAuthPassword.Location = New System.Drawing.Point(23, 177)
        Me.EditAccountAuthPassword.MaxLength = 0
        Me.EditAccountAuthPassword.Name = "EditAccountAuthPassword"
        Me.EditAccountAuthPassword.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountAuthPassword.Size = New System.Drawing.Size(162, 22)
        Me.EditAccountAuthPassword.TabIndex = 148
        Me.EditAccountAuthPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'extPasswordTxT
        '
        Me.extPasswordTxT.AcceptsReturn = True
        Me.extPasswordTxT.BackColor = System.Drawing.SystemColors.Window
        Me.extPasswordTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.extPasswordTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extPasswordTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.extPasswordTxT.Location = New System.Drawing.Point(219, 177)
        Me.extPasswordTxT.MaxLength = 5
        Me.extPasswordTxT.Name = "extPasswordTxT"
        Me.extPasswordTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.extPasswordTxT.Size = New System.Drawing.Size(70, 22)
        Me.extPasswordTxT.TabIndex = 153
        Me.extPasswordTxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.extPasswordTxT.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.Location = New System.Drawing.Point(191, 177)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(22, 18)
        Me.Label16.TabIndex = 154
        Me.Label16.Text = "------"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label16.Visible = False
        '
        'copypasswordCmd
        '
        Me.copypasswordCmd.BackColor = System.Drawing.Color.White
        Me.copypasswordCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.copypasswordCmd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.copypasswordCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.copypasswordCmd.Location = New System.Drawing.Point(66, 215)
        Me.copypasswordCmd.Name = "copypasswordCmd"
        Me.copypasswordCmd.Size = New System.Drawing.Size(211, 32)
        Me.copypasswordCmd.TabIndex = 152
        Me.copypasswordCmd.Text = "If you have a DIY click here."
        Me.copypasswordCmd.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(54, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 15)
        Me.Label6.TabIndex = 151
        Me.Label6.Text = "Password:"
        '
        'macAddressTxT
        '
        Me.macAddressTxT.AcceptsReturn = True
        Me.macAddressTxT.BackColor = System.Drawing.SystemColors.Window
        Me.macAddressTxT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.macAddressTxT.Enabled = False
        Me.macAddressTxT.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.macAddressTxT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.macAddressTxT.Location = New System.Drawing.Point(83, 135)
        Me.macAddressTxT.MaxLength = 0
        Me.macAddressTxT.Name = "macAddressTxT"
        Me.macAddressTxT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.macAddressTxT.Size = New System.Drawing.Size(168, 21)
        Me.macAddressTxT.TabIndex = 150
        Me.macAddressTxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.macAddressTxT.Visible = False
        '
        'Button5
        '
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button5.Location = New System.Drawing.Point(3, 320)
        Me.Button5.Name = "Button5"
        Me.Button5.Padding = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Button5.Size = New System.Drawing.Size(41, 37)
        Me.Button5.TabIndex = 149
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'EditAccountSIPProxy
        '
        Me.EditAccountSIPProxy.AcceptsReturn = True
        Me.EditAccountSIPProxy.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountSIPProxy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountSIPProxy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountSIPProxy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountSIPProxy.Location = New System.Drawing.Point(268, 279)
        Me.EditAccountSIPProxy.MaxLength = 0
        Me.EditAccountSIPProxy.Name = "EditAccountSIPProxy"
        Me.EditAccountSIPProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountSIPProxy.Size = New System.Drawing.Size(47, 21)
        Me.EditAccountSIPProxy.TabIndex = 146
        Me.EditAccountSIPProxy.Visible = False
        '
        'EditAccountUserName
        '
        Me.EditAccountUserName.AcceptsReturn = True
        Me.EditAccountUserName.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountUserName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountUserName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountUserName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountUserName.Location = New System.Drawing.Point(268, 302)
        Me.EditAccountUserName.MaxLength = 0
        Me.EditAccountUserName.Name = "EditAccountUserName"
        Me.EditAccountUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountUserName.Size = New System.Drawing.Size(47, 21)
        Me.EditAccountUserName.TabIndex = 143
        Me.EditAccountUserName.Visible = False
        '
        'EditAccountDomain
        '
        Me.EditAccountDomain.AcceptsReturn = True
        Me.EditAccountDomain.BackColor = System.Drawing.SystemColors.Window
        Me.EditAccountDomain.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditAccountDomain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditAccountDomain.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditAccountDomain.Location = New System.Drawing.Point(268, 329)
        Me.EditAccountDomain.MaxLength = 0
        Me.EditAccountDomain.Name = "EditAccountDomain"
        Me.EditAccountDomain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditAccountDomain.Size = New System.Drawing.Size(47, 21)
        Me.EditAccountDomain.TabIndex = 145
        Me.EditAccountDomain.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(100, 255)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 19)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Customer Number:"
        '
        'custNumberTxT
        '
        Me.custNumberTxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.custNumberTxT.Location = New System.Drawing.Point(83, 277)
        Me.custNumberTxT.Name = "custNumberTxT"
        Me.custNumberTxT.Size = New System.Drawing.Size(168, 22)
        Me.custNumberTxT.TabIndex = 8
        Me.custNumberTxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SaveSettingsCmd
        '
        Me.SaveSettingsCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveSettingsCmd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.SaveSettingsCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveSettingsCmd.Location = New System.Drawing.Point(83, 312)
        Me.SaveSettingsCmd.Name = "SaveSettingsCmd"
        Me.SaveSettingsCmd.Size = New System.Drawing.Size(168, 32)
        Me.SaveSettingsCmd.TabIndex = 7
        Me.SaveSettingsCmd.Text = "Save and Hide"
        Me.SaveSettingsCmd.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(321, 132)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(345, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 25)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Customer Number:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(428, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 25)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "User:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Location = New System.Drawing.Point(7, 6)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(301, 357)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Transparent
        Me.Button3.Location = New System.Drawing.Point(359, 241)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(257, 51)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Click Dialer"
        Me.Button3.UseVisualStyleBackColor = False
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(359, 182)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(257, 51)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "List Manager"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(359, 123)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(257, 51)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Power Dialer"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage2.Size = New System.Drawing.Size(633, 376)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Reports-Update-Tools"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Controls.Add(Me.Button7)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Controls.Add(Me.UpdateCmd)
        Me.Panel3.Controls.Add(Me.CheckBox1)
        Me.Panel3.Controls.Add(Me.RecordButtonCmd)
        Me.Panel3.Controls.Add(Me.PlayRecord)
        Me.Panel3.Controls.Add(Me.ReportCmd)
        Me.Panel3.Controls.Add(Me.controlCmd)
        Me.Panel3.Controls.Add(Me.LegalCmd)
        Me.Panel3.Controls.Add(Me.audioDevices)
        Me.Panel3.Controls.Add(Me.websiteCmd)
        Me.Panel3.Controls.Add(Me.MoveCmd)
        Me.Panel3.Controls.Add(Me.SpeedTestCmd)
        Me.Panel3.Controls.Add(Me.PingCmd)
        Me.Panel3.Controls.Add(Me.getipPush)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Location = New System.Drawing.Point(10, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(616, 363)
        Me.Panel3.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Transparent
        Me.Button7.Location = New System.Drawing.Point(457, 300)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(156, 58)
        Me.Button7.TabIndex = 168
        Me.Button7.Text = "Convert 5-6"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(152, 243)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(147, 52)
        Me.Button6.TabIndex = 167
        Me.Button6.Text = "Firewall"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'UpdateCmd
        '
        Me.UpdateCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.UpdateCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UpdateCmd.FlatAppearance.BorderSize = 0
        Me.UpdateCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.UpdateCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.UpdateCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateCmd.ForeColor = System.Drawing.Color.White
        Me.UpdateCmd.Location = New System.Drawing.Point(305, 3)
        Me.UpdateCmd.Name = "UpdateCmd"
        Me.UpdateCmd.Size = New System.Drawing.Size(308, 56)
        Me.UpdateCmd.TabIndex = 11
        Me.UpdateCmd.Text = "Download Update"
        Me.UpdateCmd.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.White
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(19, 323)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(123, 20)
        Me.CheckBox1.TabIndex = 166
        Me.CheckBox1.Text = "Use Click Dialer"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'RecordButtonCmd
        '
        Me.RecordButtonCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.RecordButtonCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RecordButtonCmd.FlatAppearance.BorderSize = 0
        Me.RecordButtonCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.RecordButtonCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RecordButtonCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordButtonCmd.ForeColor = System.Drawing.Color.Transparent
        Me.RecordButtonCmd.Location = New System.Drawing.Point(305, 300)
        Me.RecordButtonCmd.Name = "RecordButtonCmd"
        Me.RecordButtonCmd.Size = New System.Drawing.Size(146, 58)
        Me.RecordButtonCmd.TabIndex = 8
        Me.RecordButtonCmd.Text = "Record Msg 1-2-3"
        Me.RecordButtonCmd.UseVisualStyleBackColor = False
        '
        'PlayRecord
        '
        Me.PlayRecord.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.PlayRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayRecord.FlatAppearance.BorderSize = 0
        Me.PlayRecord.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PlayRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PlayRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayRecord.ForeColor = System.Drawing.Color.White
        Me.PlayRecord.Location = New System.Drawing.Point(305, 243)
        Me.PlayRecord.Name = "PlayRecord"
        Me.PlayRecord.Size = New System.Drawing.Size(308, 52)
        Me.PlayRecord.TabIndex = 7
        Me.PlayRecord.Text = "Recorded Calls"
        Me.PlayRecord.UseVisualStyleBackColor = False
        '
        'ReportCmd
        '
        Me.ReportCmd.AllowDrop = True
        Me.ReportCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ReportCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReportCmd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ReportCmd.FlatAppearance.BorderSize = 0
        Me.ReportCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.ReportCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.ReportCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReportCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportCmd.ForeColor = System.Drawing.Color.White
        Me.ReportCmd.Location = New System.Drawing.Point(3, 3)
        Me.ReportCmd.Name = "ReportCmd"
        Me.ReportCmd.Size = New System.Drawing.Size(296, 56)
        Me.ReportCmd.TabIndex = 6
        Me.ReportCmd.Text = "Report Builder"
        Me.ReportCmd.UseVisualStyleBackColor = False
        '
        'controlCmd
        '
        Me.controlCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.controlCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.controlCmd.FlatAppearance.BorderSize = 0
        Me.controlCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.controlCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.controlCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.controlCmd.Location = New System.Drawing.Point(305, 124)
        Me.controlCmd.Name = "controlCmd"
        Me.controlCmd.Size = New System.Drawing.Size(308, 56)
        Me.controlCmd.TabIndex = 165
        Me.controlCmd.Text = "Control Panel"
        Me.controlCmd.UseVisualStyleBackColor = False
        '
        'LegalCmd
        '
        Me.LegalCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.LegalCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LegalCmd.FlatAppearance.BorderSize = 0
        Me.LegalCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.LegalCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LegalCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LegalCmd.ForeColor = System.Drawing.Color.White
        Me.LegalCmd.Location = New System.Drawing.Point(152, 301)
        Me.LegalCmd.Name = "LegalCmd"
        Me.LegalCmd.Size = New System.Drawing.Size(147, 57)
        Me.LegalCmd.TabIndex = 7
        Me.LegalCmd.Text = "Legal Info"
        Me.LegalCmd.UseVisualStyleBackColor = False
        '
        'audioDevices
        '
        Me.audioDevices.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.audioDevices.Cursor = System.Windows.Forms.Cursors.Hand
        Me.audioDevices.FlatAppearance.BorderSize = 0
        Me.audioDevices.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.audioDevices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.audioDevices.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.audioDevices.Location = New System.Drawing.Point(305, 185)
        Me.audioDevices.Name = "audioDevices"
        Me.audioDevices.Size = New System.Drawing.Size(308, 52)
        Me.audioDevices.TabIndex = 16
        Me.audioDevices.Text = "Audio Devices"
        Me.audioDevices.UseVisualStyleBackColor = False
        '
        'websiteCmd
        '
        Me.websiteCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.websiteCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.websiteCmd.FlatAppearance.BorderSize = 0
        Me.websiteCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.websiteCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.websiteCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.websiteCmd.Location = New System.Drawing.Point(3, 243)
        Me.websiteCmd.Name = "websiteCmd"
        Me.websiteCmd.Size = New System.Drawing.Size(143, 52)
        Me.websiteCmd.TabIndex = 164
        Me.websiteCmd.Text = "UAC"
        Me.websiteCmd.UseVisualStyleBackColor = False
        '
        'MoveCmd
        '
        Me.MoveCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.MoveCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MoveCmd.FlatAppearance.BorderSize = 0
        Me.MoveCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.MoveCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MoveCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MoveCmd.ForeColor = System.Drawing.Color.White
        Me.MoveCmd.Location = New System.Drawing.Point(305, 65)
        Me.MoveCmd.Name = "MoveCmd"
        Me.MoveCmd.Size = New System.Drawing.Size(308, 53)
        Me.MoveCmd.TabIndex = 10
        Me.MoveCmd.Text = "Move/Reinstall Dolphin"
        Me.MoveCmd.UseVisualStyleBackColor = False
        '
        'SpeedTestCmd
        '
        Me.SpeedTestCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.SpeedTestCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SpeedTestCmd.FlatAppearance.BorderSize = 0
        Me.SpeedTestCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.SpeedTestCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SpeedTestCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SpeedTestCmd.ForeColor = System.Drawing.Color.White
        Me.SpeedTestCmd.Location = New System.Drawing.Point(3, 65)
        Me.SpeedTestCmd.Name = "SpeedTestCmd"
        Me.SpeedTestCmd.Size = New System.Drawing.Size(296, 53)
        Me.SpeedTestCmd.TabIndex = 12
        Me.SpeedTestCmd.Text = "Speed Test"
        Me.SpeedTestCmd.UseVisualStyleBackColor = False
        '
        'PingCmd
        '
        Me.PingCmd.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.PingCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PingCmd.FlatAppearance.BorderSize = 0
        Me.PingCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.PingCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PingCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PingCmd.ForeColor = System.Drawing.Color.White
        Me.PingCmd.Location = New System.Drawing.Point(3, 124)
        Me.PingCmd.Name = "PingCmd"
        Me.PingCmd.Size = New System.Drawing.Size(296, 55)
        Me.PingCmd.TabIndex = 13
        Me.PingCmd.Text = "Ping Test"
        Me.PingCmd.UseVisualStyleBackColor = False
        '
        'getipPush
        '
        Me.getipPush.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.getipPush.Cursor = System.Windows.Forms.Cursors.Hand
        Me.getipPush.FlatAppearance.BorderSize = 0
        Me.getipPush.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(24, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.getipPush.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.getipPush.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.getipPush.Location = New System.Drawing.Point(3, 185)
        Me.getipPush.Name = "getipPush"
        Me.getipPush.Size = New System.Drawing.Size(296, 52)
        Me.getipPush.TabIndex = 17
        Me.getipPush.Text = "Get Your IP"
        Me.getipPush.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel4)
        Me.TabPage3.Controls.Add(Me.Panel2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(633, 376)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "          Help          "
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel5.Controls.Add(Me.newcheck)
        Me.Panel5.Controls.Add(Me.phonelistsCmd)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.workstationCheck)
        Me.Panel5.Controls.Add(Me.buynowCmd)
        Me.Panel5.Controls.Add(Me.PaymentCmd)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel5.Location = New System.Drawing.Point(4, 270)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(619, 97)
        Me.Panel5.TabIndex = 16
        '
        'newcheck
        '
        Me.newcheck.AutoSize = True
        Me.newcheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.newcheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.newcheck.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newcheck.ForeColor = System.Drawing.Color.Black
        Me.newcheck.Location = New System.Drawing.Point(516, 19)
        Me.newcheck.Name = "newcheck"
        Me.newcheck.Size = New System.Drawing.Size(55, 17)
        Me.newcheck.TabIndex = 168
        Me.newcheck.Text = "Ver. 5"
        Me.newcheck.UseVisualStyleBackColor = False
        Me.newcheck.Visible = False
        '
        'phonelistsCmd
        '
        Me.phonelistsCmd.BackColor = System.Drawing.Color.White
        Me.phonelistsCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.phonelistsCmd.FlatAppearance.BorderSize = 0
        Me.phonelistsCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.phonelistsCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.phonelistsCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.phonelistsCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.phonelistsCmd.ForeColor = System.Drawing.Color.Black
        Me.phonelistsCmd.Location = New System.Drawing.Point(427, 55)
        Me.phonelistsCmd.Name = "phonelistsCmd"
        Me.phonelistsCmd.Size = New System.Drawing.Size(177, 29)
        Me.phonelistsCmd.TabIndex = 7
        Me.phonelistsCmd.Text = "Buy Phone Lists"
        Me.phonelistsCmd.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(154, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(313, 25)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "PURCHASES and PAYMENTS:"
        '
        'workstationCheck
        '
        Me.workstationCheck.AutoSize = True
        Me.workstationCheck.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.workstationCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.workstationCheck.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.workstationCheck.ForeColor = System.Drawing.Color.Black
        Me.workstationCheck.Location = New System.Drawing.Point(30, 19)
        Me.workstationCheck.Name = "workstationCheck"
        Me.workstationCheck.Size = New System.Drawing.Size(94, 17)
        Me.workstationCheck.TabIndex = 14
        Me.workstationCheck.Text = "Workstation"
        Me.workstationCheck.UseVisualStyleBackColor = False
        Me.workstationCheck.Visible = False
        '
        'buynowCmd
        '
        Me.buynowCmd.BackColor = System.Drawing.Color.White
        Me.buynowCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buynowCmd.FlatAppearance.BorderSize = 0
        Me.buynowCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.buynowCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.buynowCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buynowCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buynowCmd.ForeColor = System.Drawing.Color.Black
        Me.buynowCmd.Location = New System.Drawing.Point(13, 55)
        Me.buynowCmd.Name = "buynowCmd"
        Me.buynowCmd.Size = New System.Drawing.Size(176, 29)
        Me.buynowCmd.TabIndex = 5
        Me.buynowCmd.Text = "Buy Dolphin"
        Me.buynowCmd.UseVisualStyleBackColor = False
        '
        'PaymentCmd
        '
        Me.PaymentCmd.BackColor = System.Drawing.Color.White
        Me.PaymentCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PaymentCmd.FlatAppearance.BorderSize = 0
        Me.PaymentCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.PaymentCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.PaymentCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PaymentCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentCmd.ForeColor = System.Drawing.Color.Black
        Me.PaymentCmd.Location = New System.Drawing.Point(220, 55)
        Me.PaymentCmd.Name = "PaymentCmd"
        Me.PaymentCmd.Size = New System.Drawing.Size(177, 29)
        Me.PaymentCmd.TabIndex = 6
        Me.PaymentCmd.Text = "Monthly Payment"
        Me.PaymentCmd.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.ComboBox2)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.ComboBox1)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.TutorialsCmd)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel4.Location = New System.Drawing.Point(4, 166)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(619, 97)
        Me.Panel4.TabIndex = 15
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(215, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 25)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = "Email Post:"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(220, 58)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(177, 24)
        Me.ComboBox2.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(423, 28)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 25)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "CRM Post To List:"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(427, 58)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(177, 24)
        Me.ComboBox1.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(37, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(132, 25)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "SELF HELP:"
        '
        'TutorialsCmd
        '
        Me.TutorialsCmd.BackColor = System.Drawing.Color.White
        Me.TutorialsCmd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TutorialsCmd.FlatAppearance.BorderSize = 0
        Me.TutorialsCmd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.TutorialsCmd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.TutorialsCmd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TutorialsCmd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TutorialsCmd.ForeColor = System.Drawing.Color.Black
        Me.TutorialsCmd.Location = New System.Drawing.Point(13, 55)
        Me.TutorialsCmd.Name = "TutorialsCmd"
        Me.TutorialsCmd.Size = New System.Drawing.Size(177, 29)
        Me.TutorialsCmd.TabIndex = 9
        Me.TutorialsCmd.Text = "Video Tutorials"
        Me.TutorialsCmd.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(149, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel2.Location = New System.Drawing.Point(4, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(619, 152)
        Me.Panel2.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(142, 122)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(330, 18)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Sales Tel: 800-555-0100 or 972-555-0101"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(108, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(394, 18)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Technical Support E-mail: help@dialer-help.example"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(97, 83)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(420, 26)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Technical Support Tel: 866-555-0102 or 972-555-0103"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(209, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(188, 22)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "(except major holidays)"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(97, 33)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(420, 28)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Monday - Friday from 8:30 am to 5:30 pm Central Time"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(236, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 27)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "LIVE HELP:"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.White
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(669, 322)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(185, 17)
        Me.CheckBox2.TabIndex = 15
        Me.CheckBox2.Text = "Use Customer Communicator"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ByerUserAgreementToolStripMenuItem, Me.BuyPhoneListsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(655, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShowShortcutKeys = False
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(86, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ByerUserAgreementToolStripMenuItem
        '
        Me.ByerUserAgreementToolStripMenuItem.Name = "ByerUserAgreementToolStripMenuItem"
        Me.ByerUserAgreementToolStripMenuItem.Size = New System.Drawing.Size(139, 20)
        Me.ByerUserAgreementToolStripMenuItem.Text = "Buyer/User Agreement"
        '
        'BuyPhoneListsToolStripMenuItem
        '
        Me.BuyPhoneListsToolStripMenuItem.Name = "BuyPhoneListsToolStripMenuItem"
        Me.BuyPhoneListsToolStripMenuItem.Size = New System.Drawing.Size(102, 20)
        Me.BuyPhoneListsToolStripMenuItem.Text = "Buy Phone Lists"
        '
        'SaveTimer
        '
        Me.SaveTimer.Interval = 1000
        '
        'checkforupdates
        '
        Me.checkforupdates.Enabled = True
        Me.checkforupdates.Interval = 5000
        '
        'vernum
        '
        Me.vernum.Location = New System.Drawing.Point(698, 253)
        Me.vernum.Name = "vernum"
        Me.vernum.Size = New System.Drawing.Size(71, 20)
        Me.vernum.TabIndex = 151
        Me.vernum.Visible = False
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(655, 441)
        Me.Controls.Add(Me.vernum)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "The Power Seller Main Menu                                 Ver.6.0.24"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ByerUserAgreementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cusNumber As System.Windows.Forms.TextBox
    Friend WithEvents UserAccountTxT As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents custNumberTxT As System.Windows.Forms.TextBox
    Friend WithEvents SaveSettingsCmd As System.Windows.Forms.Button
    Public WithEvents EditAccountSIPProxy As System.Windows.Forms.TextBox
    Public WithEvents EditAccountUserName As System.Windows.Forms.TextBox
    Public WithEvents EditAccountDomain As System.Windows.Forms.TextBox
    Public WithEvents EditAccountAuthLogin As System.Windows.Forms.TextBox
    Public WithEvents EditAccountDisplayName As System.Windows.Forms.TextBox
    Public WithEvents EditAccountAuthPassword As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents buynowCmd As System.Windows.Forms.Button
    Friend WithEvents SpeedTestCmd As System.Windows.Forms.Button
    Friend WithEvents UpdateCmd As System.Windows.Forms.Button
    Friend WithEvents MoveCmd As System.Windows.Forms.Button
    Friend WithEvents TutorialsCmd As System.Windows.Forms.Button
    Friend WithEvents LegalCmd As System.Windows.Forms.Button
    Friend WithEvents PaymentCmd As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RecordButtonCmd As System.Windows.Forms.Button
    Friend WithEvents PlayRecord As System.Windows.Forms.Button
    Friend WithEvents ReportCmd As System.Windows.Forms.Button
    Friend WithEvents PingCmd As System.Windows.Forms.Button
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents workstationCheck As System.Windows.Forms.CheckBox
    Public WithEvents macAddressTxT As System.Windows.Forms.TextBox
    Friend WithEvents SaveTimer As System.Windows.Forms.Timer
    Friend WithEvents custLab As System.Windows.Forms.Label
    Friend WithEvents loginUserLb As System.Windows.Forms.Label
    Friend WithEvents audioDevices As System.Windows.Forms.Button
    Friend WithEvents getipPush As System.Windows.Forms.Button
    Friend WithEvents websiteCmd As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents controlCmd As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents getdate As System.Windows.Forms.Button
    Friend WithEvents startd As System.Windows.Forms.Button
    Friend WithEvents cidButton As System.Windows.Forms.Button
    Friend WithEvents BuyPhoneListsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents phonelistsCmd As System.Windows.Forms.Button
    Friend WithEvents copypasswordCmd As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents newcheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents checkforupdates As System.Windows.Forms.Timer
    Friend WithEvents vernum As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents extPasswordTxT As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents extpwlb As System.Windows.Forms.Label
End Class
