Partial Class crawl4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(crawl4))
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtbn1 = New System.Windows.Forms.TextBox
        Me.txtcn2 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.btnAddNew2 = New System.Windows.Forms.Button
        Me.btnUpdate2 = New System.Windows.Forms.Button
        Me.btnCommit2 = New System.Windows.Forms.Button
        Me.btnDelete2 = New System.Windows.Forms.Button
        Me.cancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txttrans = New System.Windows.Forms.TextBox
        Me.Picbn = New System.Windows.Forms.PictureBox
        Me.bnpos1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.bnpos = New System.Windows.Forms.TextBox
        Me.txtbn = New System.Windows.Forms.TextBox
        Me.btnComit = New System.Windows.Forms.Button
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.Label44 = New System.Windows.Forms.Label
        Me.btnBN = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Piccn = New System.Windows.Forms.PictureBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.lg2pos = New System.Windows.Forms.TextBox
        Me.lg1pos = New System.Windows.Forms.TextBox
        Me.scpos = New System.Windows.Forms.TextBox
        Me.cnpos = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtlg2 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.TrackBar10 = New System.Windows.Forms.TrackBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.txtlg1 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TrackBar6 = New System.Windows.Forms.TrackBar
        Me.Label24 = New System.Windows.Forms.Label
        Me.txtsc = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtcn = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TrackBar8 = New System.Windows.Forms.TrackBar
        Me.btnCN = New System.Windows.Forms.Button
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Button15 = New System.Windows.Forms.Button
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.TrackBar15 = New System.Windows.Forms.TrackBar
        Me.txtcsa = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.TrackBar14 = New System.Windows.Forms.TrackBar
        Me.txtcsh = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TrackBar12 = New System.Windows.Forms.TrackBar
        Me.txtcsw = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnedit = New System.Windows.Forms.Button
        Me.btnAddNew1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label15 = New System.Windows.Forms.Label
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Button20 = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.autopos = New System.Windows.Forms.TextBox
        Me.datapos = New System.Windows.Forms.TextBox
        Me.bit = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.datapos1 = New System.Windows.Forms.TextBox
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.speed = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Pic = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.txtmstyle = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer
        Me.AxWindowsMediaPlayer3 = New AxWMPLib.AxWindowsMediaPlayer
        Me.banner = New AxWMPLib.AxWindowsMediaPlayer
        Me.compname = New AxWMPLib.AxWindowsMediaPlayer
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Dim Timer1 As System.Windows.Forms.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Picbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Piccn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.banner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.compname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        AddHandler Timer1.Tick, AddressOf Me.Timer1_Tick
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(275, 681)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'txtbn1
        '
        Me.txtbn1.Location = New System.Drawing.Point(369, 683)
        Me.txtbn1.Name = "txtbn1"
        Me.txtbn1.Size = New System.Drawing.Size(144, 20)
        Me.txtbn1.TabIndex = 1
        Me.txtbn1.Visible = False
        '
        'txtcn2
        '
        Me.txtcn2.Location = New System.Drawing.Point(530, 683)
        Me.txtcn2.Name = "txtcn2"
        Me.txtcn2.Size = New System.Drawing.Size(144, 20)
        Me.txtcn2.TabIndex = 2
        Me.txtcn2.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(72, 683)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "first"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(177, 683)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "prev"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(273, 683)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "next"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(367, 683)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "last"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'btnAddNew2
        '
        Me.btnAddNew2.Location = New System.Drawing.Point(851, 683)
        Me.btnAddNew2.Name = "btnAddNew2"
        Me.btnAddNew2.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNew2.TabIndex = 7
        Me.btnAddNew2.Text = "add"
        Me.btnAddNew2.UseVisualStyleBackColor = True
        Me.btnAddNew2.Visible = False
        '
        'btnUpdate2
        '
        Me.btnUpdate2.Location = New System.Drawing.Point(668, 683)
        Me.btnUpdate2.Name = "btnUpdate2"
        Me.btnUpdate2.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate2.TabIndex = 8
        Me.btnUpdate2.Text = "update"
        Me.btnUpdate2.UseVisualStyleBackColor = True
        Me.btnUpdate2.Visible = False
        '
        'btnCommit2
        '
        Me.btnCommit2.Location = New System.Drawing.Point(758, 683)
        Me.btnCommit2.Name = "btnCommit2"
        Me.btnCommit2.Size = New System.Drawing.Size(75, 23)
        Me.btnCommit2.TabIndex = 9
        Me.btnCommit2.Text = "commit"
        Me.btnCommit2.UseVisualStyleBackColor = True
        Me.btnCommit2.Visible = False
        '
        'btnDelete2
        '
        Me.btnDelete2.Location = New System.Drawing.Point(575, 683)
        Me.btnDelete2.Name = "btnDelete2"
        Me.btnDelete2.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete2.TabIndex = 10
        Me.btnDelete2.Text = "delete"
        Me.btnDelete2.UseVisualStyleBackColor = True
        Me.btnDelete2.Visible = False
        '
        'cancel
        '
        Me.cancel.Location = New System.Drawing.Point(494, 683)
        Me.cancel.Name = "cancel"
        Me.cancel.Size = New System.Drawing.Size(75, 23)
        Me.cancel.TabIndex = 11
        Me.cancel.Text = "cancel"
        Me.cancel.UseVisualStyleBackColor = True
        Me.cancel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(784, 683)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(706, 683)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("SutonnyEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(321, 30)
        Me.TabControl1.Location = New System.Drawing.Point(16, 520)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(980, 150)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 155
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleName = ""
        Me.TabPage1.BackColor = System.Drawing.Color.Red
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.txttrans)
        Me.TabPage1.Controls.Add(Me.Picbn)
        Me.TabPage1.Controls.Add(Me.bnpos1)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TrackBar1)
        Me.TabPage1.Controls.Add(Me.bnpos)
        Me.TabPage1.Controls.Add(Me.txtbn)
        Me.TabPage1.Controls.Add(Me.btnComit)
        Me.TabPage1.Controls.Add(Me.PictureBox13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.TrackBar5)
        Me.TabPage1.Controls.Add(Me.Label44)
        Me.TabPage1.Controls.Add(Me.btnBN)
        Me.TabPage1.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.ForeColor = System.Drawing.Color.Black
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(972, 112)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "e¨vbvi"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txttrans
        '
        Me.txttrans.Location = New System.Drawing.Point(764, 11)
        Me.txttrans.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txttrans.Name = "txttrans"
        Me.txttrans.Size = New System.Drawing.Size(50, 30)
        Me.txttrans.TabIndex = 206
        Me.txttrans.Text = "1"
        '
        'Picbn
        '
        Me.Picbn.Image = My.Resources.Resources.bk1
        Me.Picbn.Location = New System.Drawing.Point(176, -2)
        Me.Picbn.Name = "Picbn"
        Me.Picbn.Size = New System.Drawing.Size(795, 113)
        Me.Picbn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picbn.TabIndex = 192
        Me.Picbn.TabStop = False
        '
        'bnpos1
        '
        Me.bnpos1.Location = New System.Drawing.Point(692, 2)
        Me.bnpos1.Name = "bnpos1"
        Me.bnpos1.Size = New System.Drawing.Size(122, 30)
        Me.bnpos1.TabIndex = 191
        Me.bnpos1.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Red
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(404, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 22)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Red
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(885, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 22)
        Me.Label4.TabIndex = 189
        Me.Label4.Text = "1024"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Red
        Me.Label5.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(291, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 19)
        Me.Label5.TabIndex = 188
        Me.Label5.Text = "Wvb/evg  : -"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Red
        Me.TrackBar1.Location = New System.Drawing.Point(402, 64)
        Me.TrackBar1.Maximum = 1024
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(489, 45)
        Me.TrackBar1.TabIndex = 187
        '
        'bnpos
        '
        Me.bnpos.Location = New System.Drawing.Point(564, 1)
        Me.bnpos.Name = "bnpos"
        Me.bnpos.Size = New System.Drawing.Size(122, 30)
        Me.bnpos.TabIndex = 186
        Me.bnpos.Text = "0"
        '
        'txtbn
        '
        Me.txtbn.Location = New System.Drawing.Point(183, 74)
        Me.txtbn.Name = "txtbn"
        Me.txtbn.Size = New System.Drawing.Size(102, 30)
        Me.txtbn.TabIndex = 163
        Me.txtbn.Text = "0"
        Me.txtbn.Visible = False
        '
        'btnComit
        '
        Me.btnComit.BackColor = System.Drawing.Color.Blue
        Me.btnComit.Enabled = False
        Me.btnComit.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComit.ForeColor = System.Drawing.Color.White
        Me.btnComit.Location = New System.Drawing.Point(6, 71)
        Me.btnComit.Name = "btnComit"
        Me.btnComit.Size = New System.Drawing.Size(149, 35)
        Me.btnComit.TabIndex = 161
        Me.btnComit.Text = "‡mf"
        Me.btnComit.UseVisualStyleBackColor = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Location = New System.Drawing.Point(167, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(10, 115)
        Me.PictureBox13.TabIndex = 150
        Me.PictureBox13.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Red
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(404, 46)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 22)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Red
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(892, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 22)
        Me.Label14.TabIndex = 142
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Red
        Me.Label13.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(291, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 19)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "Dci/bxP : -"
        '
        'TrackBar5
        '
        Me.TrackBar5.BackColor = System.Drawing.Color.Red
        Me.TrackBar5.Location = New System.Drawing.Point(402, 19)
        Me.TrackBar5.Maximum = 553
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(489, 45)
        Me.TrackBar5.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Red
        Me.Label44.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(187, 6)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(152, 19)
        Me.Label44.TabIndex = 122
        Me.Label44.Text = "e¨vbvi cwRkb --"
        '
        'btnBN
        '
        Me.btnBN.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnBN.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBN.ForeColor = System.Drawing.Color.White
        Me.btnBN.Location = New System.Drawing.Point(6, 6)
        Me.btnBN.Name = "btnBN"
        Me.btnBN.Size = New System.Drawing.Size(149, 59)
        Me.btnBN.TabIndex = 2
        Me.btnBN.Text = "GW e¨vbvi"
        Me.btnBN.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Red
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.Controls.Add(Me.Piccn)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button12)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button6)
        Me.TabPage2.Controls.Add(Me.lg2pos)
        Me.TabPage2.Controls.Add(Me.lg1pos)
        Me.TabPage2.Controls.Add(Me.scpos)
        Me.TabPage2.Controls.Add(Me.cnpos)
        Me.TabPage2.Controls.Add(Me.Button13)
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Controls.Add(Me.txtlg2)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.TrackBar10)
        Me.TabPage2.Controls.Add(Me.Label29)
        Me.TabPage2.Controls.Add(Me.txtlg1)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.TrackBar6)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.txtsc)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label28)
        Me.TabPage2.Controls.Add(Me.TrackBar4)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.txtcn)
        Me.TabPage2.Controls.Add(Me.Label32)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.TrackBar8)
        Me.TabPage2.Controls.Add(Me.btnCN)
        Me.TabPage2.Controls.Add(Me.PictureBox17)
        Me.TabPage2.Controls.Add(Me.PictureBox16)
        Me.TabPage2.Controls.Add(Me.PictureBox14)
        Me.TabPage2.Controls.Add(Me.PictureBox4)
        Me.TabPage2.Font = New System.Drawing.Font("SutonnyEMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(972, 112)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "†Kv¤úvbx bvg,¯Œj,†jv‡Mv"
        '
        'Piccn
        '
        Me.Piccn.Image = My.Resources.Resources.bk1
        Me.Piccn.Location = New System.Drawing.Point(240, 0)
        Me.Piccn.Name = "Piccn"
        Me.Piccn.Size = New System.Drawing.Size(741, 113)
        Me.Piccn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Piccn.TabIndex = 190
        Me.Piccn.TabStop = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button14.Font = New System.Drawing.Font("KarnaphuliEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(812, 7)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(150, 28)
        Me.Button14.TabIndex = 189
        Me.Button14.Text = "†jv‡Mv (Wvb)"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button12.Font = New System.Drawing.Font("KarnaphuliEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(631, 7)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 28)
        Me.Button12.TabIndex = 188
        Me.Button12.Text = "†jv‡Mv (evg)"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button11.Font = New System.Drawing.Font("KarnaphuliEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(253, 6)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(162, 28)
        Me.Button11.TabIndex = 187
        Me.Button11.Text = "†Kv¤úvbx †bg"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button6.Font = New System.Drawing.Font("KarnaphuliEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(450, 7)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 28)
        Me.Button6.TabIndex = 186
        Me.Button6.Text = " ¯Œj"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'lg2pos
        '
        Me.lg2pos.BackColor = System.Drawing.Color.Red
        Me.lg2pos.ForeColor = System.Drawing.Color.White
        Me.lg2pos.Location = New System.Drawing.Point(917, 81)
        Me.lg2pos.Name = "lg2pos"
        Me.lg2pos.Size = New System.Drawing.Size(49, 25)
        Me.lg2pos.TabIndex = 182
        Me.TrackBar10.Maximum = 1280
        Me.lg2pos.Text = "867"
        Me.lg2pos.Visible = False
        '
        'lg1pos
        '
        Me.lg1pos.BackColor = System.Drawing.Color.Red
        Me.lg1pos.ForeColor = System.Drawing.Color.White
        Me.lg1pos.Location = New System.Drawing.Point(746, 81)
        Me.lg1pos.Name = "lg1pos"
        Me.lg1pos.Size = New System.Drawing.Size(45, 25)
        Me.lg1pos.TabIndex = 181
        Me.lg1pos.Text = "0"
        Me.lg1pos.Visible = False
        '
        'scpos
        '
        Me.scpos.BackColor = System.Drawing.Color.Red
        Me.scpos.ForeColor = System.Drawing.Color.White
        Me.scpos.Location = New System.Drawing.Point(556, 86)
        Me.scpos.Name = "scpos"
        Me.scpos.Size = New System.Drawing.Size(44, 25)
        Me.scpos.TabIndex = 180
        Me.TrackBar4.Maximum = 1024
        Me.scpos.Text = "70"
        Me.scpos.Visible = False
        '
        'cnpos
        '
        Me.cnpos.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cnpos.ForeColor = System.Drawing.Color.White
        Me.cnpos.Location = New System.Drawing.Point(378, 85)
        Me.cnpos.Name = "cnpos"
        Me.cnpos.Size = New System.Drawing.Size(51, 25)
        Me.cnpos.TabIndex = 179
        Me.cnpos.Text = "0"
        Me.cnpos.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(3, 72)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(222, 35)
        Me.Button13.TabIndex = 178
        Me.Button13.Text = "‡mf"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Red
        Me.Label45.Font = New System.Drawing.Font("SutonnyEMJ", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(817, 49)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(60, 15)
        Me.Label45.TabIndex = 176
        Me.Label45.Text = "Wvb/evg"
        '
        'txtlg2
        '
        Me.txtlg2.BackColor = System.Drawing.Color.Red
        Me.txtlg2.ForeColor = System.Drawing.Color.White
        Me.txtlg2.Location = New System.Drawing.Point(932, 15)
        Me.txtlg2.Name = "txtlg2"
        Me.txtlg2.Size = New System.Drawing.Size(49, 25)
        Me.txtlg2.TabIndex = 175
        Me.txtlg2.Text = "0"
        Me.txtlg2.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Red
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(826, 88)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(20, 18)
        Me.Label46.TabIndex = 174
        Me.Label46.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Red
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(907, 43)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(55, 18)
        Me.Label48.TabIndex = 173
        Me.Label48.Text = "1024"
        '
        'TrackBar10
        '
        Me.TrackBar10.BackColor = System.Drawing.Color.Red
        Me.TrackBar10.Location = New System.Drawing.Point(826, 64)
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(108, 45)
        Me.TrackBar10.TabIndex = 172
        Me.TrackBar10.Value = 867
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Red
        Me.Label29.Font = New System.Drawing.Font("SutonnyEMJ", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(634, 46)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 15)
        Me.Label29.TabIndex = 170
        Me.Label29.Text = "Wvb/evg"
        '
        'txtlg1
        '
        Me.txtlg1.BackColor = System.Drawing.Color.Red
        Me.txtlg1.ForeColor = System.Drawing.Color.White
        Me.txtlg1.Location = New System.Drawing.Point(745, 19)
        Me.txtlg1.Name = "txtlg1"
        Me.txtlg1.Size = New System.Drawing.Size(45, 25)
        Me.txtlg1.TabIndex = 169
        Me.txtlg1.Text = "0"
        Me.txtlg1.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Red
        Me.Label42.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(640, 92)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 19)
        Me.Label42.TabIndex = 168
        Me.Label42.Text = "0"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Red
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(719, 43)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(55, 18)
        Me.Label43.TabIndex = 167
        Me.Label43.Text = "1024"
        '
        'TrackBar6
        '
        Me.TrackBar6.BackColor = System.Drawing.Color.Red
        Me.TrackBar6.Location = New System.Drawing.Point(637, 64)
        Me.TrackBar6.Maximum = 1024
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(107, 45)
        Me.TrackBar6.TabIndex = 166
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Red
        Me.Label24.Font = New System.Drawing.Font("SutonnyEMJ", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(452, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 15)
        Me.Label24.TabIndex = 164
        Me.Label24.Text = "Dci/bxP"
        '
        'txtsc
        '
        Me.txtsc.BackColor = System.Drawing.Color.Red
        Me.txtsc.ForeColor = System.Drawing.Color.White
        Me.txtsc.Location = New System.Drawing.Point(569, 33)
        Me.txtsc.Name = "txtsc"
        Me.txtsc.Size = New System.Drawing.Size(41, 25)
        Me.txtsc.TabIndex = 160
        Me.txtsc.Text = "0"
        Me.txtsc.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Red
        Me.Label25.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(464, 94)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 19)
        Me.Label25.TabIndex = 163
        Me.Label25.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Red
        Me.Label28.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(552, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 19)
        Me.Label28.TabIndex = 162
        Me.Label28.Text = "768"
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.Color.Red
        Me.TrackBar4.Location = New System.Drawing.Point(465, 64)
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(110, 45)
        Me.TrackBar4.TabIndex = 161
        Me.TrackBar4.Value = 70
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Red
        Me.Label31.Font = New System.Drawing.Font("SutonnyEMJ", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(245, 46)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 15)
        Me.Label31.TabIndex = 151
        Me.Label31.Text = "Dci/bxP :-"
        '
        'txtcn
        '
        Me.txtcn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcn.ForeColor = System.Drawing.Color.White
        Me.txtcn.Location = New System.Drawing.Point(372, 36)
        Me.txtcn.Name = "txtcn"
        Me.txtcn.Size = New System.Drawing.Size(51, 25)
        Me.txtcn.TabIndex = 150
        Me.txtcn.Text = "0"
        Me.txtcn.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Red
        Me.Label32.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(270, 92)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(22, 19)
        Me.Label32.TabIndex = 149
        Me.Label32.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Red
        Me.Label35.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(374, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(48, 19)
        Me.Label35.TabIndex = 148
        Me.Label35.Text = "768"
        '
        'TrackBar8
        '
        Me.TrackBar8.BackColor = System.Drawing.Color.Red
        Me.TrackBar8.Location = New System.Drawing.Point(269, 64)
        Me.TrackBar8.Maximum = 1024
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(115, 45)
        Me.TrackBar8.TabIndex = 147
        '
        'btnCN
        '
        Me.btnCN.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnCN.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCN.ForeColor = System.Drawing.Color.White
        Me.btnCN.Location = New System.Drawing.Point(4, 5)
        Me.btnCN.Name = "btnCN"
        Me.btnCN.Size = New System.Drawing.Size(221, 61)
        Me.btnCN.TabIndex = 3
        Me.btnCN.Text = "GW †Kv¤úvbx bvg, ¯Œj I †jv‡Mv"
        Me.btnCN.UseVisualStyleBackColor = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.Location = New System.Drawing.Point(791, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(10, 118)
        Me.PictureBox17.TabIndex = 156
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.Location = New System.Drawing.Point(610, -3)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(10, 118)
        Me.PictureBox16.TabIndex = 155
        Me.PictureBox16.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.Location = New System.Drawing.Point(432, -3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(10, 118)
        Me.PictureBox14.TabIndex = 154
        Me.PictureBox14.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Location = New System.Drawing.Point(233, -2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(10, 118)
        Me.PictureBox4.TabIndex = 153
        Me.PictureBox4.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Red
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.Button15)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.TrackBar15)
        Me.TabPage3.Controls.Add(Me.txtcsa)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.TrackBar14)
        Me.TabPage3.Controls.Add(Me.txtcsh)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.TrackBar12)
        Me.TabPage3.Controls.Add(Me.txtcsw)
        Me.TabPage3.Controls.Add(Me.PictureBox7)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.PictureBox1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(972, 112)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "µvDj mvnR"
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Blue
        Me.Button15.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(18, 35)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(115, 35)
        Me.Button15.TabIndex = 172
        Me.Button15.Text = "‡mf"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Red
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(886, 44)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(44, 18)
        Me.Label59.TabIndex = 168
        Me.Label59.Text = "1024"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Red
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(709, 72)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(29, 25)
        Me.Label57.TabIndex = 166
        Me.Label57.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Red
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.ImageKey = "(none)"
        Me.Label58.Location = New System.Drawing.Point(682, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 20)
        Me.Label58.TabIndex = 165
        Me.Label58.Text = "Alignment.."
        '
        'TrackBar15
        '
        Me.TrackBar15.BackColor = System.Drawing.Color.Red
        Me.TrackBar15.Location = New System.Drawing.Point(709, 40)
        Me.TrackBar15.Maximum = 1024
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(171, 45)
        Me.TrackBar15.TabIndex = 164
        '
        'txtcsa
        '
        Me.txtcsa.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcsa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcsa.ForeColor = System.Drawing.Color.White
        Me.txtcsa.Location = New System.Drawing.Point(841, 81)
        Me.txtcsa.Name = "txtcsa"
        Me.txtcsa.Size = New System.Drawing.Size(47, 32)
        Me.txtcsa.TabIndex = 163
        Me.txtcsa.Text = "0"
        Me.txtcsa.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Red
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(465, 74)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(29, 25)
        Me.Label54.TabIndex = 161
        Me.Label54.Text = "0"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Red
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(625, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(35, 18)
        Me.Label55.TabIndex = 160
        Me.Label55.Text = "768"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Red
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(432, 21)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(72, 20)
        Me.Label56.TabIndex = 159
        Me.Label56.Text = "Height.."
        '
        'TrackBar14
        '
        Me.TrackBar14.BackColor = System.Drawing.Color.Red
        Me.TrackBar14.Location = New System.Drawing.Point(465, 44)
        Me.TrackBar14.Maximum = 768
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(157, 45)
        Me.TrackBar14.TabIndex = 158
        Me.TrackBar14.Value = 140
        '
        'txtcsh
        '
        Me.txtcsh.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcsh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcsh.ForeColor = System.Drawing.Color.White
        Me.txtcsh.Location = New System.Drawing.Point(591, 80)
        Me.txtcsh.Name = "txtcsh"
        Me.txtcsh.Size = New System.Drawing.Size(82, 32)
        Me.txtcsh.TabIndex = 157
        Me.txtcsh.Text = "140"
        Me.txtcsh.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Red
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(200, 68)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 25)
        Me.Label49.TabIndex = 155
        Me.Label49.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Red
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(366, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 18)
        Me.Label50.TabIndex = 154
        Me.Label50.Text = "1024"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Red
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(168, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(65, 20)
        Me.Label53.TabIndex = 153
        Me.Label53.Text = "Width.."
        '
        'TrackBar12
        '
        Me.TrackBar12.BackColor = System.Drawing.Color.Red
        Me.TrackBar12.Location = New System.Drawing.Point(199, 40)
        Me.TrackBar12.Maximum = 1024
        Me.TrackBar12.Name = "TrackBar12"
        Me.TrackBar12.Size = New System.Drawing.Size(171, 45)
        Me.TrackBar12.TabIndex = 152
        Me.TrackBar12.Value = 1024
        '
        'txtcsw
        '
        Me.txtcsw.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcsw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcsw.ForeColor = System.Drawing.Color.White
        Me.txtcsw.Location = New System.Drawing.Point(296, 75)
        Me.txtcsw.Name = "txtcsw"
        Me.txtcsw.Size = New System.Drawing.Size(88, 32)
        Me.txtcsw.TabIndex = 151
        Me.txtcsw.Text = "1024"
        Me.txtcsw.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Location = New System.Drawing.Point(669, -1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(10, 115)
        Me.PictureBox7.TabIndex = 171
        Me.PictureBox7.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(418, -1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(10, 115)
        Me.PictureBox2.TabIndex = 170
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(149, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 115)
        Me.PictureBox1.TabIndex = 169
        Me.PictureBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(207, 400)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(131, 22)
        Me.Label11.TabIndex = 175
        Me.Label11.Text = "¯Œj w¯úW :-"
        Me.Label11.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(561, 400)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(123, 22)
        Me.Label8.TabIndex = 171
        Me.Label8.Text = "‡gvU ¯Œj :-"
        Me.Label8.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(685, 400)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 22)
        Me.Label10.TabIndex = 172
        Me.Label10.Text = "0"
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(167, 400)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 22)
        Me.Label9.TabIndex = 173
        Me.Label9.Text = "0"
        Me.Label9.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(20, 400)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 22)
        Me.Label7.TabIndex = 174
        Me.Label7.Text = "eZ©gvb ¯Œj :- "
        Me.Label7.Visible = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button10.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(627, 451)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(89, 30)
        Me.Button10.TabIndex = 162
        Me.Button10.Text = "‡k‡l"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button9.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(526, 451)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 30)
        Me.Button9.TabIndex = 161
        Me.Button9.Text = "cÖ_‡g"
        Me.Button9.UseVisualStyleBackColor = False
        Me.Button9.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button8.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(427, 451)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(89, 30)
        Me.Button8.TabIndex = 160
        Me.Button8.Text = "c‡i"
        Me.Button8.UseVisualStyleBackColor = False
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button7.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(328, 451)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 30)
        Me.Button7.TabIndex = 159
        Me.Button7.Text = "Av‡M"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnUpdate.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(229, 452)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(89, 30)
        Me.btnUpdate.TabIndex = 158
        Me.btnUpdate.Text = "‡mf"
        Me.btnUpdate.UseVisualStyleBackColor = False
        Me.btnUpdate.Visible = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnDelete.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.Location = New System.Drawing.Point(128, 451)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 30)
        Me.btnDelete.TabIndex = 157
        Me.btnDelete.Text = "wW‡jU"
        Me.btnDelete.UseVisualStyleBackColor = False
        Me.btnDelete.Visible = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button16.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(777, 674)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(198, 27)
        Me.Button16.TabIndex = 167
        Me.Button16.Text = "wi‡d«m / evwni"
        Me.Button16.UseVisualStyleBackColor = False
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button17.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(920, 450)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(76, 31)
        Me.Button17.TabIndex = 168
        Me.Button17.Text = "&X"
        Me.Button17.UseVisualStyleBackColor = False
        Me.Button17.Visible = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button18.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(834, 450)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(76, 31)
        Me.Button18.TabIndex = 166
        Me.Button18.Text = "óc"
        Me.Button18.UseVisualStyleBackColor = False
        Me.Button18.Visible = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button19.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(752, 450)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(76, 31)
        Me.Button19.TabIndex = 165
        Me.Button19.Text = "wfD"
        Me.Button19.UseVisualStyleBackColor = False
        Me.Button19.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Black
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Indeterminate
        Me.CheckBox1.Font = New System.Drawing.Font("KarnaphuliEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(777, 381)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(198, 24)
        Me.CheckBox1.TabIndex = 164
        Me.CheckBox1.Text = "A‡Uv µvDjvi cwRkb"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnedit.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.ForeColor = System.Drawing.Color.White
        Me.btnedit.Location = New System.Drawing.Point(229, 452)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(89, 30)
        Me.btnedit.TabIndex = 187
        Me.btnedit.Text = "GwWU"
        Me.btnedit.UseVisualStyleBackColor = False
        Me.btnedit.Visible = False
        '
        'btnAddNew1
        '
        Me.btnAddNew1.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnAddNew1.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNew1.ForeColor = System.Drawing.Color.White
        Me.btnAddNew1.Location = New System.Drawing.Point(29, 451)
        Me.btnAddNew1.Name = "btnAddNew1"
        Me.btnAddNew1.Size = New System.Drawing.Size(89, 30)
        Me.btnAddNew1.TabIndex = 188
        Me.btnAddNew1.Text = "GW"
        Me.btnAddNew1.UseVisualStyleBackColor = False
        Me.btnAddNew1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(341, 494)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 22)
        Me.Label6.TabIndex = 189
        Me.Label6.Text = "0"
        Me.Label6.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 10
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(464, 496)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 22)
        Me.Label15.TabIndex = 191
        Me.Label15.Text = "0"
        Me.Label15.Visible = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button20.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(75, 490)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(89, 30)
        Me.Button20.TabIndex = 192
        Me.Button20.Text = "wW‡jU"
        Me.Button20.UseVisualStyleBackColor = False
        Me.Button20.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(196, 494)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 22)
        Me.Label16.TabIndex = 193
        Me.Label16.Text = "0"
        Me.Label16.Visible = False
        '
        'autopos
        '
        Me.autopos.Location = New System.Drawing.Point(817, 495)
        Me.autopos.Name = "autopos"
        Me.autopos.Size = New System.Drawing.Size(63, 20)
        Me.autopos.TabIndex = 194
        Me.autopos.Visible = False
        '
        'datapos
        '
        Me.datapos.Location = New System.Drawing.Point(506, 494)
        Me.datapos.Name = "datapos"
        Me.datapos.Size = New System.Drawing.Size(63, 20)
        Me.datapos.TabIndex = 196
        Me.datapos.Text = "1"
        Me.datapos.Visible = False
        '
        'bit
        '
        Me.bit.BackColor = System.Drawing.Color.Black
        Me.bit.ForeColor = System.Drawing.Color.White
        Me.bit.FormattingEnabled = True
        Me.bit.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.bit.Location = New System.Drawing.Point(506, 400)
        Me.bit.Name = "bit"
        Me.bit.Size = New System.Drawing.Size(49, 21)
        Me.bit.TabIndex = 198
        Me.bit.Text = "10"
        Me.bit.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Black
        Me.Label17.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(394, 400)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(113, 22)
        Me.Label17.TabIndex = 197
        Me.Label17.Text = "¯Œj weU :-"
        Me.Label17.Visible = False
        '
        'datapos1
        '
        Me.datapos1.Location = New System.Drawing.Point(575, 494)
        Me.datapos1.Name = "datapos1"
        Me.datapos1.Size = New System.Drawing.Size(63, 20)
        Me.datapos1.TabIndex = 199
        Me.datapos1.Text = "1"
        Me.datapos1.Visible = False
        '
        'speed
        '
        Me.speed.BackColor = System.Drawing.Color.Black
        Me.speed.ForeColor = System.Drawing.Color.White
        Me.speed.FormattingEnabled = True
        Me.speed.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.speed.Location = New System.Drawing.Point(339, 401)
        Me.speed.Name = "speed"
        Me.speed.Size = New System.Drawing.Size(49, 21)
        Me.speed.TabIndex = 201
        Me.speed.Text = "6"
        Me.speed.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(749, 422)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 202
        Me.Label18.Text = "Label18"
        Me.Label18.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(752, 439)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 203
        Me.Label19.Text = "Label19"
        Me.Label19.Visible = False
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(867, 427)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(61, 17)
        Me.ListBox2.TabIndex = 204
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(937, 427)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(59, 17)
        Me.ListBox3.TabIndex = 205
        Me.ListBox3.Visible = False
        '
        'Timer9
        '
        Me.Timer9.Interval = 50
        '
        'Timer10
        '
        Me.Timer10.Interval = 10
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Black
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(14, 381)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(715, 54)
        Me.PictureBox6.TabIndex = 170
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Black
        Me.PictureBox5.Location = New System.Drawing.Point(14, 425)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(715, 67)
        Me.PictureBox5.TabIndex = 169
        Me.PictureBox5.TabStop = False
        Me.PictureBox5.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Location = New System.Drawing.Point(735, 381)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(267, 111)
        Me.PictureBox3.TabIndex = 163
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.emer_back_pic
        Me.PictureBox8.Location = New System.Drawing.Point(1, 363)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1022, 10)
        Me.PictureBox8.TabIndex = 195
        Me.PictureBox8.TabStop = False
        Me.PictureBox8.Visible = False
        '
        'Pic
        '
        Me.Pic.BackColor = System.Drawing.Color.Black
        Me.Pic.Location = New System.Drawing.Point(0, 70)
        Me.Pic.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(1024, 70)
        Me.Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic.TabIndex = 185
        Me.Pic.TabStop = False
        Me.Pic.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Black
        Me.PictureBox9.Location = New System.Drawing.Point(-2, 0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1280, 140)
        Me.PictureBox9.TabIndex = 183
        Me.PictureBox9.TabStop = False
        '
        'txtmstyle
        '
        Me.txtmstyle.Location = New System.Drawing.Point(900, 499)
        Me.txtmstyle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtmstyle.Name = "txtmstyle"
        Me.txtmstyle.Size = New System.Drawing.Size(59, 20)
        Me.txtmstyle.TabIndex = 207
        Me.txtmstyle.Text = "0"
        Me.txtmstyle.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Black
        Me.CheckBox2.Font = New System.Drawing.Font("KarnaphuliEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(777, 401)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(106, 24)
        Me.CheckBox2.TabIndex = 208
        Me.CheckBox2.Text = "Ad óvBj"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Black
        Me.Label20.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(165, 495)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(25, 22)
        Me.Label20.TabIndex = 209
        Me.Label20.Text = "0"
        Me.Label20.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(24, 497)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 210
        Me.Label21.Text = "Label21"
        Me.Label21.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(506, 458)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(68, 30)
        Me.ListBox1.TabIndex = 211
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(1, 364)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(1017, 357)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox10.TabIndex = 212
        Me.PictureBox10.TabStop = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(-2, 0)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(200, 70)
        Me.AxWindowsMediaPlayer2.TabIndex = 213
        '
        'AxWindowsMediaPlayer3
        '
        Me.AxWindowsMediaPlayer3.Enabled = True
        Me.AxWindowsMediaPlayer3.Location = New System.Drawing.Point(1074, 0)
        Me.AxWindowsMediaPlayer3.Name = "AxWindowsMediaPlayer3"
        Me.AxWindowsMediaPlayer3.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer3.Size = New System.Drawing.Size(200, 70)
        Me.AxWindowsMediaPlayer3.TabIndex = 214
        '
        'banner
        '
        Me.banner.Enabled = True
        Me.banner.Location = New System.Drawing.Point(700, 7)
        Me.banner.Name = "banner"
        Me.banner.OcxState = CType(resources.GetObject("banner.OcxState"), System.Windows.Forms.AxHost.State)
        Me.banner.Size = New System.Drawing.Size(210, 62)
        Me.banner.TabIndex = 215
        Me.banner.Visible = False
        '
        'compname
        '
        Me.compname.Enabled = True
        Me.compname.Location = New System.Drawing.Point(419, 13)
        Me.compname.Name = "compname"
        Me.compname.OcxState = CType(resources.GetObject("compname.OcxState"), System.Windows.Forms.AxHost.State)
        Me.compname.Size = New System.Drawing.Size(184, 51)
        Me.compname.TabIndex = 216
        Me.compname.Visible = False
        '
        'crawl4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.AxWindowsMediaPlayer3)
        Me.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.Controls.Add(Me.PictureBox10)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.txtmstyle)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.speed)
        Me.Controls.Add(Me.datapos1)
        Me.Controls.Add(Me.bit)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.datapos)
        Me.Controls.Add(Me.autopos)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnAddNew1)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.Pic)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cancel)
        Me.Controls.Add(Me.btnDelete2)
        Me.Controls.Add(Me.btnCommit2)
        Me.Controls.Add(Me.btnUpdate2)
        Me.Controls.Add(Me.btnAddNew2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtcn2)
        Me.Controls.Add(Me.txtbn1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.banner)
        Me.Controls.Add(Me.compname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "crawl4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Picbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Piccn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.banner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.compname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
