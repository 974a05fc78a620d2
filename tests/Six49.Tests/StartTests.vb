<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    ' The program's start: the licence check writes this machine's key and passes, the tables get
    ' their columns, and every step after the mode choice is locked.
    <Fact>
    Public Sub StartWritesTheKeyAndLocksTheLaterSteps()
        File.Delete(Path.Combine(Ui.Folder, "ID.TXT"))
        Dim form As Six49.Form1 = Nothing
        Using dialogs = Ui.Start(form)
            Assert.True(form.Visible)
            Assert.Equal(25, File.ReadAllText(Path.Combine(Ui.Folder, "ID.TXT")).Length)
            Assert.Equal(6, Ui.Table(form, "_finalResultTable").Columns.Count)
            Assert.Equal(3, Ui.Table(form, "_firstLineTable").Columns.Count)
            Assert.True(form.GroupBox1.Enabled)
            Assert.False(form.GroupBox2.Enabled OrElse form.GroupBox4.Enabled OrElse form.SectionGroup03.Enabled OrElse form.ActionButton14.Enabled)
            Assert.Empty(dialogs.Seen)
        End Using
    End Sub

    ' A key written on another machine closes the form with its warning.
    <Fact>
    Public Sub AForeignKeyClosesTheForm()
        File.WriteAllText(Path.Combine(Ui.Folder, "ID.TXT"), "ABCDEFGHJKMNPQRSTUVWXYZ23")
        Dim form As Six49.Form1 = Nothing
        Using dialogs = Ui.Start(form)
            Assert.Contains(dialogs.Seen, Function(s) s.Contains("Hacker Alert"))
            Assert.True(form.IsDisposed OrElse Not form.Visible)
        End Using
        File.Delete(Path.Combine(Ui.Folder, "ID.TXT"))
    End Sub
End Class
