Public Class MainTests
    Inherits Harness

    <Fact>
    Public Sub StartFormPastItsLicenceYearReachesTheExpiryCheck()
        Dim form As main = Forms.main
        form.Label6.Text = "2026"
        Tick(form.Timer2)
        Assert.True(form.Timer4.Enabled)
        Assert.False(form.Timer3.Enabled)
        Assert.False(form.Timer2.Enabled)
        form.Timer4.Enabled = False
    End Sub
End Class
