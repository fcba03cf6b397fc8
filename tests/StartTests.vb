Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithFivePages()
        Using form As New TordaRio.frm_WelletraTool()
            form.Show()
            Application.DoEvents()
            Assert.True(form.Visible)
            Assert.Equal(5, form.tab_Main.TabCount)
        End Using
    End Sub

End Class
