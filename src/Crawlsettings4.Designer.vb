Partial Class Crawlsettings4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Crawlsettings4))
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
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txttrans = New System.Windows.Forms.TextBox
        Me.Button21 = New System.Windows.Forms.Button
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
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
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.speed = New System.Windows.Forms.ComboBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.txtmstyle = New System.Windows.Forms.TextBox
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Button22 = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Button23 = New System.Windows.Forms.Button
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.PictureBox9 = New System.Windows.Forms.Panel
        Me.AxWindowsMediaPlayer3 = New AxWMPLib.AxWindowsMediaPlayer
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer
        Me.Pic = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.banner = New AxWMPLib.AxWindowsMediaPlayer
        Me.compname = New AxWMPLib.AxWindowsMediaPlayer
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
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
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PictureBox9.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.banner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.compname, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Timer1.Enabled = True
        AddHandler Timer1.Tick, AddressOf Me.Timer1_Tick
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(275, 681)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 24)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'txtbn1
        '
        Me.txtbn1.Location = New System.Drawing.Point(369, 683)
        Me.txtbn1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtbn1.Name = "txtbn1"
        Me.txtbn1.Size = New System.Drawing.Size(143, 20)
        Me.txtbn1.TabIndex = 1
        Me.txtbn1.Visible = False
        '
        'txtcn2
        '
        Me.txtcn2.Location = New System.Drawing.Point(529, 683)
        Me.txtcn2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtcn2.Name = "txtcn2"
        Me.txtcn2.Size = New System.Drawing.Size(143, 20)
        Me.txtcn2.TabIndex = 2
        Me.txtcn2.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(72, 683)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 24)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "first"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(177, 683)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "prev"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(273, 683)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 24)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "next"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(367, 683)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 24)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "last"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'btnAddNew2
        '
        Me.btnAddNew2.Location = New System.Drawing.Point(851, 683)
        Me.btnAddNew2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAddNew2.Name = "btnAddNew2"
        Me.btnAddNew2.Size = New System.Drawing.Size(75, 24)
        Me.btnAddNew2.TabIndex = 7
        Me.btnAddNew2.Text = "add"
        Me.btnAddNew2.UseVisualStyleBackColor = True
        Me.btnAddNew2.Visible = False
        '
        'btnUpdate2
        '
        Me.btnUpdate2.Location = New System.Drawing.Point(667, 683)
        Me.btnUpdate2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnUpdate2.Name = "btnUpdate2"
        Me.btnUpdate2.Size = New System.Drawing.Size(75, 24)
        Me.btnUpdate2.TabIndex = 8
        Me.btnUpdate2.Text = "update"
        Me.btnUpdate2.UseVisualStyleBackColor = True
        Me.btnUpdate2.Visible = False
        '
        'btnCommit2
        '
        Me.btnCommit2.Location = New System.Drawing.Point(757, 683)
        Me.btnCommit2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnCommit2.Name = "btnCommit2"
        Me.btnCommit2.Size = New System.Drawing.Size(75, 24)
        Me.btnCommit2.TabIndex = 9
        Me.btnCommit2.Text = "commit"
        Me.btnCommit2.UseVisualStyleBackColor = True
        Me.btnCommit2.Visible = False
        '
        'btnDelete2
        '
        Me.btnDelete2.Location = New System.Drawing.Point(575, 683)
        Me.btnDelete2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnDelete2.Name = "btnDelete2"
        Me.btnDelete2.Size = New System.Drawing.Size(75, 24)
        Me.btnDelete2.TabIndex = 10
        Me.btnDelete2.Text = "delete"
        Me.btnDelete2.UseVisualStyleBackColor = True
        Me.btnDelete2.Visible = False
        '
        'cancel
        '
        Me.cancel.Location = New System.Drawing.Point(493, 683)
        Me.cancel.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cancel.Name = "cancel"
        Me.cancel.Size = New System.Drawing.Size(75, 24)
        Me.cancel.TabIndex = 11
        Me.cancel.Text = "cancel"
        Me.cancel.UseVisualStyleBackColor = True
        Me.cancel.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(785, 683)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(707, 683)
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
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(321, 30)
        Me.TabControl1.Location = New System.Drawing.Point(115, 516)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(979, 149)
        Me.TabControl1.TabIndex = 155
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleName = ""
        Me.TabPage1.BackColor = System.Drawing.Color.Gray
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage1.Size = New System.Drawing.Size(971, 111)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Banner"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Picbn
        '
        Me.Picbn.BackColor = System.Drawing.Color.Gray
        Me.Picbn.Location = New System.Drawing.Point(162, -1)
        Me.Picbn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Picbn.Name = "Picbn"
        Me.Picbn.Size = New System.Drawing.Size(811, 113)
        Me.Picbn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picbn.TabIndex = 192
        Me.Picbn.TabStop = False
        '
        'bnpos1
        '
        Me.bnpos1.Location = New System.Drawing.Point(691, 2)
        Me.bnpos1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bnpos1.Name = "bnpos1"
        Me.bnpos1.Size = New System.Drawing.Size(123, 30)
        Me.bnpos1.TabIndex = 191
        Me.bnpos1.Text = "0"
        Me.bnpos1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Gray
        Me.Label3.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(403, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 18)
        Me.Label3.TabIndex = 190
        Me.Label3.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Gray
        Me.Label4.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(885, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 18)
        Me.Label4.TabIndex = 189
        Me.Label4.Text = "1280"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Gray
        Me.Label5.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(291, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 18)
        Me.Label5.TabIndex = 188
        Me.Label5.Text = "Right / Lefy  : -"
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Gray
        Me.TrackBar1.Location = New System.Drawing.Point(402, 64)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar1.Maximum = 1280
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(489, 45)
        Me.TrackBar1.TabIndex = 187
        '
        'bnpos
        '
        Me.bnpos.Location = New System.Drawing.Point(564, 1)
        Me.bnpos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bnpos.Name = "bnpos"
        Me.bnpos.Size = New System.Drawing.Size(123, 30)
        Me.bnpos.TabIndex = 186
        Me.bnpos.Text = "0"
        Me.bnpos.Visible = False
        '
        'txtbn
        '
        Me.txtbn.Location = New System.Drawing.Point(183, 74)
        Me.txtbn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtbn.Name = "txtbn"
        Me.txtbn.Size = New System.Drawing.Size(101, 30)
        Me.txtbn.TabIndex = 163
        Me.txtbn.Text = "0"
        Me.txtbn.Visible = False
        '
        'btnComit
        '
        Me.btnComit.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnComit.Enabled = False
        Me.btnComit.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComit.ForeColor = System.Drawing.Color.White
        Me.btnComit.Location = New System.Drawing.Point(6, 71)
        Me.btnComit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnComit.Name = "btnComit"
        Me.btnComit.Size = New System.Drawing.Size(149, 35)
        Me.btnComit.TabIndex = 161
        Me.btnComit.Text = "Save"
        Me.btnComit.UseVisualStyleBackColor = False
        Me.btnComit.Visible = False
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Location = New System.Drawing.Point(165, 0)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(13, 114)
        Me.PictureBox13.TabIndex = 150
        Me.PictureBox13.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Gray
        Me.Label12.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(403, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 18)
        Me.Label12.TabIndex = 143
        Me.Label12.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Gray
        Me.Label14.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(893, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 18)
        Me.Label14.TabIndex = 142
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Gray
        Me.Label13.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(291, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 18)
        Me.Label13.TabIndex = 141
        Me.Label13.Text = "Up / Down : -"
        '
        'TrackBar5
        '
        Me.TrackBar5.BackColor = System.Drawing.Color.Gray
        Me.TrackBar5.Location = New System.Drawing.Point(402, 19)
        Me.TrackBar5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar5.Maximum = 553
        Me.TrackBar5.Name = "TrackBar5"
        Me.TrackBar5.Size = New System.Drawing.Size(489, 45)
        Me.TrackBar5.TabIndex = 0
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Gray
        Me.Label44.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(187, 7)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(143, 18)
        Me.Label44.TabIndex = 122
        Me.Label44.Text = "Banner Position --"
        '
        'btnBN
        '
        Me.btnBN.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBN.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBN.ForeColor = System.Drawing.Color.White
        Me.btnBN.Location = New System.Drawing.Point(6, 7)
        Me.btnBN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnBN.Name = "btnBN"
        Me.btnBN.Size = New System.Drawing.Size(149, 59)
        Me.btnBN.TabIndex = 2
        Me.btnBN.Text = "Add Banner"
        Me.btnBN.UseVisualStyleBackColor = False
        Me.btnBN.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Gray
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
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage2.Size = New System.Drawing.Size(971, 111)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Select Scroll File"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Piccn
        '
        Me.Piccn.BackColor = System.Drawing.Color.Gray
        Me.Piccn.Location = New System.Drawing.Point(244, -3)
        Me.Piccn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Piccn.Name = "Piccn"
        Me.Piccn.Size = New System.Drawing.Size(741, 113)
        Me.Piccn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Piccn.TabIndex = 190
        Me.Piccn.TabStop = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(811, 7)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(150, 28)
        Me.Button14.TabIndex = 189
        Me.Button14.Text = "Side Logo (R)"
        Me.Button14.UseVisualStyleBackColor = False
        Me.Button14.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(631, 7)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(150, 28)
        Me.Button12.TabIndex = 188
        Me.Button12.Text = "Side Logo (L)"
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(253, 7)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(162, 28)
        Me.Button11.TabIndex = 187
        Me.Button11.Text = "Company Name"
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(450, 7)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 28)
        Me.Button6.TabIndex = 186
        Me.Button6.Text = "Scroll"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'lg2pos
        '
        Me.lg2pos.BackColor = System.Drawing.Color.Gray
        Me.lg2pos.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lg2pos.ForeColor = System.Drawing.Color.White
        Me.lg2pos.Location = New System.Drawing.Point(917, 80)
        Me.lg2pos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lg2pos.Name = "lg2pos"
        Me.lg2pos.Size = New System.Drawing.Size(49, 25)
        Me.lg2pos.TabIndex = 182
        Me.TrackBar10.Maximum = 1280
        Me.lg2pos.Text = "1122"
        Me.lg2pos.Visible = False
        '
        'lg1pos
        '
        Me.lg1pos.BackColor = System.Drawing.Color.Gray
        Me.lg1pos.ForeColor = System.Drawing.Color.White
        Me.lg1pos.Location = New System.Drawing.Point(745, 80)
        Me.lg1pos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lg1pos.Name = "lg1pos"
        Me.lg1pos.Size = New System.Drawing.Size(45, 25)
        Me.lg1pos.TabIndex = 181
        Me.lg1pos.Text = "0"
        Me.lg1pos.Visible = False
        '
        'scpos
        '
        Me.scpos.BackColor = System.Drawing.Color.Gray
        Me.scpos.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.scpos.ForeColor = System.Drawing.Color.White
        Me.scpos.Location = New System.Drawing.Point(557, 86)
        Me.scpos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.scpos.Name = "scpos"
        Me.scpos.Size = New System.Drawing.Size(45, 25)
        Me.scpos.TabIndex = 180
        Me.TrackBar4.Maximum = 1280
        Me.scpos.Text = "70"
        '
        'cnpos
        '
        Me.cnpos.BackColor = System.Drawing.Color.Gray
        Me.cnpos.ForeColor = System.Drawing.Color.White
        Me.cnpos.Location = New System.Drawing.Point(378, 85)
        Me.cnpos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cnpos.Name = "cnpos"
        Me.cnpos.Size = New System.Drawing.Size(51, 25)
        Me.cnpos.TabIndex = 179
        Me.cnpos.Text = "0"
        Me.cnpos.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button13.Enabled = False
        Me.Button13.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(3, 71)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(222, 35)
        Me.Button13.TabIndex = 178
        Me.Button13.Text = "Save"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Gray
        Me.Label45.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(817, 44)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(90, 14)
        Me.Label45.TabIndex = 176
        Me.Label45.Text = "Right / Left :-"
        Me.Label45.Visible = False
        '
        'txtlg2
        '
        Me.txtlg2.BackColor = System.Drawing.Color.Red
        Me.txtlg2.ForeColor = System.Drawing.Color.White
        Me.txtlg2.Location = New System.Drawing.Point(931, 16)
        Me.txtlg2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtlg2.Name = "txtlg2"
        Me.txtlg2.Size = New System.Drawing.Size(49, 25)
        Me.txtlg2.TabIndex = 175
        Me.txtlg2.Text = "0"
        Me.txtlg2.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Gray
        Me.Label46.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(827, 88)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(15, 14)
        Me.Label46.TabIndex = 174
        Me.Label46.Text = "0"
        Me.Label46.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Gray
        Me.Label48.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(919, 64)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(39, 14)
        Me.Label48.TabIndex = 173
        Me.Label48.Text = "1280"
        Me.Label48.Visible = False
        '
        'TrackBar10
        '
        Me.TrackBar10.BackColor = System.Drawing.Color.Gray
        Me.TrackBar10.Location = New System.Drawing.Point(814, 64)
        Me.TrackBar10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar10.Name = "TrackBar10"
        Me.TrackBar10.Size = New System.Drawing.Size(108, 45)
        Me.TrackBar10.TabIndex = 172
        Me.TrackBar10.Value = 1122
        Me.TrackBar10.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Gray
        Me.Label29.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(635, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(90, 14)
        Me.Label29.TabIndex = 170
        Me.Label29.Text = "Right / Left :-"
        Me.Label29.Visible = False
        '
        'txtlg1
        '
        Me.txtlg1.BackColor = System.Drawing.Color.Red
        Me.txtlg1.ForeColor = System.Drawing.Color.White
        Me.txtlg1.Location = New System.Drawing.Point(745, 19)
        Me.txtlg1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtlg1.Name = "txtlg1"
        Me.txtlg1.Size = New System.Drawing.Size(45, 25)
        Me.txtlg1.TabIndex = 169
        Me.txtlg1.Text = "0"
        Me.txtlg1.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Gray
        Me.Label42.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(641, 92)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(15, 14)
        Me.Label42.TabIndex = 168
        Me.Label42.Text = "0"
        Me.Label42.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Gray
        Me.Label43.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(735, 64)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(39, 14)
        Me.Label43.TabIndex = 167
        Me.Label43.Text = "1280"
        Me.Label43.Visible = False
        '
        'TrackBar6
        '
        Me.TrackBar6.BackColor = System.Drawing.Color.Gray
        Me.TrackBar6.Location = New System.Drawing.Point(631, 64)
        Me.TrackBar6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar6.Maximum = 1280
        Me.TrackBar6.Name = "TrackBar6"
        Me.TrackBar6.Size = New System.Drawing.Size(107, 45)
        Me.TrackBar6.TabIndex = 166
        Me.TrackBar6.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Gray
        Me.Label24.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(451, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(86, 14)
        Me.Label24.TabIndex = 164
        Me.Label24.Text = "Up / Down :-"
        '
        'txtsc
        '
        Me.txtsc.BackColor = System.Drawing.Color.Red
        Me.txtsc.ForeColor = System.Drawing.Color.White
        Me.txtsc.Location = New System.Drawing.Point(569, 33)
        Me.txtsc.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtsc.Name = "txtsc"
        Me.txtsc.Size = New System.Drawing.Size(41, 25)
        Me.txtsc.TabIndex = 160
        Me.txtsc.Text = "0"
        Me.txtsc.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Gray
        Me.Label25.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(463, 94)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 14)
        Me.Label25.TabIndex = 163
        Me.Label25.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Gray
        Me.Label28.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(565, 64)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 14)
        Me.Label28.TabIndex = 162
        Me.Label28.Text = "720"
        '
        'TrackBar4
        '
        Me.TrackBar4.BackColor = System.Drawing.Color.Gray
        Me.TrackBar4.Location = New System.Drawing.Point(463, 64)
        Me.TrackBar4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(109, 45)
        Me.TrackBar4.TabIndex = 161
        Me.TrackBar4.Value = 70
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Gray
        Me.Label31.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(245, 45)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(86, 14)
        Me.Label31.TabIndex = 151
        Me.Label31.Text = "Up / Down :-"
        Me.Label31.Visible = False
        '
        'txtcn
        '
        Me.txtcn.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcn.ForeColor = System.Drawing.Color.White
        Me.txtcn.Location = New System.Drawing.Point(372, 36)
        Me.txtcn.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtcn.Name = "txtcn"
        Me.txtcn.Size = New System.Drawing.Size(51, 25)
        Me.txtcn.TabIndex = 150
        Me.txtcn.Text = "0"
        Me.txtcn.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Gray
        Me.Label32.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(270, 92)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 14)
        Me.Label32.TabIndex = 149
        Me.Label32.Text = "0"
        Me.Label32.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Gray
        Me.Label35.Font = New System.Drawing.Font("ArialMJ", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(373, 64)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 14)
        Me.Label35.TabIndex = 148
        Me.Label35.Text = "720"
        Me.Label35.Visible = False
        '
        'TrackBar8
        '
        Me.TrackBar8.BackColor = System.Drawing.Color.Gray
        Me.TrackBar8.Location = New System.Drawing.Point(269, 64)
        Me.TrackBar8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar8.Maximum = 1280
        Me.TrackBar8.Name = "TrackBar8"
        Me.TrackBar8.Size = New System.Drawing.Size(115, 45)
        Me.TrackBar8.TabIndex = 147
        Me.TrackBar8.Visible = False
        '
        'btnCN
        '
        Me.btnCN.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCN.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCN.ForeColor = System.Drawing.Color.White
        Me.btnCN.Location = New System.Drawing.Point(5, 5)
        Me.btnCN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnCN.Name = "btnCN"
        Me.btnCN.Size = New System.Drawing.Size(221, 61)
        Me.btnCN.TabIndex = 3
        Me.btnCN.Text = "Add Scroll"
        Me.btnCN.UseVisualStyleBackColor = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.Location = New System.Drawing.Point(791, 0)
        Me.PictureBox17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(11, 118)
        Me.PictureBox17.TabIndex = 156
        Me.PictureBox17.TabStop = False
        Me.PictureBox17.Visible = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.Location = New System.Drawing.Point(611, -2)
        Me.PictureBox16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(11, 118)
        Me.PictureBox16.TabIndex = 155
        Me.PictureBox16.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.Location = New System.Drawing.Point(432, -2)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(11, 118)
        Me.PictureBox14.TabIndex = 154
        Me.PictureBox14.TabStop = False
        Me.PictureBox14.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.Location = New System.Drawing.Point(233, -2)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(11, 118)
        Me.PictureBox4.TabIndex = 153
        Me.PictureBox4.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gray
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
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage3.Size = New System.Drawing.Size(971, 111)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Crawler Size"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(18, 35)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(115, 35)
        Me.Button15.TabIndex = 172
        Me.Button15.Text = "Save"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Gray
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(887, 44)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(44, 18)
        Me.Label59.TabIndex = 168
        Me.Label59.Text = "1280"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Gray
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(709, 71)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(17, 18)
        Me.Label57.TabIndex = 166
        Me.Label57.Text = "0"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Gray
        Me.Label58.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.ImageKey = "(none)"
        Me.Label58.Location = New System.Drawing.Point(683, 19)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 20)
        Me.Label58.TabIndex = 165
        Me.Label58.Text = "Alignment.."
        '
        'TrackBar15
        '
        Me.TrackBar15.BackColor = System.Drawing.Color.Gray
        Me.TrackBar15.Location = New System.Drawing.Point(709, 40)
        Me.TrackBar15.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar15.Maximum = 1280
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(171, 45)
        Me.TrackBar15.TabIndex = 164
        '
        'txtcsa
        '
        Me.txtcsa.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtcsa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcsa.ForeColor = System.Drawing.Color.White
        Me.txtcsa.Location = New System.Drawing.Point(841, 80)
        Me.txtcsa.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtcsa.Name = "txtcsa"
        Me.txtcsa.Size = New System.Drawing.Size(47, 25)
        Me.txtcsa.TabIndex = 163
        Me.txtcsa.Text = "0"
        Me.txtcsa.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Gray
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(465, 74)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(17, 18)
        Me.Label54.TabIndex = 161
        Me.Label54.Text = "0"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Gray
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(625, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(35, 18)
        Me.Label55.TabIndex = 160
        Me.Label55.Text = "720"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Gray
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
        Me.TrackBar14.BackColor = System.Drawing.Color.Gray
        Me.TrackBar14.Location = New System.Drawing.Point(465, 44)
        Me.TrackBar14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar14.Maximum = 720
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
        Me.txtcsh.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtcsh.Name = "txtcsh"
        Me.txtcsh.Size = New System.Drawing.Size(81, 25)
        Me.txtcsh.TabIndex = 157
        Me.txtcsh.Text = "140"
        Me.txtcsh.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Gray
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(199, 68)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(17, 18)
        Me.Label49.TabIndex = 155
        Me.Label49.Text = "0"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Gray
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(366, 42)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(44, 18)
        Me.Label50.TabIndex = 154
        Me.Label50.Text = "1280"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Gray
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
        Me.TrackBar12.BackColor = System.Drawing.Color.Gray
        Me.TrackBar12.Location = New System.Drawing.Point(199, 40)
        Me.TrackBar12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TrackBar12.Maximum = 1280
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
        Me.txtcsw.Location = New System.Drawing.Point(295, 76)
        Me.txtcsw.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtcsw.Name = "txtcsw"
        Me.txtcsw.Size = New System.Drawing.Size(87, 25)
        Me.txtcsw.TabIndex = 151
        Me.txtcsw.Text = "1280"
        Me.txtcsw.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Location = New System.Drawing.Point(669, -1)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(11, 114)
        Me.PictureBox7.TabIndex = 171
        Me.PictureBox7.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Location = New System.Drawing.Point(419, -1)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(11, 114)
        Me.PictureBox2.TabIndex = 170
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(149, -2)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(11, 114)
        Me.PictureBox1.TabIndex = 169
        Me.PictureBox1.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Gray
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.txttrans)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.PictureBox10)
        Me.TabPage4.Font = New System.Drawing.Font("SutonnyEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TabPage4.Size = New System.Drawing.Size(971, 111)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Transparency / Chroma"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(309, 52)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(553, 18)
        Me.Label20.TabIndex = 183
        Me.Label20.Text = "Chroma Key : Black (Chroma will not occur if tranparency  is Less then 1"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(306, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(255, 18)
        Me.Label18.TabIndex = 182
        Me.Label18.Text = "Transparency  (From 0.1 upto 1):"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(193, 81)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(0, 19)
        Me.Label21.TabIndex = 180
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(335, 52)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 19)
        Me.Label19.TabIndex = 178
        '
        'txttrans
        '
        Me.txttrans.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttrans.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttrans.Location = New System.Drawing.Point(567, 24)
        Me.txttrans.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txttrans.MaxLength = 3
        Me.txttrans.Name = "txttrans"
        Me.txttrans.Size = New System.Drawing.Size(63, 25)
        Me.txttrans.TabIndex = 177
        Me.txttrans.Text = "0.9"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(9, 36)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(115, 35)
        Me.Button21.TabIndex = 173
        Me.Button21.Text = "Save"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.Location = New System.Drawing.Point(137, -1)
        Me.PictureBox10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(11, 114)
        Me.PictureBox10.TabIndex = 170
        Me.PictureBox10.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Gray
        Me.Label11.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(313, 396)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 18)
        Me.Label11.TabIndex = 175
        Me.Label11.Text = "Scroll Speed :-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Gray
        Me.Label8.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(663, 396)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(124, 18)
        Me.Label8.TabIndex = 171
        Me.Label8.Text = "Total Crawler :-"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Gray
        Me.Label10.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(787, 396)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(17, 18)
        Me.Label10.TabIndex = 172
        Me.Label10.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Gray
        Me.Label9.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(269, 396)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(17, 18)
        Me.Label9.TabIndex = 173
        Me.Label9.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Gray
        Me.Label7.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(121, 396)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(150, 18)
        Me.Label7.TabIndex = 174
        Me.Label7.Text = "Present Crawler :- "
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(729, 447)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(89, 30)
        Me.Button10.TabIndex = 162
        Me.Button10.Text = "Last |"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(629, 447)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(89, 30)
        Me.Button9.TabIndex = 161
        Me.Button9.Text = "| First"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(529, 447)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(89, 30)
        Me.Button8.TabIndex = 160
        Me.Button8.Text = "Next >"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(431, 447)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(89, 30)
        Me.Button7.TabIndex = 159
        Me.Button7.Text = "< Prev"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnUpdate.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.White
        Me.btnUpdate.Location = New System.Drawing.Point(330, 447)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(89, 30)
        Me.btnUpdate.TabIndex = 158
        Me.btnUpdate.Text = "Save"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.Location = New System.Drawing.Point(229, 447)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 30)
        Me.btnDelete.TabIndex = 157
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button16.Font = New System.Drawing.Font("KarnaphuliEMJ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(777, 674)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(198, 27)
        Me.Button16.TabIndex = 167
        Me.Button16.Text = "wi‡d«m / evwni"
        Me.Button16.UseVisualStyleBackColor = False
        Me.Button16.Visible = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Red
        Me.Button17.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(1017, 387)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(77, 31)
        Me.Button17.TabIndex = 168
        Me.Button17.Text = "< Back"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(931, 386)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(77, 31)
        Me.Button18.TabIndex = 166
        Me.Button18.Text = "Stop"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(846, 386)
        Me.Button19.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(77, 31)
        Me.Button19.TabIndex = 165
        Me.Button19.Text = "View"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Black
        Me.CheckBox1.Font = New System.Drawing.Font("KarnaphuliEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(797, 322)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.btnedit.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnedit.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.ForeColor = System.Drawing.Color.White
        Me.btnedit.Location = New System.Drawing.Point(330, 447)
        Me.btnedit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(89, 30)
        Me.btnedit.TabIndex = 187
        Me.btnedit.Text = "Edit"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'btnAddNew1
        '
        Me.btnAddNew1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddNew1.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNew1.ForeColor = System.Drawing.Color.White
        Me.btnAddNew1.Location = New System.Drawing.Point(131, 447)
        Me.btnAddNew1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnAddNew1.Name = "btnAddNew1"
        Me.btnAddNew1.Size = New System.Drawing.Size(89, 30)
        Me.btnAddNew1.TabIndex = 188
        Me.btnAddNew1.Text = "Add"
        Me.btnAddNew1.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(443, 490)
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
        Me.Label15.Location = New System.Drawing.Point(565, 492)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 22)
        Me.Label15.TabIndex = 191
        Me.Label15.Text = "0"
        Me.Label15.Visible = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button20.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(185, 488)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(89, 30)
        Me.Button20.TabIndex = 192
        Me.Button20.Text = "Delete"
        Me.Button20.UseVisualStyleBackColor = False
        Me.Button20.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Black
        Me.Label16.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(299, 490)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 22)
        Me.Label16.TabIndex = 193
        Me.Label16.Text = "0"
        Me.Label16.Visible = False
        '
        'autopos
        '
        Me.autopos.Location = New System.Drawing.Point(832, 492)
        Me.autopos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.autopos.Name = "autopos"
        Me.autopos.Size = New System.Drawing.Size(34, 20)
        Me.autopos.TabIndex = 194
        Me.autopos.Visible = False
        '
        'datapos
        '
        Me.datapos.Location = New System.Drawing.Point(607, 490)
        Me.datapos.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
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
        Me.bit.Location = New System.Drawing.Point(607, 396)
        Me.bit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.bit.Name = "bit"
        Me.bit.Size = New System.Drawing.Size(49, 21)
        Me.bit.TabIndex = 198
        Me.bit.Text = "10"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Gray
        Me.Label17.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(508, 396)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 18)
        Me.Label17.TabIndex = 197
        Me.Label17.Text = "Scroll Bit :-"
        '
        'datapos1
        '
        Me.datapos1.Location = New System.Drawing.Point(677, 490)
        Me.datapos1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.datapos1.Name = "datapos1"
        Me.datapos1.Size = New System.Drawing.Size(63, 20)
        Me.datapos1.TabIndex = 199
        Me.datapos1.Text = "1"
        Me.datapos1.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(751, 492)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(75, 19)
        Me.ListBox1.TabIndex = 200
        Me.ListBox1.Visible = False
        '
        'speed
        '
        Me.speed.BackColor = System.Drawing.Color.Black
        Me.speed.ForeColor = System.Drawing.Color.White
        Me.speed.FormattingEnabled = True
        Me.speed.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.speed.Location = New System.Drawing.Point(441, 396)
        Me.speed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.speed.Name = "speed"
        Me.speed.Size = New System.Drawing.Size(49, 21)
        Me.speed.TabIndex = 201
        Me.speed.Text = "6"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Black
        Me.CheckBox2.Font = New System.Drawing.Font("KarnaphuliEMJ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(1009, 322)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(106, 24)
        Me.CheckBox2.TabIndex = 176
        Me.CheckBox2.Text = "Ad óvBj"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'txtmstyle
        '
        Me.txtmstyle.Location = New System.Drawing.Point(872, 494)
        Me.txtmstyle.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtmstyle.Name = "txtmstyle"
        Me.txtmstyle.Size = New System.Drawing.Size(27, 20)
        Me.txtmstyle.TabIndex = 178
        Me.txtmstyle.Text = "0"
        Me.txtmstyle.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Gray
        Me.Label22.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(953, 432)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(131, 18)
        Me.Label22.TabIndex = 203
        Me.Label22.Text = "Crawler Position"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(938, 459)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(63, 18)
        Me.TextBox1.TabIndex = 204
        Me.TextBox1.Text = "0"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(1030, 459)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(63, 18)
        Me.TextBox2.TabIndex = 205
        Me.TextBox2.Text = "0"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Gray
        Me.Label23.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(1005, 454)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(22, 23)
        Me.Label23.TabIndex = 206
        Me.Label23.Text = "X"
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 15
        Me.ListBox2.Location = New System.Drawing.Point(946, 491)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(65, 19)
        Me.ListBox2.TabIndex = 207
        Me.ListBox2.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 15
        Me.ListBox3.Location = New System.Drawing.Point(1027, 495)
        Me.ListBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(63, 19)
        Me.ListBox3.TabIndex = 208
        Me.ListBox3.Visible = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button22.Enabled = False
        Me.Button22.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(846, 387)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(162, 32)
        Me.Button22.TabIndex = 209
        Me.Button22.Text = "Update"
        Me.Button22.UseVisualStyleBackColor = False
        Me.Button22.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Gray
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox6.Location = New System.Drawing.Point(115, 377)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(715, 54)
        Me.PictureBox6.TabIndex = 170
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Gray
        Me.PictureBox5.Location = New System.Drawing.Point(115, 421)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(715, 68)
        Me.PictureBox5.TabIndex = 169
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Gray
        Me.PictureBox3.Location = New System.Drawing.Point(837, 377)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(267, 111)
        Me.PictureBox3.TabIndex = 163
        Me.PictureBox3.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackgroundImage = My.Resources.Resources.emer_back_pic
        Me.PictureBox8.Location = New System.Drawing.Point(-3, 359)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(1284, 10)
        Me.PictureBox8.TabIndex = 195
        Me.PictureBox8.TabStop = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Red
        Me.Button23.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(1016, 386)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(77, 31)
        Me.Button23.TabIndex = 210
        Me.Button23.Text = "Exit"
        Me.Button23.UseVisualStyleBackColor = False
        Me.Button23.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(485, 493)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(63, 15)
        Me.TextBox3.TabIndex = 211
        Me.TextBox3.Text = "0"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.Visible = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button24.Enabled = False
        Me.Button24.Font = New System.Drawing.Font("KarnaphuliEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.Location = New System.Drawing.Point(631, 317)
        Me.Button24.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(158, 31)
        Me.Button24.TabIndex = 212
        Me.Button24.Text = "wfD AbjvBb"
        Me.Button24.UseVisualStyleBackColor = False
        Me.Button24.Visible = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button25.Font = New System.Drawing.Font("KarnaphuliEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.Location = New System.Drawing.Point(548, 317)
        Me.Button25.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(77, 31)
        Me.Button25.TabIndex = 213
        Me.Button25.Text = "óc"
        Me.Button25.UseVisualStyleBackColor = False
        Me.Button25.Visible = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button26.Enabled = False
        Me.Button26.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.Location = New System.Drawing.Point(846, 422)
        Me.Button26.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(88, 55)
        Me.Button26.TabIndex = 214
        Me.Button26.Text = "View Online"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Yellow
        Me.PictureBox9.BackgroundImage = My.Resources.Resources.emer_back_pic
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Controls.Add(Me.AxWindowsMediaPlayer3)
        Me.PictureBox9.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.PictureBox9.Controls.Add(Me.Pic)
        Me.PictureBox9.Location = New System.Drawing.Point(1, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(1280, 140)
        Me.PictureBox9.TabIndex = 215
        '
        'AxWindowsMediaPlayer3
        '
        Me.AxWindowsMediaPlayer3.Enabled = True
        Me.AxWindowsMediaPlayer3.Location = New System.Drawing.Point(1072, 0)
        Me.AxWindowsMediaPlayer3.Name = "AxWindowsMediaPlayer3"
        Me.AxWindowsMediaPlayer3.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer3.Size = New System.Drawing.Size(200, 70)
        Me.AxWindowsMediaPlayer3.TabIndex = 195
        Me.AxWindowsMediaPlayer3.Visible = False
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(200, 70)
        Me.AxWindowsMediaPlayer2.TabIndex = 194
        Me.AxWindowsMediaPlayer2.Visible = False
        '
        'Pic
        '
        Me.Pic.BackColor = System.Drawing.Color.Black
        Me.Pic.Location = New System.Drawing.Point(0, 0)
        Me.Pic.Margin = New System.Windows.Forms.Padding(5, 2, 5, 2)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(1280, 70)
        Me.Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic.TabIndex = 193
        Me.Pic.TabStop = False
        Me.Pic.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Gray
        Me.Label26.Font = New System.Drawing.Font("ArialMJ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(123, 421)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(285, 18)
        Me.Label26.TabIndex = 216
        Me.Label26.Text = " * Minimum Need to save 2  Crawlers"
        '
        'banner
        '
        Me.banner.Enabled = True
        Me.banner.Location = New System.Drawing.Point(316, 158)
        Me.banner.Name = "banner"
        Me.banner.OcxState = CType(resources.GetObject("banner.OcxState"), System.Windows.Forms.AxHost.State)
        Me.banner.Size = New System.Drawing.Size(151, 30)
        Me.banner.TabIndex = 196
        Me.banner.Visible = False
        '
        'compname
        '
        Me.compname.Enabled = True
        Me.compname.Location = New System.Drawing.Point(523, 131)
        Me.compname.Name = "compname"
        Me.compname.OcxState = CType(resources.GetObject("compname.OcxState"), System.Windows.Forms.AxHost.State)
        Me.compname.Size = New System.Drawing.Size(168, 45)
        Me.compname.TabIndex = 196
        Me.compname.Visible = False
        '
        'Timer12
        '
        Me.Timer12.Enabled = True
        '
        'Crawlsettings4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1274, 691)
        Me.ControlBox = False
        Me.Controls.Add(Me.compname)
        Me.Controls.Add(Me.banner)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtmstyle)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.speed)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.datapos1)
        Me.Controls.Add(Me.bit)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.datapos)
        Me.Controls.Add(Me.autopos)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button20)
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
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox9)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Crawlsettings4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Emergency Crawler Settings "
        Me.TopMost = True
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
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PictureBox9.ResumeLayout(False)
        Me.PictureBox9.PerformLayout()
        CType(Me.AxWindowsMediaPlayer3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.banner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.compname, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
