Public Class Form1Tests

    <Fact>
    Public Sub StartShowsMainWindowWithFourTabs()
        Using main As New BraviNia.Form1
            main.Show()
            Application.DoEvents()
            Assert.True(main.Visible)
            Assert.Equal(4, main.TabControl1.TabPages.Count)
            Assert.Equal("General", main.TabControl1.TabPages(0).Text)
            Assert.Equal("mp_", main.Tb_MapName.Text)
        End Using
    End Sub

End Class
