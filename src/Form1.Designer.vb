Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txt1 As System.Windows.Forms.RichTextBox
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents cmd2 As System.Windows.Forms.Button
    Friend WithEvents cmd3 As System.Windows.Forms.Button
    Friend WithEvents cmd9 As System.Windows.Forms.Button
    Friend WithEvents cmd1 As System.Windows.Forms.Button
    Friend WithEvents cmd10 As System.Windows.Forms.Button
    Friend WithEvents cmd4 As System.Windows.Forms.Button
    Friend WithEvents cmd5 As System.Windows.Forms.Button
    Friend WithEvents cmd7 As System.Windows.Forms.Button
    Friend WithEvents cmd12 As System.Windows.Forms.Button
    Friend WithEvents cmd11 As System.Windows.Forms.Button
    Friend WithEvents cmd8 As System.Windows.Forms.Button
    Friend WithEvents cmd6 As System.Windows.Forms.Button
    Friend WithEvents cmd13 As System.Windows.Forms.Button
    Friend WithEvents cmd14 As System.Windows.Forms.Button
    Friend WithEvents cmd15 As System.Windows.Forms.Button
    Friend WithEvents cmd16 As System.Windows.Forms.Button
    Friend WithEvents cmd17 As System.Windows.Forms.Button
    Friend WithEvents cmd22 As System.Windows.Forms.Button
    Friend WithEvents cmd18 As System.Windows.Forms.Button
    Friend WithEvents cmd21 As System.Windows.Forms.Button
    Friend WithEvents cmd20 As System.Windows.Forms.Button
    Friend WithEvents cmd19 As System.Windows.Forms.Button
    Friend WithEvents cmd23 As System.Windows.Forms.Button
    Friend WithEvents cmd24 As System.Windows.Forms.Button
    Friend WithEvents cmd25 As System.Windows.Forms.Button
    Friend WithEvents btn_ar As System.Windows.Forms.Button
    Friend WithEvents btn_en As System.Windows.Forms.Button
    Friend WithEvents st1 As System.Windows.Forms.StatusBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lnk1 As System.Windows.Forms.LinkLabel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.st1 = New System.Windows.Forms.StatusBar
        Me.txt1 = New System.Windows.Forms.RichTextBox
        Me.btn1 = New System.Windows.Forms.Button
        Me.lbl1 = New System.Windows.Forms.Label
        Me.cmd2 = New System.Windows.Forms.Button
        Me.cmd3 = New System.Windows.Forms.Button
        Me.cmd9 = New System.Windows.Forms.Button
        Me.cmd1 = New System.Windows.Forms.Button
        Me.cmd10 = New System.Windows.Forms.Button
        Me.cmd4 = New System.Windows.Forms.Button
        Me.cmd5 = New System.Windows.Forms.Button
        Me.cmd7 = New System.Windows.Forms.Button
        Me.cmd12 = New System.Windows.Forms.Button
        Me.cmd11 = New System.Windows.Forms.Button
        Me.cmd8 = New System.Windows.Forms.Button
        Me.cmd6 = New System.Windows.Forms.Button
        Me.cmd13 = New System.Windows.Forms.Button
        Me.cmd14 = New System.Windows.Forms.Button
        Me.cmd15 = New System.Windows.Forms.Button
        Me.cmd16 = New System.Windows.Forms.Button
        Me.cmd17 = New System.Windows.Forms.Button
        Me.cmd22 = New System.Windows.Forms.Button
        Me.cmd18 = New System.Windows.Forms.Button
        Me.cmd21 = New System.Windows.Forms.Button
        Me.cmd20 = New System.Windows.Forms.Button
        Me.cmd19 = New System.Windows.Forms.Button
        Me.cmd23 = New System.Windows.Forms.Button
        Me.cmd24 = New System.Windows.Forms.Button
        Me.cmd25 = New System.Windows.Forms.Button
        Me.btn_ar = New System.Windows.Forms.Button
        Me.btn_en = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.lnk1 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'st1
        '
        Me.st1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.st1.Location = New System.Drawing.Point(0, 278)
        Me.st1.Name = "st1"
        Me.st1.Size = New System.Drawing.Size(472, 16)
        Me.st1.TabIndex = 0
        Me.st1.Text = "Created & Coded By MIDEVIO© ¦"
        '
        'txt1
        '
        Me.txt1.BackColor = System.Drawing.Color.PeachPuff
        Me.txt1.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.txt1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.txt1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.txt1.Location = New System.Drawing.Point(72, 8)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(328, 40)
        Me.txt1.TabIndex = 1
        Me.txt1.Text = ""
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.Color.Transparent
        Me.btn1.BackgroundImage = CType(resources.GetObject("btn1.BackgroundImage"), System.Drawing.Image)
        Me.btn1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btn1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.btn1.Location = New System.Drawing.Point(72, 56)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(152, 24)
        Me.btn1.TabIndex = 2
        Me.btn1.Text = "Clear ^ text"
        '
        'lbl1
        '
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lbl1.Font = New System.Drawing.Font("Andalus", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Navy
        Me.lbl1.Location = New System.Drawing.Point(328, 232)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(112, 24)
        Me.lbl1.TabIndex = 3
        Me.lbl1.Text = "QUAVOTIA LAB ®"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.Color.Transparent
        Me.cmd2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd2.ForeColor = System.Drawing.Color.Gold
        Me.cmd2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd2.Location = New System.Drawing.Point(112, 88)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(24, 24)
        Me.cmd2.TabIndex = 4
        Me.cmd2.Text = "©"
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.Color.Transparent
        Me.cmd3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd3.ForeColor = System.Drawing.Color.Gold
        Me.cmd3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd3.Location = New System.Drawing.Point(144, 88)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(24, 24)
        Me.cmd3.TabIndex = 5
        Me.cmd3.Text = "®"
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.Color.Transparent
        Me.cmd9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd9.ForeColor = System.Drawing.Color.Gold
        Me.cmd9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd9.Location = New System.Drawing.Point(336, 88)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(24, 24)
        Me.cmd9.TabIndex = 6
        Me.cmd9.Text = "¦"
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.Color.Transparent
        Me.cmd1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd1.ForeColor = System.Drawing.Color.Gold
        Me.cmd1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd1.Location = New System.Drawing.Point(288, 120)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(24, 24)
        Me.cmd1.TabIndex = 7
        Me.cmd1.Text = "☺"
        '
        'cmd10
        '
        Me.cmd10.BackColor = System.Drawing.Color.Transparent
        Me.cmd10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd10.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd10.ForeColor = System.Drawing.Color.Gold
        Me.cmd10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd10.Location = New System.Drawing.Point(128, 120)
        Me.cmd10.Name = "cmd10"
        Me.cmd10.Size = New System.Drawing.Size(24, 24)
        Me.cmd10.TabIndex = 8
        Me.cmd10.Text = "☼"
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.Color.Transparent
        Me.cmd4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd4.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd4.ForeColor = System.Drawing.Color.Gold
        Me.cmd4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd4.Location = New System.Drawing.Point(176, 88)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(24, 24)
        Me.cmd4.TabIndex = 9
        Me.cmd4.Text = "™"
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.Color.Transparent
        Me.cmd5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd5.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd5.ForeColor = System.Drawing.Color.Gold
        Me.cmd5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd5.Location = New System.Drawing.Point(208, 88)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(24, 24)
        Me.cmd5.TabIndex = 10
        Me.cmd5.Text = "½"
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.Color.Transparent
        Me.cmd7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd7.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd7.ForeColor = System.Drawing.Color.Gold
        Me.cmd7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd7.Location = New System.Drawing.Point(272, 88)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(24, 24)
        Me.cmd7.TabIndex = 11
        Me.cmd7.Text = "¼"
        '
        'cmd12
        '
        Me.cmd12.BackColor = System.Drawing.Color.Transparent
        Me.cmd12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd12.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd12.ForeColor = System.Drawing.Color.Gold
        Me.cmd12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd12.Location = New System.Drawing.Point(160, 120)
        Me.cmd12.Name = "cmd12"
        Me.cmd12.Size = New System.Drawing.Size(24, 24)
        Me.cmd12.TabIndex = 12
        Me.cmd12.Text = "¤"
        '
        'cmd11
        '
        Me.cmd11.BackColor = System.Drawing.Color.Transparent
        Me.cmd11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd11.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd11.ForeColor = System.Drawing.Color.Gold
        Me.cmd11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd11.Location = New System.Drawing.Point(376, 88)
        Me.cmd11.Name = "cmd11"
        Me.cmd11.Size = New System.Drawing.Size(24, 24)
        Me.cmd11.TabIndex = 13
        Me.cmd11.Text = "£"
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.Color.Transparent
        Me.cmd8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd8.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd8.ForeColor = System.Drawing.Color.Gold
        Me.cmd8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd8.Location = New System.Drawing.Point(304, 88)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(24, 24)
        Me.cmd8.TabIndex = 14
        Me.cmd8.Text = "~"
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.Color.Transparent
        Me.cmd6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd6.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd6.ForeColor = System.Drawing.Color.Gold
        Me.cmd6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd6.Location = New System.Drawing.Point(240, 88)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(24, 24)
        Me.cmd6.TabIndex = 15
        Me.cmd6.Text = "¾"
        '
        'cmd13
        '
        Me.cmd13.BackColor = System.Drawing.Color.Transparent
        Me.cmd13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd13.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd13.ForeColor = System.Drawing.Color.Gold
        Me.cmd13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd13.Location = New System.Drawing.Point(72, 88)
        Me.cmd13.Name = "cmd13"
        Me.cmd13.Size = New System.Drawing.Size(24, 24)
        Me.cmd13.TabIndex = 16
        Me.cmd13.Text = "§"
        '
        'cmd14
        '
        Me.cmd14.BackColor = System.Drawing.Color.Transparent
        Me.cmd14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd14.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd14.ForeColor = System.Drawing.Color.Gold
        Me.cmd14.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd14.Location = New System.Drawing.Point(224, 120)
        Me.cmd14.Name = "cmd14"
        Me.cmd14.Size = New System.Drawing.Size(24, 24)
        Me.cmd14.TabIndex = 17
        Me.cmd14.Text = "☻"
        '
        'cmd15
        '
        Me.cmd15.BackColor = System.Drawing.Color.Transparent
        Me.cmd15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd15.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd15.ForeColor = System.Drawing.Color.Gold
        Me.cmd15.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd15.Location = New System.Drawing.Point(256, 120)
        Me.cmd15.Name = "cmd15"
        Me.cmd15.Size = New System.Drawing.Size(24, 24)
        Me.cmd15.TabIndex = 18
        Me.cmd15.Text = "||"
        '
        'cmd16
        '
        Me.cmd16.BackColor = System.Drawing.Color.Transparent
        Me.cmd16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd16.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd16.ForeColor = System.Drawing.Color.Gold
        Me.cmd16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd16.Location = New System.Drawing.Point(192, 120)
        Me.cmd16.Name = "cmd16"
        Me.cmd16.Size = New System.Drawing.Size(24, 24)
        Me.cmd16.TabIndex = 19
        Me.cmd16.Text = "»"
        '
        'cmd17
        '
        Me.cmd17.BackColor = System.Drawing.Color.Transparent
        Me.cmd17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd17.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd17.ForeColor = System.Drawing.Color.Gold
        Me.cmd17.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd17.Location = New System.Drawing.Point(320, 120)
        Me.cmd17.Name = "cmd17"
        Me.cmd17.Size = New System.Drawing.Size(24, 24)
        Me.cmd17.TabIndex = 20
        Me.cmd17.Text = "¥"
        '
        'cmd22
        '
        Me.cmd22.BackColor = System.Drawing.Color.Transparent
        Me.cmd22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd22.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd22.ForeColor = System.Drawing.Color.Gold
        Me.cmd22.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd22.Location = New System.Drawing.Point(192, 184)
        Me.cmd22.Name = "cmd22"
        Me.cmd22.Size = New System.Drawing.Size(24, 24)
        Me.cmd22.TabIndex = 21
        Me.cmd22.Text = "¹"
        '
        'cmd18
        '
        Me.cmd18.BackColor = System.Drawing.Color.Transparent
        Me.cmd18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd18.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd18.ForeColor = System.Drawing.Color.Gold
        Me.cmd18.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd18.Location = New System.Drawing.Point(144, 152)
        Me.cmd18.Name = "cmd18"
        Me.cmd18.Size = New System.Drawing.Size(40, 24)
        Me.cmd18.TabIndex = 22
        Me.cmd18.Text = "^_^"
        '
        'cmd21
        '
        Me.cmd21.BackColor = System.Drawing.Color.Transparent
        Me.cmd21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd21.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd21.ForeColor = System.Drawing.Color.Gold
        Me.cmd21.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd21.Location = New System.Drawing.Point(288, 152)
        Me.cmd21.Name = "cmd21"
        Me.cmd21.Size = New System.Drawing.Size(40, 24)
        Me.cmd21.TabIndex = 23
        Me.cmd21.Text = "/_\"
        '
        'cmd20
        '
        Me.cmd20.BackColor = System.Drawing.Color.Transparent
        Me.cmd20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd20.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd20.ForeColor = System.Drawing.Color.Gold
        Me.cmd20.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd20.Location = New System.Drawing.Point(240, 152)
        Me.cmd20.Name = "cmd20"
        Me.cmd20.Size = New System.Drawing.Size(40, 24)
        Me.cmd20.TabIndex = 24
        Me.cmd20.Text = "#_#"
        '
        'cmd19
        '
        Me.cmd19.BackColor = System.Drawing.Color.Transparent
        Me.cmd19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd19.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd19.ForeColor = System.Drawing.Color.Gold
        Me.cmd19.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd19.Location = New System.Drawing.Point(192, 152)
        Me.cmd19.Name = "cmd19"
        Me.cmd19.Size = New System.Drawing.Size(40, 24)
        Me.cmd19.TabIndex = 25
        Me.cmd19.Text = "^_*"
        '
        'cmd23
        '
        Me.cmd23.BackColor = System.Drawing.Color.Transparent
        Me.cmd23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd23.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd23.ForeColor = System.Drawing.Color.Gold
        Me.cmd23.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd23.Location = New System.Drawing.Point(224, 184)
        Me.cmd23.Name = "cmd23"
        Me.cmd23.Size = New System.Drawing.Size(24, 24)
        Me.cmd23.TabIndex = 26
        Me.cmd23.Text = "²"
        '
        'cmd24
        '
        Me.cmd24.BackColor = System.Drawing.Color.Transparent
        Me.cmd24.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd24.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd24.ForeColor = System.Drawing.Color.Gold
        Me.cmd24.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd24.Location = New System.Drawing.Point(256, 184)
        Me.cmd24.Name = "cmd24"
        Me.cmd24.Size = New System.Drawing.Size(24, 24)
        Me.cmd24.TabIndex = 27
        Me.cmd24.Text = "³"
        '
        'cmd25
        '
        Me.cmd25.BackColor = System.Drawing.Color.Transparent
        Me.cmd25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmd25.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.cmd25.ForeColor = System.Drawing.Color.Gold
        Me.cmd25.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd25.Location = New System.Drawing.Point(200, 216)
        Me.cmd25.Name = "cmd25"
        Me.cmd25.Size = New System.Drawing.Size(72, 24)
        Me.cmd25.TabIndex = 28
        Me.cmd25.Text = "MIDEVIO©"
        '
        'btn_ar
        '
        Me.btn_ar.BackColor = System.Drawing.Color.Transparent
        Me.btn_ar.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_ar.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btn_ar.ForeColor = System.Drawing.Color.Gold
        Me.btn_ar.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_ar.Location = New System.Drawing.Point(400, 8)
        Me.btn_ar.Name = "btn_ar"
        Me.btn_ar.Size = New System.Drawing.Size(64, 40)
        Me.btn_ar.TabIndex = 29
        Me.btn_ar.Text = "للعربي"
        '
        'btn_en
        '
        Me.btn_en.BackColor = System.Drawing.Color.Transparent
        Me.btn_en.Enabled = False
        Me.btn_en.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_en.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btn_en.ForeColor = System.Drawing.Color.Gold
        Me.btn_en.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_en.Location = New System.Drawing.Point(8, 8)
        Me.btn_en.Name = "btn_en"
        Me.btn_en.Size = New System.Drawing.Size(64, 40)
        Me.btn_en.TabIndex = 30
        Me.btn_en.Text = "4 English"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Gold
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(176, 248)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 24)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = ".:: Exit ::."
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Transparent
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Button2.Location = New System.Drawing.Point(248, 56)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(152, 24)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "Copy ^ text"
        '
        'lnk1
        '
        Me.lnk1.BackColor = System.Drawing.Color.Transparent
        Me.lnk1.ForeColor = System.Drawing.Color.Transparent
        Me.lnk1.Location = New System.Drawing.Point(8, 256)
        Me.lnk1.Name = "lnk1"
        Me.lnk1.Size = New System.Drawing.Size(56, 16)
        Me.lnk1.TabIndex = 33
        Me.lnk1.TabStop = True
        Me.lnk1.Text = "E-mail me"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(472, 294)
        Me.Controls.Add(Me.lnk1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btn_en)
        Me.Controls.Add(Me.btn_ar)
        Me.Controls.Add(Me.cmd25)
        Me.Controls.Add(Me.cmd24)
        Me.Controls.Add(Me.cmd23)
        Me.Controls.Add(Me.cmd19)
        Me.Controls.Add(Me.cmd20)
        Me.Controls.Add(Me.cmd21)
        Me.Controls.Add(Me.cmd18)
        Me.Controls.Add(Me.cmd22)
        Me.Controls.Add(Me.cmd17)
        Me.Controls.Add(Me.cmd16)
        Me.Controls.Add(Me.cmd15)
        Me.Controls.Add(Me.cmd14)
        Me.Controls.Add(Me.cmd13)
        Me.Controls.Add(Me.cmd6)
        Me.Controls.Add(Me.cmd8)
        Me.Controls.Add(Me.cmd11)
        Me.Controls.Add(Me.cmd12)
        Me.Controls.Add(Me.cmd7)
        Me.Controls.Add(Me.cmd5)
        Me.Controls.Add(Me.cmd4)
        Me.Controls.Add(Me.cmd10)
        Me.Controls.Add(Me.cmd1)
        Me.Controls.Add(Me.cmd9)
        Me.Controls.Add(Me.cmd3)
        Me.Controls.Add(Me.cmd2)
        Me.Controls.Add(Me.lbl1)
        Me.Controls.Add(Me.btn1)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.st1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "©® By MIDEVIO©"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
