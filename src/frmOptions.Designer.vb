<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.connectDatabase = New System.Windows.Forms.TextBox()
        Me.connectPassword = New System.Windows.Forms.TextBox()
        Me.connectUsername = New System.Windows.Forms.TextBox()
        Me.connectIP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TestConnection = New System.Windows.Forms.Button()
        Me.ConnectServer = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FloodProtection = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BarFloodProtection = New System.Windows.Forms.TrackBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.databaseL2emu = New System.Windows.Forms.RadioButton()
        Me.databaseL2JDot = New System.Windows.Forms.RadioButton()
        Me.databaseL2JFree = New System.Windows.Forms.RadioButton()
        Me.databaseL2J = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.usingChronicleHellbound = New System.Windows.Forms.RadioButton()
        Me.usingChronicleGraciaPart2 = New System.Windows.Forms.RadioButton()
        Me.usingChronicleGraciaPart1 = New System.Windows.Forms.RadioButton()
        Me.usingChronicleKamael = New System.Windows.Forms.RadioButton()
        Me.usingChronicleInterlude = New System.Windows.Forms.RadioButton()
        Me.usingChronicle5 = New System.Windows.Forms.RadioButton()
        Me.usingChronicle4 = New System.Windows.Forms.RadioButton()
        Me.usingChronicle3 = New System.Windows.Forms.RadioButton()
        Me.usingChronicle2 = New System.Windows.Forms.RadioButton()
        Me.usingChronicle1 = New System.Windows.Forms.RadioButton()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SpinningProgress1 = New CircularProgress.SpinningProgress.SpinningProgress()
        Me.DatabaseChecker = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.BarFloodProtection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.connectDatabase)
        Me.GroupBox1.Controls.Add(Me.connectPassword)
        Me.GroupBox1.Controls.Add(Me.connectUsername)
        Me.GroupBox1.Controls.Add(Me.connectIP)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(306, 151)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Connection Information"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(224, 128)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Save Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'connectDatabase
        '
        Me.connectDatabase.Location = New System.Drawing.Point(68, 103)
        Me.connectDatabase.MaxLength = 70
        Me.connectDatabase.Name = "connectDatabase"
        Me.connectDatabase.Size = New System.Drawing.Size(230, 20)
        Me.connectDatabase.TabIndex = 7
        '
        'connectPassword
        '
        Me.connectPassword.Location = New System.Drawing.Point(68, 77)
        Me.connectPassword.MaxLength = 70
        Me.connectPassword.Name = "connectPassword"
        Me.connectPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.connectPassword.Size = New System.Drawing.Size(230, 20)
        Me.connectPassword.TabIndex = 6
        '
        'connectUsername
        '
        Me.connectUsername.Location = New System.Drawing.Point(68, 51)
        Me.connectUsername.MaxLength = 70
        Me.connectUsername.Name = "connectUsername"
        Me.connectUsername.Size = New System.Drawing.Size(230, 20)
        Me.connectUsername.TabIndex = 5
        '
        'connectIP
        '
        Me.connectIP.Location = New System.Drawing.Point(68, 25)
        Me.connectIP.MaxLength = 70
        Me.connectIP.Name = "connectIP"
        Me.connectIP.Size = New System.Drawing.Size(230, 20)
        Me.connectIP.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Username"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 84)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Database"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Host/IP"
        '
        'TestConnection
        '
        Me.TestConnection.Location = New System.Drawing.Point(12, 507)
        Me.TestConnection.Name = "TestConnection"
        Me.TestConnection.Size = New System.Drawing.Size(96, 23)
        Me.TestConnection.TabIndex = 1
        Me.TestConnection.Text = "Test Connection"
        Me.TestConnection.UseVisualStyleBackColor = True
        '
        'ConnectServer
        '
        Me.ConnectServer.Location = New System.Drawing.Point(182, 507)
        Me.ConnectServer.Name = "ConnectServer"
        Me.ConnectServer.Size = New System.Drawing.Size(118, 23)
        Me.ConnectServer.TabIndex = 2
        Me.ConnectServer.Text = "Connect to Database"
        Me.ConnectServer.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FloodProtection)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.BarFloodProtection)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 159)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(306, 81)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Flood Protection"
        '
        'FloodProtection
        '
        Me.FloodProtection.AutoSize = True
        Me.FloodProtection.Location = New System.Drawing.Point(164, 65)
        Me.FloodProtection.Name = "FloodProtection"
        Me.FloodProtection.Size = New System.Drawing.Size(25, 13)
        Me.FloodProtection.TabIndex = 2
        Me.FloodProtection.Text = "100"
        Me.FloodProtection.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(9, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(149, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Load Records for each Editor:"
        '
        'BarFloodProtection
        '
        Me.BarFloodProtection.Location = New System.Drawing.Point(6, 19)
        Me.BarFloodProtection.Maximum = 31
        Me.BarFloodProtection.Name = "BarFloodProtection"
        Me.BarFloodProtection.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BarFloodProtection.Size = New System.Drawing.Size(292, 45)
        Me.BarFloodProtection.TabIndex = 0
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ReshowDelay = 100
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.databaseL2emu)
        Me.GroupBox3.Controls.Add(Me.databaseL2JDot)
        Me.GroupBox3.Controls.Add(Me.databaseL2JFree)
        Me.GroupBox3.Controls.Add(Me.databaseL2J)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 246)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(306, 79)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Database Pack"
        '
        'databaseL2emu
        '
        Me.databaseL2emu.AutoSize = True
        Me.databaseL2emu.Location = New System.Drawing.Point(99, 43)
        Me.databaseL2emu.Name = "databaseL2emu"
        Me.databaseL2emu.Size = New System.Drawing.Size(57, 17)
        Me.databaseL2emu.TabIndex = 3
        Me.databaseL2emu.TabStop = True
        Me.databaseL2emu.Text = "L2emu"
        Me.databaseL2emu.UseVisualStyleBackColor = True
        '
        'databaseL2JDot
        '
        Me.databaseL2JDot.AutoSize = True
        Me.databaseL2JDot.Location = New System.Drawing.Point(99, 20)
        Me.databaseL2JDot.Name = "databaseL2JDot"
        Me.databaseL2JDot.Size = New System.Drawing.Size(59, 17)
        Me.databaseL2JDot.TabIndex = 2
        Me.databaseL2JDot.TabStop = True
        Me.databaseL2JDot.Text = "L2JDot"
        Me.databaseL2JDot.UseVisualStyleBackColor = True
        '
        'databaseL2JFree
        '
        Me.databaseL2JFree.AutoSize = True
        Me.databaseL2JFree.Location = New System.Drawing.Point(12, 43)
        Me.databaseL2JFree.Name = "databaseL2JFree"
        Me.databaseL2JFree.Size = New System.Drawing.Size(63, 17)
        Me.databaseL2JFree.TabIndex = 1
        Me.databaseL2JFree.TabStop = True
        Me.databaseL2JFree.Text = "L2JFree"
        Me.databaseL2JFree.UseVisualStyleBackColor = True
        '
        'databaseL2J
        '
        Me.databaseL2J.AutoSize = True
        Me.databaseL2J.Location = New System.Drawing.Point(12, 20)
        Me.databaseL2J.Name = "databaseL2J"
        Me.databaseL2J.Size = New System.Drawing.Size(42, 17)
        Me.databaseL2J.TabIndex = 0
        Me.databaseL2J.TabStop = True
        Me.databaseL2J.Text = "L2J"
        Me.databaseL2J.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.usingChronicleHellbound)
        Me.GroupBox4.Controls.Add(Me.usingChronicleGraciaPart2)
        Me.GroupBox4.Controls.Add(Me.usingChronicleGraciaPart1)
        Me.GroupBox4.Controls.Add(Me.usingChronicleKamael)
        Me.GroupBox4.Controls.Add(Me.usingChronicleInterlude)
        Me.GroupBox4.Controls.Add(Me.usingChronicle5)
        Me.GroupBox4.Controls.Add(Me.usingChronicle4)
        Me.GroupBox4.Controls.Add(Me.usingChronicle3)
        Me.GroupBox4.Controls.Add(Me.usingChronicle2)
        Me.GroupBox4.Controls.Add(Me.usingChronicle1)
        Me.GroupBox4.Location = New System.Drawing.Point(2, 331)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(306, 113)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Chronicle"
        '
        'usingChronicleHellbound
        '
        Me.usingChronicleHellbound.AutoSize = True
        Me.usingChronicleHellbound.Location = New System.Drawing.Point(167, 44)
        Me.usingChronicleHellbound.Name = "usingChronicleHellbound"
        Me.usingChronicleHellbound.Size = New System.Drawing.Size(73, 17)
        Me.usingChronicleHellbound.TabIndex = 9
        Me.usingChronicleHellbound.TabStop = True
        Me.usingChronicleHellbound.Text = "Hellbound"
        Me.usingChronicleHellbound.UseVisualStyleBackColor = True
        '
        'usingChronicleGraciaPart2
        '
        Me.usingChronicleGraciaPart2.AutoSize = True
        Me.usingChronicleGraciaPart2.Location = New System.Drawing.Point(167, 90)
        Me.usingChronicleGraciaPart2.Name = "usingChronicleGraciaPart2"
        Me.usingChronicleGraciaPart2.Size = New System.Drawing.Size(87, 17)
        Me.usingChronicleGraciaPart2.TabIndex = 8
        Me.usingChronicleGraciaPart2.TabStop = True
        Me.usingChronicleGraciaPart2.Text = "Gracia Part 2"
        Me.usingChronicleGraciaPart2.UseVisualStyleBackColor = True
        '
        'usingChronicleGraciaPart1
        '
        Me.usingChronicleGraciaPart1.AutoSize = True
        Me.usingChronicleGraciaPart1.Location = New System.Drawing.Point(167, 67)
        Me.usingChronicleGraciaPart1.Name = "usingChronicleGraciaPart1"
        Me.usingChronicleGraciaPart1.Size = New System.Drawing.Size(87, 17)
        Me.usingChronicleGraciaPart1.TabIndex = 7
        Me.usingChronicleGraciaPart1.TabStop = True
        Me.usingChronicleGraciaPart1.Text = "Gracia Part 1"
        Me.usingChronicleGraciaPart1.UseVisualStyleBackColor = True
        '
        'usingChronicleKamael
        '
        Me.usingChronicleKamael.AutoSize = True
        Me.usingChronicleKamael.Location = New System.Drawing.Point(167, 19)
        Me.usingChronicleKamael.Name = "usingChronicleKamael"
        Me.usingChronicleKamael.Size = New System.Drawing.Size(60, 17)
        Me.usingChronicleKamael.TabIndex = 6
        Me.usingChronicleKamael.TabStop = True
        Me.usingChronicleKamael.Text = "Kamael"
        Me.usingChronicleKamael.UseVisualStyleBackColor = True
        '
        'usingChronicleInterlude
        '
        Me.usingChronicleInterlude.AutoSize = True
        Me.usingChronicleInterlude.Location = New System.Drawing.Point(81, 67)
        Me.usingChronicleInterlude.Name = "usingChronicleInterlude"
        Me.usingChronicleInterlude.Size = New System.Drawing.Size(66, 17)
        Me.usingChronicleInterlude.TabIndex = 5
        Me.usingChronicleInterlude.TabStop = True
        Me.usingChronicleInterlude.Text = "Interlude"
        Me.usingChronicleInterlude.UseVisualStyleBackColor = True
        '
        'usingChronicle5
        '
        Me.usingChronicle5.AutoSize = True
        Me.usingChronicle5.Location = New System.Drawing.Point(81, 44)
        Me.usingChronicle5.Name = "usingChronicle5"
        Me.usingChronicle5.Size = New System.Drawing.Size(31, 17)
        Me.usingChronicle5.TabIndex = 4
        Me.usingChronicle5.TabStop = True
        Me.usingChronicle5.Text = "5"
        Me.usingChronicle5.UseVisualStyleBackColor = True
        '
        'usingChronicle4
        '
        Me.usingChronicle4.AutoSize = True
        Me.usingChronicle4.Location = New System.Drawing.Point(81, 21)
        Me.usingChronicle4.Name = "usingChronicle4"
        Me.usingChronicle4.Size = New System.Drawing.Size(31, 17)
        Me.usingChronicle4.TabIndex = 3
        Me.usingChronicle4.TabStop = True
        Me.usingChronicle4.Text = "4"
        Me.usingChronicle4.UseVisualStyleBackColor = True
        '
        'usingChronicle3
        '
        Me.usingChronicle3.AutoSize = True
        Me.usingChronicle3.Location = New System.Drawing.Point(7, 66)
        Me.usingChronicle3.Name = "usingChronicle3"
        Me.usingChronicle3.Size = New System.Drawing.Size(31, 17)
        Me.usingChronicle3.TabIndex = 2
        Me.usingChronicle3.TabStop = True
        Me.usingChronicle3.Text = "3"
        Me.usingChronicle3.UseVisualStyleBackColor = True
        '
        'usingChronicle2
        '
        Me.usingChronicle2.AutoSize = True
        Me.usingChronicle2.Location = New System.Drawing.Point(7, 43)
        Me.usingChronicle2.Name = "usingChronicle2"
        Me.usingChronicle2.Size = New System.Drawing.Size(31, 17)
        Me.usingChronicle2.TabIndex = 1
        Me.usingChronicle2.TabStop = True
        Me.usingChronicle2.Text = "2"
        Me.usingChronicle2.UseVisualStyleBackColor = True
        '
        'usingChronicle1
        '
        Me.usingChronicle1.AutoSize = True
        Me.usingChronicle1.Location = New System.Drawing.Point(7, 20)
        Me.usingChronicle1.Name = "usingChronicle1"
        Me.usingChronicle1.Size = New System.Drawing.Size(31, 17)
        Me.usingChronicle1.TabIndex = 0
        Me.usingChronicle1.TabStop = True
        Me.usingChronicle1.Text = "1"
        Me.usingChronicle1.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 2500
        '
        'SpinningProgress1
        '
        Me.SpinningProgress1.ActiveSegmentColour = System.Drawing.Color.Blue
        Me.SpinningProgress1.BehindTransistionSegmentIsActive = False
        Me.SpinningProgress1.Location = New System.Drawing.Point(141, 450)
        Me.SpinningProgress1.Name = "SpinningProgress1"
        Me.SpinningProgress1.Size = New System.Drawing.Size(30, 30)
        Me.SpinningProgress1.TabIndex = 9
        Me.SpinningProgress1.TransistionSegment = 5
        Me.SpinningProgress1.TransistionSegmentColour = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'DatabaseChecker
        '
        Me.DatabaseChecker.AutoSize = True
        Me.DatabaseChecker.Location = New System.Drawing.Point(-1, 491)
        Me.DatabaseChecker.Name = "DatabaseChecker"
        Me.DatabaseChecker.Size = New System.Drawing.Size(70, 13)
        Me.DatabaseChecker.TabIndex = 10
        Me.DatabaseChecker.Text = "                     "
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(312, 532)
        Me.Controls.Add(Me.DatabaseChecker)
        Me.Controls.Add(Me.SpinningProgress1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.ConnectServer)
        Me.Controls.Add(Me.TestConnection)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "L2J Database Editor"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.BarFloodProtection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents connectDatabase As System.Windows.Forms.TextBox
    Friend WithEvents connectPassword As System.Windows.Forms.TextBox
    Friend WithEvents connectUsername As System.Windows.Forms.TextBox
    Friend WithEvents connectIP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TestConnection As System.Windows.Forms.Button
    Friend WithEvents ConnectServer As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BarFloodProtection As System.Windows.Forms.TrackBar
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FloodProtection As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents databaseL2emu As System.Windows.Forms.RadioButton
    Friend WithEvents databaseL2JDot As System.Windows.Forms.RadioButton
    Friend WithEvents databaseL2JFree As System.Windows.Forms.RadioButton
    Friend WithEvents databaseL2J As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents usingChronicleInterlude As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicle5 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicle4 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicle3 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicle2 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicle1 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicleHellbound As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicleGraciaPart2 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicleGraciaPart1 As System.Windows.Forms.RadioButton
    Friend WithEvents usingChronicleKamael As System.Windows.Forms.RadioButton
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents SpinningProgress1 As CircularProgress.SpinningProgress.SpinningProgress
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DatabaseChecker As System.Windows.Forms.Label
End Class
