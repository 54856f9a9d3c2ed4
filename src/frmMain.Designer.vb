<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.AccountUsernameBan = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.AccountSearchUsername = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.MD5Encrypt = New System.Windows.Forms.Button()
        Me.MD5Text = New System.Windows.Forms.TextBox()
        Me.MD5Encrypted = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.infoAccountPassword = New System.Windows.Forms.TextBox()
        Me.AccountCounter = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ListBoxAccounts = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.infoAccountUsername = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SendQuery = New System.Windows.Forms.TextBox()
        Me.SendQueryToDatabase = New System.Windows.Forms.Button()
        Me.usingChronicle = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ConnectUsername = New System.Windows.Forms.Label()
        Me.ConnectPassword = New System.Windows.Forms.Label()
        Me.ConnectDatabase = New System.Windows.Forms.Label()
        Me.ConnectIP = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AccountsNeverUsedmath = New System.Windows.Forms.Label()
        Me.infoAccountsCreated = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.infoPlayersOnline = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.label353 = New System.Windows.Forms.Label()
        Me.ArmorSex = New System.Windows.Forms.TextBox()
        Me.label352 = New System.Windows.Forms.Label()
        Me.ArmorClasses = New System.Windows.Forms.TextBox()
        Me.label351 = New System.Windows.Forms.Label()
        Me.ArmorRaces = New System.Windows.Forms.TextBox()
        Me.label179 = New System.Windows.Forms.Label()
        Me.label178 = New System.Windows.Forms.Label()
        Me.label177 = New System.Windows.Forms.Label()
        Me.label176 = New System.Windows.Forms.Label()
        Me.label175 = New System.Windows.Forms.Label()
        Me.label174 = New System.Windows.Forms.Label()
        Me.label173 = New System.Windows.Forms.Label()
        Me.label172 = New System.Windows.Forms.Label()
        Me.label171 = New System.Windows.Forms.Label()
        Me.label170 = New System.Windows.Forms.Label()
        Me.label169 = New System.Windows.Forms.Label()
        Me.label168 = New System.Windows.Forms.Label()
        Me.label167 = New System.Windows.Forms.Label()
        Me.label166 = New System.Windows.Forms.Label()
        Me.label165 = New System.Windows.Forms.Label()
        Me.label142 = New System.Windows.Forms.Label()
        Me.label140 = New System.Windows.Forms.Label()
        Me.label136 = New System.Windows.Forms.Label()
        Me.label135 = New System.Windows.Forms.Label()
        Me.ArmorTrade = New System.Windows.Forms.ComboBox()
        Me.ArmorDestroy = New System.Windows.Forms.ComboBox()
        Me.ArmorDrop = New System.Windows.Forms.ComboBox()
        Me.ArmorSell = New System.Windows.Forms.ComboBox()
        Me.ArmorCrystal = New System.Windows.Forms.TextBox()
        Me.ArmorPrice = New System.Windows.Forms.TextBox()
        Me.ArmorMP = New System.Windows.Forms.TextBox()
        Me.ArmorMDef = New System.Windows.Forms.TextBox()
        Me.ArmorPDef = New System.Windows.Forms.TextBox()
        Me.ArmorDuration = New System.Windows.Forms.TextBox()
        Me.ArmorAvoid = New System.Windows.Forms.TextBox()
        Me.ArmorGrade = New System.Windows.Forms.ComboBox()
        Me.ArmorMaterial = New System.Windows.Forms.ComboBox()
        Me.ArmorWeight = New System.Windows.Forms.TextBox()
        Me.ArmorType = New System.Windows.Forms.ComboBox()
        Me.ArmorCrystalliz = New System.Windows.Forms.ComboBox()
        Me.ArmorBodyPart = New System.Windows.Forms.ComboBox()
        Me.ArmorName = New System.Windows.Forms.TextBox()
        Me.ArmorID = New System.Windows.Forms.TextBox()
        Me.ArmorCounter = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(2, 46)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(783, 544)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.AccountSearchUsername)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.MD5Encrypt)
        Me.TabPage1.Controls.Add(Me.MD5Text)
        Me.TabPage1.Controls.Add(Me.MD5Encrypted)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.infoAccountPassword)
        Me.TabPage1.Controls.Add(Me.AccountCounter)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.ListBoxAccounts)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.infoAccountUsername)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(775, 518)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Account"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AccountUsernameBan)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Location = New System.Drawing.Point(165, 127)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(125, 112)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Change Accesslevel"
        '
        'AccountUsernameBan
        '
        Me.AccountUsernameBan.Location = New System.Drawing.Point(11, 21)
        Me.AccountUsernameBan.Name = "AccountUsernameBan"
        Me.AccountUsernameBan.Size = New System.Drawing.Size(103, 23)
        Me.AccountUsernameBan.TabIndex = 17
        Me.AccountUsernameBan.Text = "Ban Username"
        Me.AccountUsernameBan.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(11, 79)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(103, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "GM Permissions"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(11, 50)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(103, 23)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Unban Username"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'AccountSearchUsername
        '
        Me.AccountSearchUsername.Location = New System.Drawing.Point(152, 78)
        Me.AccountSearchUsername.Name = "AccountSearchUsername"
        Me.AccountSearchUsername.Size = New System.Drawing.Size(150, 20)
        Me.AccountSearchUsername.TabIndex = 16
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(165, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Search for Username"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(228, 408)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(129, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "New Encrypted Password"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(256, 338)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "New Password"
        '
        'MD5Encrypt
        '
        Me.MD5Encrypt.Location = New System.Drawing.Point(251, 380)
        Me.MD5Encrypt.Name = "MD5Encrypt"
        Me.MD5Encrypt.Size = New System.Drawing.Size(90, 23)
        Me.MD5Encrypt.TabIndex = 12
        Me.MD5Encrypt.Text = "MD5 Encrypt"
        Me.MD5Encrypt.UseVisualStyleBackColor = True
        '
        'MD5Text
        '
        Me.MD5Text.Location = New System.Drawing.Point(165, 354)
        Me.MD5Text.Name = "MD5Text"
        Me.MD5Text.Size = New System.Drawing.Size(251, 20)
        Me.MD5Text.TabIndex = 11
        '
        'MD5Encrypted
        '
        Me.MD5Encrypted.Location = New System.Drawing.Point(165, 424)
        Me.MD5Encrypted.Name = "MD5Encrypted"
        Me.MD5Encrypted.Size = New System.Drawing.Size(251, 20)
        Me.MD5Encrypted.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(493, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Access Level"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(450, 143)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(150, 20)
        Me.TextBox3.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(504, 192)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Password"
        '
        'infoAccountPassword
        '
        Me.infoAccountPassword.Location = New System.Drawing.Point(402, 208)
        Me.infoAccountPassword.Name = "infoAccountPassword"
        Me.infoAccountPassword.Size = New System.Drawing.Size(251, 20)
        Me.infoAccountPassword.TabIndex = 6
        '
        'AccountCounter
        '
        Me.AccountCounter.AutoSize = True
        Me.AccountCounter.Location = New System.Drawing.Point(107, 22)
        Me.AccountCounter.Name = "AccountCounter"
        Me.AccountCounter.Size = New System.Drawing.Size(34, 13)
        Me.AccountCounter.TabIndex = 5
        Me.AccountCounter.Text = "         "
        Me.AccountCounter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Loaded Accounts:"
        '
        'ListBoxAccounts
        '
        Me.ListBoxAccounts.FormattingEnabled = True
        Me.ListBoxAccounts.Location = New System.Drawing.Point(18, 36)
        Me.ListBoxAccounts.Name = "ListBoxAccounts"
        Me.ListBoxAccounts.Size = New System.Drawing.Size(128, 407)
        Me.ListBoxAccounts.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(500, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Username"
        '
        'infoAccountUsername
        '
        Me.infoAccountUsername.Location = New System.Drawing.Point(450, 62)
        Me.infoAccountUsername.Name = "infoAccountUsername"
        Me.infoAccountUsername.Size = New System.Drawing.Size(150, 20)
        Me.infoAccountUsername.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.usingChronicle)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.ConnectUsername)
        Me.TabPage2.Controls.Add(Me.ConnectPassword)
        Me.TabPage2.Controls.Add(Me.ConnectDatabase)
        Me.TabPage2.Controls.Add(Me.ConnectIP)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.AccountsNeverUsedmath)
        Me.TabPage2.Controls.Add(Me.infoAccountsCreated)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.infoPlayersOnline)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(727, 460)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Database Information"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SendQuery)
        Me.GroupBox2.Controls.Add(Me.SendQueryToDatabase)
        Me.GroupBox2.Location = New System.Drawing.Point(108, 410)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(612, 47)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Send Query to Database"
        '
        'SendQuery
        '
        Me.SendQuery.Location = New System.Drawing.Point(7, 20)
        Me.SendQuery.MaxLength = 100
        Me.SendQuery.Name = "SendQuery"
        Me.SendQuery.Size = New System.Drawing.Size(518, 20)
        Me.SendQuery.TabIndex = 1
        '
        'SendQueryToDatabase
        '
        Me.SendQueryToDatabase.Location = New System.Drawing.Point(531, 20)
        Me.SendQueryToDatabase.Name = "SendQueryToDatabase"
        Me.SendQueryToDatabase.Size = New System.Drawing.Size(75, 21)
        Me.SendQueryToDatabase.TabIndex = 0
        Me.SendQueryToDatabase.Text = "Send Query"
        Me.SendQueryToDatabase.UseVisualStyleBackColor = True
        '
        'usingChronicle
        '
        Me.usingChronicle.AutoSize = True
        Me.usingChronicle.Location = New System.Drawing.Point(70, 159)
        Me.usingChronicle.Name = "usingChronicle"
        Me.usingChronicle.Size = New System.Drawing.Size(34, 13)
        Me.usingChronicle.TabIndex = 22
        Me.usingChronicle.Text = "         "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 159)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Chronicle:"
        '
        'ConnectUsername
        '
        Me.ConnectUsername.AutoSize = True
        Me.ConnectUsername.Location = New System.Drawing.Point(70, 90)
        Me.ConnectUsername.Name = "ConnectUsername"
        Me.ConnectUsername.Size = New System.Drawing.Size(34, 13)
        Me.ConnectUsername.TabIndex = 20
        Me.ConnectUsername.Text = "         "
        '
        'ConnectPassword
        '
        Me.ConnectPassword.AutoSize = True
        Me.ConnectPassword.Location = New System.Drawing.Point(70, 113)
        Me.ConnectPassword.Name = "ConnectPassword"
        Me.ConnectPassword.Size = New System.Drawing.Size(47, 13)
        Me.ConnectPassword.TabIndex = 19
        Me.ConnectPassword.Text = "**********"
        '
        'ConnectDatabase
        '
        Me.ConnectDatabase.AutoSize = True
        Me.ConnectDatabase.Location = New System.Drawing.Point(70, 135)
        Me.ConnectDatabase.Name = "ConnectDatabase"
        Me.ConnectDatabase.Size = New System.Drawing.Size(34, 13)
        Me.ConnectDatabase.TabIndex = 18
        Me.ConnectDatabase.Text = "         "
        '
        'ConnectIP
        '
        Me.ConnectIP.AutoSize = True
        Me.ConnectIP.Location = New System.Drawing.Point(70, 68)
        Me.ConnectIP.Name = "ConnectIP"
        Me.ConnectIP.Size = New System.Drawing.Size(34, 13)
        Me.ConnectIP.TabIndex = 17
        Me.ConnectIP.Text = "         "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Username:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 113)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Password:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Database:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(166, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(400, 46)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Database Information"
        '
        'AccountsNeverUsedmath
        '
        Me.AccountsNeverUsedmath.AutoSize = True
        Me.AccountsNeverUsedmath.Location = New System.Drawing.Point(616, 442)
        Me.AccountsNeverUsedmath.Name = "AccountsNeverUsedmath"
        Me.AccountsNeverUsedmath.Size = New System.Drawing.Size(46, 13)
        Me.AccountsNeverUsedmath.TabIndex = 12
        Me.AccountsNeverUsedmath.Text = "             "
        Me.AccountsNeverUsedmath.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountsNeverUsedmath.Visible = False
        '
        'infoAccountsCreated
        '
        Me.infoAccountsCreated.AutoSize = True
        Me.infoAccountsCreated.Location = New System.Drawing.Point(112, 237)
        Me.infoAccountsCreated.Name = "infoAccountsCreated"
        Me.infoAccountsCreated.Size = New System.Drawing.Size(28, 13)
        Me.infoAccountsCreated.TabIndex = 10
        Me.infoAccountsCreated.Text = "       "
        Me.infoAccountsCreated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(11, 237)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Accounts Created:"
        '
        'infoPlayersOnline
        '
        Me.infoPlayersOnline.AutoSize = True
        Me.infoPlayersOnline.Location = New System.Drawing.Point(89, 212)
        Me.infoPlayersOnline.Name = "infoPlayersOnline"
        Me.infoPlayersOnline.Size = New System.Drawing.Size(28, 13)
        Me.infoPlayersOnline.TabIndex = 8
        Me.infoPlayersOnline.Text = "       "
        Me.infoPlayersOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Players Online:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Host/IP:"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Controls.Add(Me.ArmorCounter)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.ListBox1)
        Me.TabPage3.Controls.Add(Me.label353)
        Me.TabPage3.Controls.Add(Me.ArmorSex)
        Me.TabPage3.Controls.Add(Me.label352)
        Me.TabPage3.Controls.Add(Me.ArmorClasses)
        Me.TabPage3.Controls.Add(Me.label351)
        Me.TabPage3.Controls.Add(Me.ArmorRaces)
        Me.TabPage3.Controls.Add(Me.label179)
        Me.TabPage3.Controls.Add(Me.label178)
        Me.TabPage3.Controls.Add(Me.label177)
        Me.TabPage3.Controls.Add(Me.label176)
        Me.TabPage3.Controls.Add(Me.label175)
        Me.TabPage3.Controls.Add(Me.label174)
        Me.TabPage3.Controls.Add(Me.label173)
        Me.TabPage3.Controls.Add(Me.label172)
        Me.TabPage3.Controls.Add(Me.label171)
        Me.TabPage3.Controls.Add(Me.label170)
        Me.TabPage3.Controls.Add(Me.label169)
        Me.TabPage3.Controls.Add(Me.label168)
        Me.TabPage3.Controls.Add(Me.label167)
        Me.TabPage3.Controls.Add(Me.label166)
        Me.TabPage3.Controls.Add(Me.label165)
        Me.TabPage3.Controls.Add(Me.label142)
        Me.TabPage3.Controls.Add(Me.label140)
        Me.TabPage3.Controls.Add(Me.label136)
        Me.TabPage3.Controls.Add(Me.label135)
        Me.TabPage3.Controls.Add(Me.ArmorTrade)
        Me.TabPage3.Controls.Add(Me.ArmorDestroy)
        Me.TabPage3.Controls.Add(Me.ArmorDrop)
        Me.TabPage3.Controls.Add(Me.ArmorSell)
        Me.TabPage3.Controls.Add(Me.ArmorCrystal)
        Me.TabPage3.Controls.Add(Me.ArmorPrice)
        Me.TabPage3.Controls.Add(Me.ArmorMP)
        Me.TabPage3.Controls.Add(Me.ArmorMDef)
        Me.TabPage3.Controls.Add(Me.ArmorPDef)
        Me.TabPage3.Controls.Add(Me.ArmorDuration)
        Me.TabPage3.Controls.Add(Me.ArmorAvoid)
        Me.TabPage3.Controls.Add(Me.ArmorGrade)
        Me.TabPage3.Controls.Add(Me.ArmorMaterial)
        Me.TabPage3.Controls.Add(Me.ArmorWeight)
        Me.TabPage3.Controls.Add(Me.ArmorType)
        Me.TabPage3.Controls.Add(Me.ArmorCrystalliz)
        Me.TabPage3.Controls.Add(Me.ArmorBodyPart)
        Me.TabPage3.Controls.Add(Me.ArmorName)
        Me.TabPage3.Controls.Add(Me.ArmorID)
        Me.TabPage3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(775, 518)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Armor"
        '
        'label353
        '
        Me.label353.AutoSize = True
        Me.label353.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label353.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label353.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label353.Location = New System.Drawing.Point(589, 137)
        Me.label353.Name = "label353"
        Me.label353.Size = New System.Drawing.Size(28, 13)
        Me.label353.TabIndex = 135
        Me.label353.Text = "Sex"
        '
        'ArmorSex
        '
        Me.ArmorSex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorSex.Location = New System.Drawing.Point(592, 152)
        Me.ArmorSex.Name = "ArmorSex"
        Me.ArmorSex.Size = New System.Drawing.Size(100, 20)
        Me.ArmorSex.TabIndex = 134
        Me.ArmorSex.Text = "-1"
        '
        'label352
        '
        Me.label352.AutoSize = True
        Me.label352.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label352.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label352.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label352.Location = New System.Drawing.Point(286, 136)
        Me.label352.Name = "label352"
        Me.label352.Size = New System.Drawing.Size(50, 13)
        Me.label352.TabIndex = 133
        Me.label352.Text = "Classes"
        '
        'ArmorClasses
        '
        Me.ArmorClasses.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorClasses.Location = New System.Drawing.Point(289, 152)
        Me.ArmorClasses.Multiline = True
        Me.ArmorClasses.Name = "ArmorClasses"
        Me.ArmorClasses.Size = New System.Drawing.Size(268, 21)
        Me.ArmorClasses.TabIndex = 132
        Me.ArmorClasses.Text = "-1"
        '
        'label351
        '
        Me.label351.AutoSize = True
        Me.label351.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label351.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label351.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label351.Location = New System.Drawing.Point(3, 136)
        Me.label351.Name = "label351"
        Me.label351.Size = New System.Drawing.Size(43, 13)
        Me.label351.TabIndex = 131
        Me.label351.Text = "Races"
        '
        'ArmorRaces
        '
        Me.ArmorRaces.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorRaces.Location = New System.Drawing.Point(6, 152)
        Me.ArmorRaces.Multiline = True
        Me.ArmorRaces.Name = "ArmorRaces"
        Me.ArmorRaces.Size = New System.Drawing.Size(268, 21)
        Me.ArmorRaces.TabIndex = 130
        Me.ArmorRaces.Text = "-1"
        '
        'label179
        '
        Me.label179.AutoSize = True
        Me.label179.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label179.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label179.Location = New System.Drawing.Point(589, 87)
        Me.label179.Name = "label179"
        Me.label179.Size = New System.Drawing.Size(80, 13)
        Me.label179.TabIndex = 129
        Me.label179.Text = "Trade Able ?"
        '
        'label178
        '
        Me.label178.AutoSize = True
        Me.label178.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label178.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label178.Location = New System.Drawing.Point(346, 42)
        Me.label178.Name = "label178"
        Me.label178.Size = New System.Drawing.Size(91, 13)
        Me.label178.TabIndex = 128
        Me.label178.Text = "Armor Duration"
        '
        'label177
        '
        Me.label177.AutoSize = True
        Me.label177.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label177.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label177.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label177.Location = New System.Drawing.Point(470, 44)
        Me.label177.Name = "label177"
        Me.label177.Size = New System.Drawing.Size(75, 13)
        Me.label177.TabIndex = 127
        Me.label177.Text = "Armor P.Def"
        '
        'label176
        '
        Me.label176.AutoSize = True
        Me.label176.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label176.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label176.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label176.Location = New System.Drawing.Point(568, 44)
        Me.label176.Name = "label176"
        Me.label176.Size = New System.Drawing.Size(77, 13)
        Me.label176.TabIndex = 126
        Me.label176.Text = "Armor M.Def"
        '
        'label175
        '
        Me.label175.AutoSize = True
        Me.label175.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label175.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label175.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label175.Location = New System.Drawing.Point(664, 44)
        Me.label175.Name = "label175"
        Me.label175.Size = New System.Drawing.Size(100, 13)
        Me.label175.TabIndex = 125
        Me.label175.Text = "Armor MP Bonus"
        '
        'label174
        '
        Me.label174.AutoSize = True
        Me.label174.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label174.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label174.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label174.Location = New System.Drawing.Point(3, 87)
        Me.label174.Name = "label174"
        Me.label174.Size = New System.Drawing.Size(72, 13)
        Me.label174.TabIndex = 124
        Me.label174.Text = "Armor Price"
        '
        'label173
        '
        Me.label173.AutoSize = True
        Me.label173.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label173.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label173.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label173.Location = New System.Drawing.Point(104, 87)
        Me.label173.Name = "label173"
        Me.label173.Size = New System.Drawing.Size(87, 13)
        Me.label173.TabIndex = 123
        Me.label173.Text = "Armor Crystals"
        '
        'label172
        '
        Me.label172.AutoSize = True
        Me.label172.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label172.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label172.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label172.Location = New System.Drawing.Point(208, 87)
        Me.label172.Name = "label172"
        Me.label172.Size = New System.Drawing.Size(66, 13)
        Me.label172.TabIndex = 122
        Me.label172.Text = "sell Able ?"
        '
        'label171
        '
        Me.label171.AutoSize = True
        Me.label171.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label171.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label171.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label171.Location = New System.Drawing.Point(335, 87)
        Me.label171.Name = "label171"
        Me.label171.Size = New System.Drawing.Size(74, 13)
        Me.label171.TabIndex = 121
        Me.label171.Text = "Drop Able ?"
        '
        'label170
        '
        Me.label170.AutoSize = True
        Me.label170.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label170.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label170.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label170.Location = New System.Drawing.Point(459, 87)
        Me.label170.Name = "label170"
        Me.label170.Size = New System.Drawing.Size(90, 13)
        Me.label170.TabIndex = 120
        Me.label170.Text = "Destroy Able ?"
        '
        'label169
        '
        Me.label169.AutoSize = True
        Me.label169.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label169.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label169.Location = New System.Drawing.Point(3, 3)
        Me.label169.Name = "label169"
        Me.label169.Size = New System.Drawing.Size(56, 13)
        Me.label169.TabIndex = 119
        Me.label169.Text = "Armor ID"
        '
        'label168
        '
        Me.label168.AutoSize = True
        Me.label168.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label168.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label168.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label168.Location = New System.Drawing.Point(90, 3)
        Me.label168.Name = "label168"
        Me.label168.Size = New System.Drawing.Size(75, 13)
        Me.label168.TabIndex = 118
        Me.label168.Text = "Armor Name"
        '
        'label167
        '
        Me.label167.AutoSize = True
        Me.label167.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label167.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label167.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label167.Location = New System.Drawing.Point(332, 3)
        Me.label167.Name = "label167"
        Me.label167.Size = New System.Drawing.Size(86, 13)
        Me.label167.TabIndex = 117
        Me.label167.Text = "Crystalliz Able"
        '
        'label166
        '
        Me.label166.AutoSize = True
        Me.label166.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label166.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label166.Location = New System.Drawing.Point(470, 3)
        Me.label166.Name = "label166"
        Me.label166.Size = New System.Drawing.Size(71, 13)
        Me.label166.TabIndex = 116
        Me.label166.Text = "Armor Type"
        '
        'label165
        '
        Me.label165.AutoSize = True
        Me.label165.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label165.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label165.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label165.Location = New System.Drawing.Point(3, 44)
        Me.label165.Name = "label165"
        Me.label165.Size = New System.Drawing.Size(88, 13)
        Me.label165.TabIndex = 115
        Me.label165.Text = "Armor Material"
        '
        'label142
        '
        Me.label142.AutoSize = True
        Me.label142.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label142.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label142.Location = New System.Drawing.Point(130, 44)
        Me.label142.Name = "label142"
        Me.label142.Size = New System.Drawing.Size(77, 13)
        Me.label142.TabIndex = 114
        Me.label142.Text = "Armor Grade"
        '
        'label140
        '
        Me.label140.AutoSize = True
        Me.label140.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label140.Location = New System.Drawing.Point(607, 3)
        Me.label140.Name = "label140"
        Me.label140.Size = New System.Drawing.Size(47, 13)
        Me.label140.TabIndex = 113
        Me.label140.Text = "Weight"
        '
        'label136
        '
        Me.label136.AutoSize = True
        Me.label136.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label136.Location = New System.Drawing.Point(260, 44)
        Me.label136.Name = "label136"
        Me.label136.Size = New System.Drawing.Size(75, 13)
        Me.label136.TabIndex = 112
        Me.label136.Text = "Armor Avoid"
        '
        'label135
        '
        Me.label135.AutoSize = True
        Me.label135.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.label135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.label135.Location = New System.Drawing.Point(205, 3)
        Me.label135.Name = "label135"
        Me.label135.Size = New System.Drawing.Size(62, 13)
        Me.label135.TabIndex = 111
        Me.label135.Text = "Body Part"
        '
        'ArmorTrade
        '
        Me.ArmorTrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorTrade.FormattingEnabled = True
        Me.ArmorTrade.Items.AddRange(New Object() {"True", "False"})
        Me.ArmorTrade.Location = New System.Drawing.Point(589, 103)
        Me.ArmorTrade.MaxLength = 50
        Me.ArmorTrade.Name = "ArmorTrade"
        Me.ArmorTrade.Size = New System.Drawing.Size(121, 21)
        Me.ArmorTrade.TabIndex = 110
        '
        'ArmorDestroy
        '
        Me.ArmorDestroy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorDestroy.FormattingEnabled = True
        Me.ArmorDestroy.Items.AddRange(New Object() {"True", "False"})
        Me.ArmorDestroy.Location = New System.Drawing.Point(462, 103)
        Me.ArmorDestroy.MaxLength = 50
        Me.ArmorDestroy.Name = "ArmorDestroy"
        Me.ArmorDestroy.Size = New System.Drawing.Size(121, 21)
        Me.ArmorDestroy.TabIndex = 109
        '
        'ArmorDrop
        '
        Me.ArmorDrop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorDrop.FormattingEnabled = True
        Me.ArmorDrop.Items.AddRange(New Object() {"True", "False"})
        Me.ArmorDrop.Location = New System.Drawing.Point(335, 103)
        Me.ArmorDrop.MaxLength = 50
        Me.ArmorDrop.Name = "ArmorDrop"
        Me.ArmorDrop.Size = New System.Drawing.Size(121, 21)
        Me.ArmorDrop.TabIndex = 108
        '
        'ArmorSell
        '
        Me.ArmorSell.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorSell.FormattingEnabled = True
        Me.ArmorSell.Items.AddRange(New Object() {"True", "False"})
        Me.ArmorSell.Location = New System.Drawing.Point(208, 103)
        Me.ArmorSell.MaxLength = 50
        Me.ArmorSell.Name = "ArmorSell"
        Me.ArmorSell.Size = New System.Drawing.Size(121, 21)
        Me.ArmorSell.TabIndex = 107
        '
        'ArmorCrystal
        '
        Me.ArmorCrystal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorCrystal.Location = New System.Drawing.Point(107, 103)
        Me.ArmorCrystal.MaxLength = 50
        Me.ArmorCrystal.Multiline = True
        Me.ArmorCrystal.Name = "ArmorCrystal"
        Me.ArmorCrystal.Size = New System.Drawing.Size(95, 21)
        Me.ArmorCrystal.TabIndex = 106
        '
        'ArmorPrice
        '
        Me.ArmorPrice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorPrice.Location = New System.Drawing.Point(6, 103)
        Me.ArmorPrice.MaxLength = 50
        Me.ArmorPrice.Multiline = True
        Me.ArmorPrice.Name = "ArmorPrice"
        Me.ArmorPrice.Size = New System.Drawing.Size(95, 21)
        Me.ArmorPrice.TabIndex = 105
        '
        'ArmorMP
        '
        Me.ArmorMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorMP.Location = New System.Drawing.Point(667, 60)
        Me.ArmorMP.MaxLength = 50
        Me.ArmorMP.Multiline = True
        Me.ArmorMP.Name = "ArmorMP"
        Me.ArmorMP.Size = New System.Drawing.Size(104, 21)
        Me.ArmorMP.TabIndex = 104
        '
        'ArmorMDef
        '
        Me.ArmorMDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorMDef.Location = New System.Drawing.Point(571, 59)
        Me.ArmorMDef.MaxLength = 50
        Me.ArmorMDef.Multiline = True
        Me.ArmorMDef.Name = "ArmorMDef"
        Me.ArmorMDef.Size = New System.Drawing.Size(83, 21)
        Me.ArmorMDef.TabIndex = 103
        '
        'ArmorPDef
        '
        Me.ArmorPDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorPDef.Location = New System.Drawing.Point(473, 59)
        Me.ArmorPDef.MaxLength = 50
        Me.ArmorPDef.Multiline = True
        Me.ArmorPDef.Name = "ArmorPDef"
        Me.ArmorPDef.Size = New System.Drawing.Size(83, 21)
        Me.ArmorPDef.TabIndex = 102
        '
        'ArmorDuration
        '
        Me.ArmorDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorDuration.Location = New System.Drawing.Point(349, 60)
        Me.ArmorDuration.MaxLength = 50
        Me.ArmorDuration.Multiline = True
        Me.ArmorDuration.Name = "ArmorDuration"
        Me.ArmorDuration.Size = New System.Drawing.Size(95, 21)
        Me.ArmorDuration.TabIndex = 101
        '
        'ArmorAvoid
        '
        Me.ArmorAvoid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorAvoid.Location = New System.Drawing.Point(260, 60)
        Me.ArmorAvoid.MaxLength = 50
        Me.ArmorAvoid.Multiline = True
        Me.ArmorAvoid.Name = "ArmorAvoid"
        Me.ArmorAvoid.Size = New System.Drawing.Size(83, 20)
        Me.ArmorAvoid.TabIndex = 100
        '
        'ArmorGrade
        '
        Me.ArmorGrade.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorGrade.FormattingEnabled = True
        Me.ArmorGrade.Items.AddRange(New Object() {"none", "d", "c", "b", "a", "s", "s-80"})
        Me.ArmorGrade.Location = New System.Drawing.Point(133, 60)
        Me.ArmorGrade.MaxLength = 50
        Me.ArmorGrade.Name = "ArmorGrade"
        Me.ArmorGrade.Size = New System.Drawing.Size(121, 21)
        Me.ArmorGrade.TabIndex = 99
        '
        'ArmorMaterial
        '
        Me.ArmorMaterial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorMaterial.FormattingEnabled = True
        Me.ArmorMaterial.Items.AddRange(New Object() {"Cloth", "Leather", "Bone", "Bronze", "fine_steel", "blood_steel", "wood", "cotton", "mithril", "silver", "gold", "adamantaite", "steel", "orihakuron", "crystal", "damascus", "chrysolite", "scale_of_dragon"})
        Me.ArmorMaterial.Location = New System.Drawing.Point(6, 60)
        Me.ArmorMaterial.MaxLength = 50
        Me.ArmorMaterial.Name = "ArmorMaterial"
        Me.ArmorMaterial.Size = New System.Drawing.Size(121, 21)
        Me.ArmorMaterial.TabIndex = 98
        '
        'ArmorWeight
        '
        Me.ArmorWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorWeight.Location = New System.Drawing.Point(610, 18)
        Me.ArmorWeight.MaxLength = 50
        Me.ArmorWeight.Name = "ArmorWeight"
        Me.ArmorWeight.Size = New System.Drawing.Size(100, 20)
        Me.ArmorWeight.TabIndex = 97
        '
        'ArmorType
        '
        Me.ArmorType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorType.FormattingEnabled = True
        Me.ArmorType.Items.AddRange(New Object() {"Heavy", "Light", "magic", "pet", "None"})
        Me.ArmorType.Location = New System.Drawing.Point(473, 18)
        Me.ArmorType.MaxLength = 50
        Me.ArmorType.Name = "ArmorType"
        Me.ArmorType.Size = New System.Drawing.Size(121, 21)
        Me.ArmorType.TabIndex = 96
        '
        'ArmorCrystalliz
        '
        Me.ArmorCrystalliz.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorCrystalliz.FormattingEnabled = True
        Me.ArmorCrystalliz.Items.AddRange(New Object() {"True", "False"})
        Me.ArmorCrystalliz.Location = New System.Drawing.Point(335, 18)
        Me.ArmorCrystalliz.MaxLength = 50
        Me.ArmorCrystalliz.Name = "ArmorCrystalliz"
        Me.ArmorCrystalliz.Size = New System.Drawing.Size(121, 21)
        Me.ArmorCrystalliz.TabIndex = 95
        '
        'ArmorBodyPart
        '
        Me.ArmorBodyPart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorBodyPart.FormattingEnabled = True
        Me.ArmorBodyPart.Items.AddRange(New Object() {"head", "chest", "legs", "gloves", "feet", "face", "hair", "dhair", "hairall", "", "lbracelet", "rbracelet", "", "talisman", "", "underwear", "fullarmor", "", "rear", "lear", "rear,lear", "", "rfinger", "lfinger", "rfinger,lfinger", "neck", "", "strider", "hatchling", "wolf", "babypet", "greatwolf"})
        Me.ArmorBodyPart.Location = New System.Drawing.Point(208, 18)
        Me.ArmorBodyPart.MaxLength = 50
        Me.ArmorBodyPart.Name = "ArmorBodyPart"
        Me.ArmorBodyPart.Size = New System.Drawing.Size(121, 21)
        Me.ArmorBodyPart.TabIndex = 94
        '
        'ArmorName
        '
        Me.ArmorName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorName.Location = New System.Drawing.Point(90, 18)
        Me.ArmorName.MaxLength = 50
        Me.ArmorName.Name = "ArmorName"
        Me.ArmorName.Size = New System.Drawing.Size(106, 20)
        Me.ArmorName.TabIndex = 93
        '
        'ArmorID
        '
        Me.ArmorID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ArmorID.Location = New System.Drawing.Point(6, 19)
        Me.ArmorID.MaxLength = 50
        Me.ArmorID.Name = "ArmorID"
        Me.ArmorID.Size = New System.Drawing.Size(78, 20)
        Me.ArmorID.TabIndex = 92
        '
        'ArmorCounter
        '
        Me.ArmorCounter.AutoSize = True
        Me.ArmorCounter.Location = New System.Drawing.Point(87, 196)
        Me.ArmorCounter.Name = "ArmorCounter"
        Me.ArmorCounter.Size = New System.Drawing.Size(34, 13)
        Me.ArmorCounter.TabIndex = 138
        Me.ArmorCounter.Text = "         "
        Me.ArmorCounter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 196)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(81, 13)
        Me.Label17.TabIndex = 137
        Me.Label17.Text = "Loaded Armors:"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 212)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(128, 303)
        Me.ListBox1.TabIndex = 136
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(167, 487)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 139
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(395, 487)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 140
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(289, 487)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 141
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 590)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "L2J Database Editor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents AccountsNeverUsedmath As System.Windows.Forms.Label
    Friend WithEvents infoAccountsCreated As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents infoPlayersOnline As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ConnectUsername As System.Windows.Forms.Label
    Friend WithEvents ConnectPassword As System.Windows.Forms.Label
    Friend WithEvents ConnectDatabase As System.Windows.Forms.Label
    Friend WithEvents ConnectIP As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents infoAccountUsername As System.Windows.Forms.TextBox
    Friend WithEvents usingChronicle As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ListBoxAccounts As System.Windows.Forms.ListBox
    Friend WithEvents AccountCounter As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents infoAccountPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents MD5Encrypt As System.Windows.Forms.Button
    Friend WithEvents MD5Text As System.Windows.Forms.TextBox
    Friend WithEvents MD5Encrypted As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents AccountUsernameBan As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents AccountSearchUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SendQuery As System.Windows.Forms.TextBox
    Friend WithEvents SendQueryToDatabase As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Private WithEvents label353 As System.Windows.Forms.Label
    Private WithEvents ArmorSex As System.Windows.Forms.TextBox
    Private WithEvents label352 As System.Windows.Forms.Label
    Private WithEvents ArmorClasses As System.Windows.Forms.TextBox
    Private WithEvents label351 As System.Windows.Forms.Label
    Private WithEvents ArmorRaces As System.Windows.Forms.TextBox
    Private WithEvents label179 As System.Windows.Forms.Label
    Private WithEvents label178 As System.Windows.Forms.Label
    Private WithEvents label177 As System.Windows.Forms.Label
    Private WithEvents label176 As System.Windows.Forms.Label
    Private WithEvents label175 As System.Windows.Forms.Label
    Private WithEvents label174 As System.Windows.Forms.Label
    Private WithEvents label173 As System.Windows.Forms.Label
    Private WithEvents label172 As System.Windows.Forms.Label
    Private WithEvents label171 As System.Windows.Forms.Label
    Private WithEvents label170 As System.Windows.Forms.Label
    Private WithEvents label169 As System.Windows.Forms.Label
    Private WithEvents label168 As System.Windows.Forms.Label
    Private WithEvents label167 As System.Windows.Forms.Label
    Private WithEvents label166 As System.Windows.Forms.Label
    Private WithEvents label165 As System.Windows.Forms.Label
    Private WithEvents label142 As System.Windows.Forms.Label
    Private WithEvents label140 As System.Windows.Forms.Label
    Private WithEvents label136 As System.Windows.Forms.Label
    Private WithEvents label135 As System.Windows.Forms.Label
    Private WithEvents ArmorTrade As System.Windows.Forms.ComboBox
    Private WithEvents ArmorDestroy As System.Windows.Forms.ComboBox
    Private WithEvents ArmorDrop As System.Windows.Forms.ComboBox
    Private WithEvents ArmorSell As System.Windows.Forms.ComboBox
    Private WithEvents ArmorCrystal As System.Windows.Forms.TextBox
    Private WithEvents ArmorPrice As System.Windows.Forms.TextBox
    Private WithEvents ArmorMP As System.Windows.Forms.TextBox
    Private WithEvents ArmorMDef As System.Windows.Forms.TextBox
    Private WithEvents ArmorPDef As System.Windows.Forms.TextBox
    Private WithEvents ArmorDuration As System.Windows.Forms.TextBox
    Private WithEvents ArmorAvoid As System.Windows.Forms.TextBox
    Private WithEvents ArmorGrade As System.Windows.Forms.ComboBox
    Private WithEvents ArmorMaterial As System.Windows.Forms.ComboBox
    Private WithEvents ArmorWeight As System.Windows.Forms.TextBox
    Private WithEvents ArmorType As System.Windows.Forms.ComboBox
    Private WithEvents ArmorCrystalliz As System.Windows.Forms.ComboBox
    Private WithEvents ArmorBodyPart As System.Windows.Forms.ComboBox
    Private WithEvents ArmorName As System.Windows.Forms.TextBox
    Private WithEvents ArmorID As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ArmorCounter As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox

End Class
