''' <summary>
''' Shown by the main menu's Help button, which hides the menu. Back shows the main menu again.
''' </summary>
Public Class About

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        main.Show()
        Me.Close()
    End Sub
End Class
