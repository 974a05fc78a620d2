Public Class StartTests
    <Fact>
    Public Sub Smoke()
        Dim form As New Six49.Form1()
        form.Show()
        Application.DoEvents()
        Assert.False(form.GroupBox2.Enabled)
        form.Close()
    End Sub
End Class
