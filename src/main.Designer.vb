<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnexit1 = New System.Windows.Forms.PictureBox()
        Me.btnexit2 = New System.Windows.Forms.PictureBox()
        Me.btnhelp1 = New System.Windows.Forms.PictureBox()
        Me.btnhelp2 = New System.Windows.Forms.PictureBox()
        Me.btnplay1 = New System.Windows.Forms.PictureBox()
        Me.btnplay2 = New System.Windows.Forms.PictureBox()
        Me.btnsettings1 = New System.Windows.Forms.PictureBox()
        Me.btnsettings2 = New System.Windows.Forms.PictureBox()
        Me.Pic = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        CType(Me.btnexit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnexit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnhelp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnhelp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnplay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnplay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnsettings1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnsettings2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1119, 140)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 24)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "L"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(295, 257)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 27)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "Second"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.Location = New System.Drawing.Point(264, 257)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 27)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "30"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(67, 257)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 27)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "Auto Play Start After"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(490, 600)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(222, 25)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "www.vendor.example"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(172, 403)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 24)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "L"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(122, 403)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 24)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "L"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1119, 113)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "10:20:00"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Cyan
        Me.Label3.Location = New System.Drawing.Point(1017, 565)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(245, 19)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Reg. No. 0100...0000-000000"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(1019, 590)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(243, 52)
        Me.TextBox1.TabIndex = 84
        Me.TextBox1.Text = "M ID: Default string" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P : BFEBFBFF000B06F2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "H id : EF87B5C2130BD2FE74EEEBCC" & _
            "D15D55FC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "L id : 10FFE042A73A"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial Black", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(12, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(164, 22)
        Me.Label7.TabIndex = 83
        Me.Label7.Text = "LIVE. Full HD-2023"
        '
        'btnexit1
        '
        Me.btnexit1.Image = CType(resources.GetObject("btnexit1.Image"), System.Drawing.Image)
        Me.btnexit1.Location = New System.Drawing.Point(1128, 16)
        Me.btnexit1.Name = "btnexit1"
        Me.btnexit1.Size = New System.Drawing.Size(107, 67)
        Me.btnexit1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnexit1.TabIndex = 72
        Me.btnexit1.TabStop = False
        '
        'btnexit2
        '
        Me.btnexit2.Image = CType(resources.GetObject("btnexit2.Image"), System.Drawing.Image)
        Me.btnexit2.Location = New System.Drawing.Point(1128, 16)
        Me.btnexit2.Name = "btnexit2"
        Me.btnexit2.Size = New System.Drawing.Size(120, 79)
        Me.btnexit2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnexit2.TabIndex = 73
        Me.btnexit2.TabStop = False
        Me.btnexit2.Visible = False
        '
        'btnhelp1
        '
        Me.btnhelp1.Image = CType(resources.GetObject("btnhelp1.Image"), System.Drawing.Image)
        Me.btnhelp1.Location = New System.Drawing.Point(976, 16)
        Me.btnhelp1.Name = "btnhelp1"
        Me.btnhelp1.Size = New System.Drawing.Size(107, 67)
        Me.btnhelp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnhelp1.TabIndex = 70
        Me.btnhelp1.TabStop = False
        '
        'btnhelp2
        '
        Me.btnhelp2.Image = CType(resources.GetObject("btnhelp2.Image"), System.Drawing.Image)
        Me.btnhelp2.Location = New System.Drawing.Point(976, 16)
        Me.btnhelp2.Name = "btnhelp2"
        Me.btnhelp2.Size = New System.Drawing.Size(120, 79)
        Me.btnhelp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnhelp2.TabIndex = 71
        Me.btnhelp2.TabStop = False
        Me.btnhelp2.Visible = False
        '
        'btnplay1
        '
        Me.btnplay1.Image = CType(resources.GetObject("btnplay1.Image"), System.Drawing.Image)
        Me.btnplay1.Location = New System.Drawing.Point(824, 16)
        Me.btnplay1.Name = "btnplay1"
        Me.btnplay1.Size = New System.Drawing.Size(107, 67)
        Me.btnplay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnplay1.TabIndex = 68
        Me.btnplay1.TabStop = False
        '
        'btnplay2
        '
        Me.btnplay2.Image = CType(resources.GetObject("btnplay2.Image"), System.Drawing.Image)
        Me.btnplay2.Location = New System.Drawing.Point(824, 16)
        Me.btnplay2.Name = "btnplay2"
        Me.btnplay2.Size = New System.Drawing.Size(120, 79)
        Me.btnplay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnplay2.TabIndex = 69
        Me.btnplay2.TabStop = False
        Me.btnplay2.Visible = False
        '
        'btnsettings1
        '
        Me.btnsettings1.Image = CType(resources.GetObject("btnsettings1.Image"), System.Drawing.Image)
        Me.btnsettings1.Location = New System.Drawing.Point(672, 16)
        Me.btnsettings1.Name = "btnsettings1"
        Me.btnsettings1.Size = New System.Drawing.Size(107, 67)
        Me.btnsettings1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnsettings1.TabIndex = 66
        Me.btnsettings1.TabStop = False
        '
        'btnsettings2
        '
        Me.btnsettings2.Image = CType(resources.GetObject("btnsettings2.Image"), System.Drawing.Image)
        Me.btnsettings2.Location = New System.Drawing.Point(672, 16)
        Me.btnsettings2.Name = "btnsettings2"
        Me.btnsettings2.Size = New System.Drawing.Size(120, 79)
        Me.btnsettings2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnsettings2.TabIndex = 67
        Me.btnsettings2.TabStop = False
        Me.btnsettings2.Visible = False
        '
        'Pic
        '
        Me.Pic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic.Image = CType(resources.GetObject("Pic.Image"), System.Drawing.Image)
        Me.Pic.Location = New System.Drawing.Point(0, 0)
        Me.Pic.Name = "Pic"
        Me.Pic.Size = New System.Drawing.Size(1280, 695)
        Me.Pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pic.TabIndex = 0
        Me.Pic.TabStop = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.Location = New System.Drawing.Point(44, 295)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(357, 27)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Click Settings Button For Stop Auto Play"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1274, 691)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnexit1)
        Me.Controls.Add(Me.btnexit2)
        Me.Controls.Add(Me.btnhelp1)
        Me.Controls.Add(Me.btnhelp2)
        Me.Controls.Add(Me.btnplay1)
        Me.Controls.Add(Me.btnplay2)
        Me.Controls.Add(Me.btnsettings1)
        Me.Controls.Add(Me.btnsettings2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Channel Player Pro 12"
        Me.TransparencyKey = System.Drawing.Color.Plum
        CType(Me.btnexit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnexit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnhelp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnhelp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnplay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnplay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnsettings1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnsettings2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pic As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnsettings1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnsettings2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnplay1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnplay2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnhelp1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnhelp2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnexit1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnexit2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

End Class
