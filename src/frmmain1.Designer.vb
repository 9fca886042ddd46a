<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnplay2 = New System.Windows.Forms.PictureBox()
        Me.btnsettings1 = New System.Windows.Forms.PictureBox()
        Me.btnsettings2 = New System.Windows.Forms.PictureBox()
        Me.pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic = New System.Windows.Forms.PictureBox()
        Me.btnplay1 = New System.Windows.Forms.PictureBox()
        Me.btnhelp1 = New System.Windows.Forms.PictureBox()
        Me.btnhelp2 = New System.Windows.Forms.PictureBox()
        Me.btnexit1 = New System.Windows.Forms.PictureBox()
        Me.btnexit2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.btnplay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnsettings1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnsettings2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnplay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnhelp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnhelp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnexit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnexit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'btnplay2
        '
        Me.btnplay2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnplay2.Image = CType(resources.GetObject("btnplay2.Image"), System.Drawing.Image)
        Me.btnplay2.Location = New System.Drawing.Point(276, 169)
        Me.btnplay2.Name = "btnplay2"
        Me.btnplay2.Size = New System.Drawing.Size(121, 122)
        Me.btnplay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnplay2.TabIndex = 7
        Me.btnplay2.TabStop = False
        Me.btnplay2.Visible = False
        '
        'btnsettings1
        '
        Me.btnsettings1.Image = CType(resources.GetObject("btnsettings1.Image"), System.Drawing.Image)
        Me.btnsettings1.Location = New System.Drawing.Point(118, 169)
        Me.btnsettings1.Name = "btnsettings1"
        Me.btnsettings1.Size = New System.Drawing.Size(107, 111)
        Me.btnsettings1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnsettings1.TabIndex = 2
        Me.btnsettings1.TabStop = False
        '
        'btnsettings2
        '
        Me.btnsettings2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsettings2.Image = CType(resources.GetObject("btnsettings2.Image"), System.Drawing.Image)
        Me.btnsettings2.Location = New System.Drawing.Point(118, 169)
        Me.btnsettings2.Name = "btnsettings2"
        Me.btnsettings2.Size = New System.Drawing.Size(120, 122)
        Me.btnsettings2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnsettings2.TabIndex = 6
        Me.btnsettings2.TabStop = False
        Me.btnsettings2.Visible = False
        '
        'pic1
        '
        Me.pic1.Image = CType(resources.GetObject("pic1.Image"), System.Drawing.Image)
        Me.pic1.Location = New System.Drawing.Point(802, 233)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(45, 43)
        Me.pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic1.TabIndex = 1
        Me.pic1.TabStop = False
        '
        'Pic
        '
        Me.Pic.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Pic.Image = CType(resources.GetObject("Pic.Image"), System.Drawing.Image)
        Me.Pic.Location = New System.Drawing.Point(0, 0)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(881, 510)
        Me.Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic.TabIndex = 0
        Me.Pic.TabStop = False
        '
        'btnplay1
        '
        Me.btnplay1.Image = CType(resources.GetObject("btnplay1.Image"), System.Drawing.Image)
        Me.btnplay1.Location = New System.Drawing.Point(276, 169)
        Me.btnplay1.Name = "btnplay1"
        Me.btnplay1.Size = New System.Drawing.Size(107, 111)
        Me.btnplay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnplay1.TabIndex = 3
        Me.btnplay1.TabStop = False
        '
        'btnhelp1
        '
        Me.btnhelp1.Image = CType(resources.GetObject("btnhelp1.Image"), System.Drawing.Image)
        Me.btnhelp1.Location = New System.Drawing.Point(430, 169)
        Me.btnhelp1.Name = "btnhelp1"
        Me.btnhelp1.Size = New System.Drawing.Size(107, 111)
        Me.btnhelp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnhelp1.TabIndex = 8
        Me.btnhelp1.TabStop = False
        '
        'btnhelp2
        '
        Me.btnhelp2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnhelp2.Image = CType(resources.GetObject("btnhelp2.Image"), System.Drawing.Image)
        Me.btnhelp2.Location = New System.Drawing.Point(430, 169)
        Me.btnhelp2.Name = "btnhelp2"
        Me.btnhelp2.Size = New System.Drawing.Size(119, 122)
        Me.btnhelp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnhelp2.TabIndex = 9
        Me.btnhelp2.TabStop = False
        Me.btnhelp2.Visible = False
        '
        'btnexit1
        '
        Me.btnexit1.Image = CType(resources.GetObject("btnexit1.Image"), System.Drawing.Image)
        Me.btnexit1.Location = New System.Drawing.Point(591, 169)
        Me.btnexit1.Name = "btnexit1"
        Me.btnexit1.Size = New System.Drawing.Size(107, 111)
        Me.btnexit1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnexit1.TabIndex = 10
        Me.btnexit1.TabStop = False
        '
        'btnexit2
        '
        Me.btnexit2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnexit2.Image = CType(resources.GetObject("btnexit2.Image"), System.Drawing.Image)
        Me.btnexit2.Location = New System.Drawing.Point(591, 169)
        Me.btnexit2.Name = "btnexit2"
        Me.btnexit2.Size = New System.Drawing.Size(120, 122)
        Me.btnexit2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnexit2.TabIndex = 11
        Me.btnexit2.TabStop = False
        Me.btnexit2.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(619, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 23)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "L"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PictureBox1.Location = New System.Drawing.Point(738, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 10)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(2, 42)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(38, 50)
        Me.PictureBox2.TabIndex = 14
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(351, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(172, 29)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "10:20:00"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(504, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 19)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "A‡Uv óvU©"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(596, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 19)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "30"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(636, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 19)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "†m‡KÛ ci"
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(404, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 23)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "L"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(535, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 23)
        Me.Label6.TabIndex = 63
        Me.Label6.Text = "L"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(272, 457)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(277, 34)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "www.vendor.example"
        '
        'frmmain1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(881, 510)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnexit1)
        Me.Controls.Add(Me.btnexit2)
        Me.Controls.Add(Me.btnhelp1)
        Me.Controls.Add(Me.btnhelp2)
        Me.Controls.Add(Me.btnplay1)
        Me.Controls.Add(Me.btnplay2)
        Me.Controls.Add(Me.btnsettings1)
        Me.Controls.Add(Me.btnsettings2)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.Pic)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmmain1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.White
        CType(Me.btnplay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnsettings1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnsettings2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnplay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnhelp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnhelp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnexit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnexit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnsettings1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnsettings2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnplay2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnplay1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnhelp1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnhelp2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnexit1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnexit2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
