Public Class ViewTests

    <Fact>
    Public Sub EveryPageShowsLabelledFieldsThatDoNotOverlap()
        Using w As New Window()
            w.SetLevel(8)
            w.Form.cb_Bus_Controlled.Checked = True
            Assert.Equal(7, w.Form.tab_Main.TabCount)
            For Each page As TabPage In w.Form.tab_Main.TabPages
                w.Form.tab_Main.SelectedTab = page
                w.Pump(50)
                Assert.NotEqual("", page.Text)
                AssertLaidOut(page)
            Next
            AssertLaidOut(w.Form)
            ' Two states the code shows on demand: eight programmed positions move both end
            ' positions into the column of positions, and a bus with network addresses shows the
            ' address rows beside the control and status words.
            w.Form.cb_8_prog_positions.Checked = True
            w.Form.tab_Main.SelectedTab = w.Form.pg_CustomerSettings
            AssertLaidOut(w.Form.pg_CustomerSettings)
            w.Form.cb_FC_205E.Checked = True
            w.Form.cb_PROFINET.Checked = True
            w.Form.cb_Advanced_Bus_Info.Checked = True
            w.Form.tab_Main.SelectedTab = w.Form.pg_BusParameter
            Assert.True(w.Form.cbt_IP_Set.Visible)
            AssertLaidOut(w.Form.pg_BusParameter)
        End Using
    End Sub

    ''' <summary>
    ''' Shown controls lie inside their container and clear of each other, and every shown label
    ''' and button has a text.
    ''' </summary>
    Private Sub AssertLaidOut(ByVal container As Control)
        Dim shown As List(Of Control) = container.Controls.Cast(Of Control)().Where(Function(c) c.Visible AndAlso Not TypeOf c Is Microsoft.VisualBasic.PowerPacks.ShapeContainer).ToList()
        For Each c As Control In shown
            If TypeOf c Is Label Or TypeOf c Is Button Then Assert.False(c.Text = "", c.Name & " has no text")
            Assert.True(container.ClientRectangle.Contains(c.Bounds), c.Name & " leaves " & container.Name)
            For Each other As Control In shown
                If other IsNot c Then Assert.False(c.Bounds.IntersectsWith(other.Bounds), c.Name & " overlaps " & other.Name)
            Next
            If c.HasChildren And Not TypeOf c Is TabControl And Not TypeOf c Is NumericUpDown Then AssertLaidOut(c)
        Next
    End Sub

End Class
