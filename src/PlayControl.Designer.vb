<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlayControl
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 42)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 72)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 2
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(12, 102)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 3
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(12, 132)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 162)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(12, 192)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 222)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 252)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 282)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 312)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 342)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(12, 372)
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 402)
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 13
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 432)
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(12, 462)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 15
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 492)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 16
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(12, 522)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.TabIndex = 17
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(12, 552)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabIndex = 18
        '
        'PlayControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 300)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox10)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.PictureBox5)
        Me.Name = "PlayControl"
        Me.Text = "PlayControl"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
End Class
