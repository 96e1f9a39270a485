<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents servername1 As System.Windows.Forms.Label
    Friend WithEvents PAactive As System.Windows.Forms.CheckBox
    Friend WithEvents TNActive As System.Windows.Forms.CheckBox
    Friend WithEvents RCActive As System.Windows.Forms.CheckBox
    Friend WithEvents MDActive As System.Windows.Forms.CheckBox
    Friend WithEvents RCLabel As System.Windows.Forms.Label
    Friend WithEvents RCListBox As System.Windows.Forms.ListBox
    Friend WithEvents TNLabel As System.Windows.Forms.Label
    Friend WithEvents TNListBox As System.Windows.Forms.ListBox
    Friend WithEvents PAListBox As System.Windows.Forms.ListBox
    Friend WithEvents PALabel As System.Windows.Forms.Label
    Friend WithEvents MDListBox As System.Windows.Forms.ListBox
    Friend WithEvents MDlabel As System.Windows.Forms.Label
    Friend WithEvents PAProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents TNProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents RCProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents MDProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents start As System.Windows.Forms.Button
    Friend WithEvents pause As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents hiddenval As System.Windows.Forms.Label
    Friend WithEvents mdthreshold As System.Windows.Forms.TextBox
    Friend WithEvents RCthreshold As System.Windows.Forms.TextBox
    Friend WithEvents TNthreshold As System.Windows.Forms.TextBox
    Friend WithEvents PAthreshold As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents hiddenval2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents admin As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents extra1checkbox1 As System.Windows.Forms.CheckBox
    Friend WithEvents extra1ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents extra1ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents extra2CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents extra2ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents extra2ProgressBar2 As System.Windows.Forms.ProgressBar
    Friend WithEvents extra1label1 As System.Windows.Forms.Label
    Friend WithEvents extra2label2 As System.Windows.Forms.Label
    Friend WithEvents extra1threshold1 As System.Windows.Forms.TextBox
    Friend WithEvents extra2threshold2 As System.Windows.Forms.TextBox
    Friend WithEvents servername3 As System.Windows.Forms.Label
    Friend WithEvents servername2 As System.Windows.Forms.Label
    Friend WithEvents servername4 As System.Windows.Forms.Label
    Friend WithEvents servername5 As System.Windows.Forms.Label
    Friend WithEvents smtpserver As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents servername6 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.start = New System.Windows.Forms.Button
        Me.PAListBox = New System.Windows.Forms.ListBox
        Me.PALabel = New System.Windows.Forms.Label
        Me.pause = New System.Windows.Forms.Button
        Me.PAProgressBar = New System.Windows.Forms.ProgressBar
        Me.servername1 = New System.Windows.Forms.Label
        Me.servername3 = New System.Windows.Forms.Label
        Me.TNProgressBar = New System.Windows.Forms.ProgressBar
        Me.TNLabel = New System.Windows.Forms.Label
        Me.servername2 = New System.Windows.Forms.Label
        Me.RCProgressBar = New System.Windows.Forms.ProgressBar
        Me.RCLabel = New System.Windows.Forms.Label
        Me.TNListBox = New System.Windows.Forms.ListBox
        Me.RCListBox = New System.Windows.Forms.ListBox
        Me.PAactive = New System.Windows.Forms.CheckBox
        Me.TNActive = New System.Windows.Forms.CheckBox
        Me.RCActive = New System.Windows.Forms.CheckBox
        Me.MDActive = New System.Windows.Forms.CheckBox
        Me.MDListBox = New System.Windows.Forms.ListBox
        Me.servername4 = New System.Windows.Forms.Label
        Me.MDProgressBar = New System.Windows.Forms.ProgressBar
        Me.MDlabel = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.smtpserver = New System.Windows.Forms.TextBox
        Me.admin = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.hiddenval = New System.Windows.Forms.Label
        Me.mdthreshold = New System.Windows.Forms.TextBox
        Me.RCthreshold = New System.Windows.Forms.TextBox
        Me.TNthreshold = New System.Windows.Forms.TextBox
        Me.PAthreshold = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.hiddenval2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.extra1threshold1 = New System.Windows.Forms.TextBox
        Me.extra1checkbox1 = New System.Windows.Forms.CheckBox
        Me.extra1ListBox1 = New System.Windows.Forms.ListBox
        Me.extra1ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.extra1label1 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.extra2threshold2 = New System.Windows.Forms.TextBox
        Me.extra2CheckBox2 = New System.Windows.Forms.CheckBox
        Me.extra2ListBox2 = New System.Windows.Forms.ListBox
        Me.extra2ProgressBar2 = New System.Windows.Forms.ProgressBar
        Me.extra2label2 = New System.Windows.Forms.Label
        Me.servername5 = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.servername6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'start
        '
        Me.start.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.start.Location = New System.Drawing.Point(40, 32)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(56, 23)
        Me.start.TabIndex = 7
        Me.start.Text = "Start"
        '
        'PAListBox
        '
        Me.PAListBox.Location = New System.Drawing.Point(56, 304)
        Me.PAListBox.Name = "PAListBox"
        Me.PAListBox.ScrollAlwaysVisible = True
        Me.PAListBox.Size = New System.Drawing.Size(416, 69)
        Me.PAListBox.TabIndex = 8
        '
        'PALabel
        '
        Me.PALabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PALabel.ForeColor = System.Drawing.Color.Black
        Me.PALabel.Location = New System.Drawing.Point(416, 272)
        Me.PALabel.Name = "PALabel"
        Me.PALabel.Size = New System.Drawing.Size(48, 23)
        Me.PALabel.TabIndex = 9
        '
        'pause
        '
        Me.pause.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pause.Location = New System.Drawing.Point(104, 32)
        Me.pause.Name = "pause"
        Me.pause.Size = New System.Drawing.Size(56, 23)
        Me.pause.TabIndex = 10
        Me.pause.Text = "Stop"
        '
        'PAProgressBar
        '
        Me.PAProgressBar.Location = New System.Drawing.Point(56, 272)
        Me.PAProgressBar.Name = "PAProgressBar"
        Me.PAProgressBar.Size = New System.Drawing.Size(350, 23)
        Me.PAProgressBar.Step = 5
        Me.PAProgressBar.TabIndex = 11
        '
        'servername1
        '
        Me.servername1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servername1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.servername1.Location = New System.Drawing.Point(56, 240)
        Me.servername1.Name = "servername1"
        Me.servername1.Size = New System.Drawing.Size(192, 24)
        Me.servername1.TabIndex = 16
        '
        'servername3
        '
        Me.servername3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servername3.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.servername3.Location = New System.Drawing.Point(56, 384)
        Me.servername3.Name = "servername3"
        Me.servername3.Size = New System.Drawing.Size(192, 24)
        Me.servername3.TabIndex = 19
        '
        'TNProgressBar
        '
        Me.TNProgressBar.Location = New System.Drawing.Point(56, 416)
        Me.TNProgressBar.Name = "TNProgressBar"
        Me.TNProgressBar.Size = New System.Drawing.Size(350, 23)
        Me.TNProgressBar.Step = 5
        Me.TNProgressBar.TabIndex = 18
        '
        'TNLabel
        '
        Me.TNLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNLabel.ForeColor = System.Drawing.Color.Black
        Me.TNLabel.Location = New System.Drawing.Point(416, 416)
        Me.TNLabel.Name = "TNLabel"
        Me.TNLabel.Size = New System.Drawing.Size(48, 23)
        Me.TNLabel.TabIndex = 17
        '
        'servername2
        '
        Me.servername2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.servername2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servername2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.servername2.Location = New System.Drawing.Point(544, 240)
        Me.servername2.Name = "servername2"
        Me.servername2.Size = New System.Drawing.Size(192, 24)
        Me.servername2.TabIndex = 22
        '
        'RCProgressBar
        '
        Me.RCProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RCProgressBar.Location = New System.Drawing.Point(544, 272)
        Me.RCProgressBar.Name = "RCProgressBar"
        Me.RCProgressBar.Size = New System.Drawing.Size(350, 23)
        Me.RCProgressBar.Step = 5
        Me.RCProgressBar.TabIndex = 21
        '
        'RCLabel
        '
        Me.RCLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RCLabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCLabel.ForeColor = System.Drawing.Color.Black
        Me.RCLabel.Location = New System.Drawing.Point(904, 272)
        Me.RCLabel.Name = "RCLabel"
        Me.RCLabel.Size = New System.Drawing.Size(48, 23)
        Me.RCLabel.TabIndex = 20
        '
        'TNListBox
        '
        Me.TNListBox.Location = New System.Drawing.Point(56, 448)
        Me.TNListBox.Name = "TNListBox"
        Me.TNListBox.ScrollAlwaysVisible = True
        Me.TNListBox.Size = New System.Drawing.Size(416, 69)
        Me.TNListBox.TabIndex = 23
        '
        'RCListBox
        '
        Me.RCListBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RCListBox.Location = New System.Drawing.Point(544, 304)
        Me.RCListBox.Name = "RCListBox"
        Me.RCListBox.ScrollAlwaysVisible = True
        Me.RCListBox.Size = New System.Drawing.Size(416, 69)
        Me.RCListBox.TabIndex = 24
        '
        'PAactive
        '
        Me.PAactive.Location = New System.Drawing.Point(24, 232)
        Me.PAactive.Name = "PAactive"
        Me.PAactive.Size = New System.Drawing.Size(16, 24)
        Me.PAactive.TabIndex = 25
        '
        'TNActive
        '
        Me.TNActive.Location = New System.Drawing.Point(24, 376)
        Me.TNActive.Name = "TNActive"
        Me.TNActive.Size = New System.Drawing.Size(16, 24)
        Me.TNActive.TabIndex = 26
        '
        'RCActive
        '
        Me.RCActive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RCActive.Location = New System.Drawing.Point(512, 232)
        Me.RCActive.Name = "RCActive"
        Me.RCActive.Size = New System.Drawing.Size(16, 24)
        Me.RCActive.TabIndex = 27
        '
        'MDActive
        '
        Me.MDActive.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MDActive.Location = New System.Drawing.Point(512, 376)
        Me.MDActive.Name = "MDActive"
        Me.MDActive.Size = New System.Drawing.Size(16, 24)
        Me.MDActive.TabIndex = 32
        '
        'MDListBox
        '
        Me.MDListBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MDListBox.Location = New System.Drawing.Point(544, 448)
        Me.MDListBox.Name = "MDListBox"
        Me.MDListBox.ScrollAlwaysVisible = True
        Me.MDListBox.Size = New System.Drawing.Size(416, 69)
        Me.MDListBox.TabIndex = 31
        '
        'servername4
        '
        Me.servername4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.servername4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servername4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.servername4.Location = New System.Drawing.Point(544, 384)
        Me.servername4.Name = "servername4"
        Me.servername4.Size = New System.Drawing.Size(192, 24)
        Me.servername4.TabIndex = 30
        '
        'MDProgressBar
        '
        Me.MDProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MDProgressBar.Location = New System.Drawing.Point(544, 416)
        Me.MDProgressBar.Name = "MDProgressBar"
        Me.MDProgressBar.Size = New System.Drawing.Size(350, 23)
        Me.MDProgressBar.Step = 5
        Me.MDProgressBar.TabIndex = 29
        '
        'MDlabel
        '
        Me.MDlabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MDlabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MDlabel.ForeColor = System.Drawing.Color.Black
        Me.MDlabel.Location = New System.Drawing.Point(904, 416)
        Me.MDlabel.Name = "MDlabel"
        Me.MDlabel.Size = New System.Drawing.Size(48, 23)
        Me.MDlabel.TabIndex = 28
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TextBox1.Location = New System.Drawing.Point(448, 32)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(32, 20)
        Me.TextBox1.TabIndex = 33
        Me.TextBox1.Text = "5"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.Location = New System.Drawing.Point(352, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 23)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Interval (minutes)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.smtpserver)
        Me.GroupBox1.Controls.Add(Me.admin)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.pause)
        Me.GroupBox1.Controls.Add(Me.start)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(944, 88)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Monitoring"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Button1.Location = New System.Drawing.Point(512, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 23)
        Me.Button1.TabIndex = 54
        Me.Button1.Text = "Load Config"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(672, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 20)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Mail Server"
        '
        'smtpserver
        '
        Me.smtpserver.Enabled = False
        Me.smtpserver.Location = New System.Drawing.Point(744, 24)
        Me.smtpserver.Name = "smtpserver"
        Me.smtpserver.Size = New System.Drawing.Size(144, 20)
        Me.smtpserver.TabIndex = 52
        Me.smtpserver.Text = ""
        '
        'admin
        '
        Me.admin.Enabled = False
        Me.admin.Location = New System.Drawing.Point(744, 48)
        Me.admin.Name = "admin"
        Me.admin.Size = New System.Drawing.Size(144, 20)
        Me.admin.TabIndex = 50
        Me.admin.Text = ""
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(664, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 20)
        Me.Label9.TabIndex = 49
        Me.Label9.Text = "Admin Email"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(208, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(112, 40)
        Me.PictureBox3.TabIndex = 51
        Me.PictureBox3.TabStop = False
        '
        'hiddenval
        '
        Me.hiddenval.Location = New System.Drawing.Point(0, 272)
        Me.hiddenval.Name = "hiddenval"
        Me.hiddenval.Size = New System.Drawing.Size(24, 23)
        Me.hiddenval.TabIndex = 39
        Me.hiddenval.Visible = False
        '
        'mdthreshold
        '
        Me.mdthreshold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mdthreshold.Location = New System.Drawing.Point(928, 384)
        Me.mdthreshold.Name = "mdthreshold"
        Me.mdthreshold.Size = New System.Drawing.Size(32, 20)
        Me.mdthreshold.TabIndex = 40
        Me.mdthreshold.Text = "100"
        Me.mdthreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RCthreshold
        '
        Me.RCthreshold.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RCthreshold.Location = New System.Drawing.Point(928, 248)
        Me.RCthreshold.Name = "RCthreshold"
        Me.RCthreshold.Size = New System.Drawing.Size(32, 20)
        Me.RCthreshold.TabIndex = 41
        Me.RCthreshold.Text = "100"
        Me.RCthreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TNthreshold
        '
        Me.TNthreshold.Location = New System.Drawing.Point(440, 384)
        Me.TNthreshold.Name = "TNthreshold"
        Me.TNthreshold.Size = New System.Drawing.Size(32, 20)
        Me.TNthreshold.TabIndex = 42
        Me.TNthreshold.Text = "100"
        Me.TNthreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PAthreshold
        '
        Me.PAthreshold.Location = New System.Drawing.Point(440, 240)
        Me.PAthreshold.Name = "PAthreshold"
        Me.PAthreshold.Size = New System.Drawing.Size(32, 20)
        Me.PAthreshold.TabIndex = 43
        Me.PAthreshold.Text = "100"
        Me.PAthreshold.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(376, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 23)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Threshhold"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(864, 384)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 23)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "Threshhold"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Location = New System.Drawing.Point(864, 248)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 23)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Threshhold"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(376, 384)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 23)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "Threshhold"
        '
        'hiddenval2
        '
        Me.hiddenval2.Location = New System.Drawing.Point(0, 304)
        Me.hiddenval2.Name = "hiddenval2"
        Me.hiddenval2.Size = New System.Drawing.Size(24, 23)
        Me.hiddenval2.TabIndex = 48
        Me.hiddenval2.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(376, 528)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 23)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "Threshhold"
        '
        'extra1threshold1
        '
        Me.extra1threshold1.Location = New System.Drawing.Point(440, 528)
        Me.extra1threshold1.Name = "extra1threshold1"
        Me.extra1threshold1.Size = New System.Drawing.Size(32, 20)
        Me.extra1threshold1.TabIndex = 54
        Me.extra1threshold1.Text = "100"
        Me.extra1threshold1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'extra1checkbox1
        '
        Me.extra1checkbox1.Location = New System.Drawing.Point(24, 520)
        Me.extra1checkbox1.Name = "extra1checkbox1"
        Me.extra1checkbox1.Size = New System.Drawing.Size(16, 24)
        Me.extra1checkbox1.TabIndex = 53
        '
        'extra1ListBox1
        '
        Me.extra1ListBox1.Location = New System.Drawing.Point(56, 592)
        Me.extra1ListBox1.Name = "extra1ListBox1"
        Me.extra1ListBox1.ScrollAlwaysVisible = True
        Me.extra1ListBox1.Size = New System.Drawing.Size(416, 69)
        Me.extra1ListBox1.TabIndex = 52
        '
        'extra1ProgressBar1
        '
        Me.extra1ProgressBar1.Location = New System.Drawing.Point(56, 560)
        Me.extra1ProgressBar1.Name = "extra1ProgressBar1"
        Me.extra1ProgressBar1.Size = New System.Drawing.Size(350, 23)
        Me.extra1ProgressBar1.Step = 5
        Me.extra1ProgressBar1.TabIndex = 50
        '
        'extra1label1
        '
        Me.extra1label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extra1label1.ForeColor = System.Drawing.Color.Black
        Me.extra1label1.Location = New System.Drawing.Point(416, 560)
        Me.extra1label1.Name = "extra1label1"
        Me.extra1label1.Size = New System.Drawing.Size(48, 23)
        Me.extra1label1.TabIndex = 49
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Location = New System.Drawing.Point(864, 528)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 23)
        Me.Label13.TabIndex = 62
        Me.Label13.Text = "Threshhold"
        '
        'extra2threshold2
        '
        Me.extra2threshold2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.extra2threshold2.Location = New System.Drawing.Point(928, 528)
        Me.extra2threshold2.Name = "extra2threshold2"
        Me.extra2threshold2.Size = New System.Drawing.Size(32, 20)
        Me.extra2threshold2.TabIndex = 61
        Me.extra2threshold2.Text = "100"
        Me.extra2threshold2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'extra2CheckBox2
        '
        Me.extra2CheckBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.extra2CheckBox2.Location = New System.Drawing.Point(512, 520)
        Me.extra2CheckBox2.Name = "extra2CheckBox2"
        Me.extra2CheckBox2.Size = New System.Drawing.Size(16, 24)
        Me.extra2CheckBox2.TabIndex = 60
        '
        'extra2ListBox2
        '
        Me.extra2ListBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.extra2ListBox2.Location = New System.Drawing.Point(544, 592)
        Me.extra2ListBox2.Name = "extra2ListBox2"
        Me.extra2ListBox2.ScrollAlwaysVisible = True
        Me.extra2ListBox2.Size = New System.Drawing.Size(416, 69)
        Me.extra2ListBox2.TabIndex = 59
        '
        'extra2ProgressBar2
        '
        Me.extra2ProgressBar2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.extra2ProgressBar2.Location = New System.Drawing.Point(544, 560)
        Me.extra2ProgressBar2.Name = "extra2ProgressBar2"
        Me.extra2ProgressBar2.Size = New System.Drawing.Size(350, 23)
        Me.extra2ProgressBar2.Step = 5
        Me.extra2ProgressBar2.TabIndex = 57
        '
        'extra2label2
        '
        Me.extra2label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.extra2label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.extra2label2.ForeColor = System.Drawing.Color.Black
        Me.extra2label2.Location = New System.Drawing.Point(904, 560)
        Me.extra2label2.Name = "extra2label2"
        Me.extra2label2.Size = New System.Drawing.Size(48, 23)
        Me.extra2label2.TabIndex = 56
        '
        'servername5
        '
        Me.servername5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servername5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.servername5.Location = New System.Drawing.Point(56, 528)
        Me.servername5.Name = "servername5"
        Me.servername5.Size = New System.Drawing.Size(192, 24)
        Me.servername5.TabIndex = 64
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Textfiles | *.txt"
        Me.OpenFileDialog1.InitialDirectory = "."
        Me.OpenFileDialog1.Title = "Open Config file"
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Location = New System.Drawing.Point(-496, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(2000, 128)
        Me.PictureBox4.TabIndex = 66
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-24, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1064, 128)
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-24, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1000, 118)
        Me.PictureBox2.TabIndex = 69
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'servername6
        '
        Me.servername6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.servername6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.servername6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.servername6.Location = New System.Drawing.Point(544, 528)
        Me.servername6.Name = "servername6"
        Me.servername6.Size = New System.Drawing.Size(192, 24)
        Me.servername6.TabIndex = 70
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(992, 678)
        Me.Controls.Add(Me.servername6)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.servername5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.extra2threshold2)
        Me.Controls.Add(Me.extra2CheckBox2)
        Me.Controls.Add(Me.extra2ListBox2)
        Me.Controls.Add(Me.extra2ProgressBar2)
        Me.Controls.Add(Me.extra2label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.extra1threshold1)
        Me.Controls.Add(Me.extra1checkbox1)
        Me.Controls.Add(Me.extra1ListBox1)
        Me.Controls.Add(Me.extra1ProgressBar1)
        Me.Controls.Add(Me.extra1label1)
        Me.Controls.Add(Me.hiddenval2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PAthreshold)
        Me.Controls.Add(Me.TNthreshold)
        Me.Controls.Add(Me.RCthreshold)
        Me.Controls.Add(Me.mdthreshold)
        Me.Controls.Add(Me.hiddenval)
        Me.Controls.Add(Me.MDActive)
        Me.Controls.Add(Me.MDListBox)
        Me.Controls.Add(Me.servername4)
        Me.Controls.Add(Me.MDProgressBar)
        Me.Controls.Add(Me.MDlabel)
        Me.Controls.Add(Me.RCActive)
        Me.Controls.Add(Me.TNActive)
        Me.Controls.Add(Me.PAactive)
        Me.Controls.Add(Me.RCListBox)
        Me.Controls.Add(Me.TNListBox)
        Me.Controls.Add(Me.servername2)
        Me.Controls.Add(Me.RCProgressBar)
        Me.Controls.Add(Me.RCLabel)
        Me.Controls.Add(Me.servername3)
        Me.Controls.Add(Me.TNProgressBar)
        Me.Controls.Add(Me.TNLabel)
        Me.Controls.Add(Me.servername1)
        Me.Controls.Add(Me.PAProgressBar)
        Me.Controls.Add(Me.PALabel)
        Me.Controls.Add(Me.PAListBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Flashlight for Exchange - Trial Version"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
