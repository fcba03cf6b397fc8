''' <summary>
''' A new Window must show its form at once, with exactly these five tab pages.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowOpensWithTheFiveStartPages()
        Using w As New Window()
            Assert.True(w.Form.Visible)
            ' Comparing arrays checks both order and count, so an extra, missing or reordered page
            ' fails.
            Assert.Equal(New TabPage() {w.Form.pg_Connection, w.Form.pg_CustomerSettings, w.Form.pg_CustomerAdvancedSettings, w.Form.pg_Errors, w.Form.pg_Help},
                         w.Form.tab_Main.TabPages.Cast(Of TabPage)().ToArray())
        End Using
    End Sub

End Class
