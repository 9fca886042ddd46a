''' <summary>
''' Lets the user pick an .swf banner file and hands its path to the Crawlersettings form. Browsing
''' fills TextBox1 and enables Button4, which hides this form and copies the path into
''' Crawlersettings.txtbn. Button6 hides this form and shows Crawlersettings without copying
''' anything.
''' </summary>
Public Class Lsizebnset

    Private Sub btnbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbn.Click

        ' Enabled only once a file is chosen, so Button4 passes a chosen path.
        Dim file As New OpenFileDialog

        file = New OpenFileDialog
        file.Title = "L Size Banner AD"
        file.InitialDirectory = "d:\channelHD\Lsizebanner\"
        file.Filter = "Image Files(*.swf)|*.swf"
        ' Cancelling leaves TextBox1 and Button4 as they were, so an earlier choice stays in
        ' place.
        If file.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBox1.Text = file.FileName
            Button4.Enabled = True
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Hide()
        Crawlersettings.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        Crawlersettings.txtbn.Text = TextBox1.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Lsizebnset_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
