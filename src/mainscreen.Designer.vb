<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainscreen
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainscreen))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.btnexit1 = New System.Windows.Forms.PictureBox()
        Me.btnexit2 = New System.Windows.Forms.PictureBox()
        Me.btnhelp1 = New System.Windows.Forms.PictureBox()
        Me.btnhelp2 = New System.Windows.Forms.PictureBox()
        Me.btnplay1 = New System.Windows.Forms.PictureBox()
        Me.btnplay2 = New System.Windows.Forms.PictureBox()
        Me.btnsettings1 = New System.Windows.Forms.PictureBox()
        Me.btnsettings2 = New System.Windows.Forms.PictureBox()
        CType(Me.btnexit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnexit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnhelp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnhelp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnplay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnplay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnsettings1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnsettings2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(346, 645)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(227, 25)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "www.vendor.example"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(674, 503)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 22)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "L"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(594, 503)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 22)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "L"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Visible = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(610, 151)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(158, 27)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "†m‡KÛ ci ..."
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(570, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 19)
        Me.Label8.TabIndex = 67
        Me.Label8.Text = "30"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("SutonnyEMJ", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(478, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 19)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "A‡Uv óvU©"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("SutonnyEMJ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(418, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(192, 29)
        Me.Label10.TabIndex = 65
        Me.Label10.Text = "10:20:00"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("SutonnyEMJ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(710, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 23)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "10:00:00"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnexit1
        '
        Me.btnexit1.Image = CType(resources.GetObject("btnexit1.Image"), System.Drawing.Image)
        Me.btnexit1.Location = New System.Drawing.Point(682, 241)
        Me.btnexit1.Name = "btnexit1"
        Me.btnexit1.Size = New System.Drawing.Size(107, 111)
        Me.btnexit1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnexit1.TabIndex = 29
        Me.btnexit1.TabStop = False
        '
        'btnexit2
        '
        Me.btnexit2.Image = CType(resources.GetObject("btnexit2.Image"), System.Drawing.Image)
        Me.btnexit2.Location = New System.Drawing.Point(682, 241)
        Me.btnexit2.Name = "btnexit2"
        Me.btnexit2.Size = New System.Drawing.Size(120, 122)
        Me.btnexit2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnexit2.TabIndex = 30
        Me.btnexit2.TabStop = False
        Me.btnexit2.Visible = False
        '
        'btnhelp1
        '
        Me.btnhelp1.Image = CType(resources.GetObject("btnhelp1.Image"), System.Drawing.Image)
        Me.btnhelp1.Location = New System.Drawing.Point(525, 241)
        Me.btnhelp1.Name = "btnhelp1"
        Me.btnhelp1.Size = New System.Drawing.Size(107, 111)
        Me.btnhelp1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnhelp1.TabIndex = 27
        Me.btnhelp1.TabStop = False
        '
        'btnhelp2
        '
        Me.btnhelp2.Image = CType(resources.GetObject("btnhelp2.Image"), System.Drawing.Image)
        Me.btnhelp2.Location = New System.Drawing.Point(526, 241)
        Me.btnhelp2.Name = "btnhelp2"
        Me.btnhelp2.Size = New System.Drawing.Size(119, 122)
        Me.btnhelp2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnhelp2.TabIndex = 28
        Me.btnhelp2.TabStop = False
        Me.btnhelp2.Visible = False
        '
        'btnplay1
        '
        Me.btnplay1.Image = CType(resources.GetObject("btnplay1.Image"), System.Drawing.Image)
        Me.btnplay1.Location = New System.Drawing.Point(368, 241)
        Me.btnplay1.Name = "btnplay1"
        Me.btnplay1.Size = New System.Drawing.Size(107, 111)
        Me.btnplay1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnplay1.TabIndex = 24
        Me.btnplay1.TabStop = False
        '
        'btnplay2
        '
        Me.btnplay2.Image = CType(resources.GetObject("btnplay2.Image"), System.Drawing.Image)
        Me.btnplay2.Location = New System.Drawing.Point(368, 241)
        Me.btnplay2.Name = "btnplay2"
        Me.btnplay2.Size = New System.Drawing.Size(121, 122)
        Me.btnplay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnplay2.TabIndex = 26
        Me.btnplay2.TabStop = False
        Me.btnplay2.Visible = False
        '
        'btnsettings1
        '
        Me.btnsettings1.Image = CType(resources.GetObject("btnsettings1.Image"), System.Drawing.Image)
        Me.btnsettings1.Location = New System.Drawing.Point(211, 241)
        Me.btnsettings1.Name = "btnsettings1"
        Me.btnsettings1.Size = New System.Drawing.Size(107, 111)
        Me.btnsettings1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnsettings1.TabIndex = 23
        Me.btnsettings1.TabStop = False
        '
        'btnsettings2
        '
        Me.btnsettings2.Image = CType(resources.GetObject("btnsettings2.Image"), System.Drawing.Image)
        Me.btnsettings2.Location = New System.Drawing.Point(211, 241)
        Me.btnsettings2.Name = "btnsettings2"
        Me.btnsettings2.Size = New System.Drawing.Size(120, 122)
        Me.btnsettings2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.btnsettings2.TabIndex = 25
        Me.btnsettings2.TabStop = False
        Me.btnsettings2.Visible = False
        '
        'mainscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 705)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnexit1)
        Me.Controls.Add(Me.btnexit2)
        Me.Controls.Add(Me.btnhelp1)
        Me.Controls.Add(Me.btnhelp2)
        Me.Controls.Add(Me.btnplay1)
        Me.Controls.Add(Me.btnplay2)
        Me.Controls.Add(Me.btnsettings1)
        Me.Controls.Add(Me.btnsettings2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "mainscreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Channel Player Pro 11"
        Me.TransparencyKey = System.Drawing.Color.DarkSeaGreen
        CType(Me.btnexit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnexit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnhelp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnhelp2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnplay1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnplay2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnsettings1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnsettings2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnexit1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnexit2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnhelp1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnhelp2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnplay1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnplay2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnsettings1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnsettings2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer

End Class
