Public Class SublevelTests
    <Fact>
    Public Sub AddSublevelFillsTheCaveTemplate()
        Dim form = Editor.Start()
        form.btn_AddSublevel.PerformClick()
        Assert.Equal(1, form.lst_sublevels.Items.Count)
        Assert.Contains("{c000} 4 1", form.txt_FullCave.Text)
        Assert.Contains("{f000} 4 0", form.txt_FullCave.Text)
        Assert.DoesNotContain("var", form.txt_FullCave.Text)
    End Sub
End Class
