''' <summary>
''' Checks which tab pages the main window shows and how access levels gate them, with no drive
''' connected. Bus control puts the bus page at index three, and level 8 adds the actuator page
''' last. An entry that does not match leaves level 0, and selecting a protected page then snaps
''' back to the first page with a message. A refresh tick with an expired password_reset_counter
''' drops the level and removes the actuator page even while it holds the focus.
''' </summary>
Public Class PageTests

    <Fact>
    Public Sub BusControlShowsTheBusPageAtIndexThreeUntilCleared()
        Using w As New Window()
            w.Form.cb_Bus_Controlled.Checked = True
            Assert.Equal(New TabPage() {w.Form.pg_Connection, w.Form.pg_CustomerSettings, w.Form.pg_CustomerAdvancedSettings, w.Form.pg_BusParameter, w.Form.pg_Errors, w.Form.pg_Help},
                         w.Form.tab_Main.TabPages.Cast(Of TabPage)().ToArray())
            w.Form.cb_Bus_Controlled.Checked = False
            Assert.Equal(5, w.Form.tab_Main.TabCount)
            Assert.DoesNotContain(w.Form.pg_BusParameter, w.Form.tab_Main.TabPages.Cast(Of TabPage)())
        End Using
    End Sub

    <Fact>
    Public Sub DaysPasswordWorksFromTheStartAndAWrongOrEmptyOneGivesNoAccess()
        Using w As New Window()
            ' The entry is the value the form itself shows in tb_s_p, typed before any change of page.
            w.Form.tb_password.Text = Trim(w.Form.tb_s_p.Text)
            ' Typing the shown value gives level 2 at once.
            Assert.Equal(2, w.Field("password_level"))
            w.Field("password_level") = 0
            w.Form.tb_password.Text = "1"
            ' Typing a wrong entry and then clearing it leaves level 0.
            w.Form.tb_password.Text = ""
            Assert.Equal(0, w.Field("password_level"))
            w.Form.tab_Main.SelectedIndex = 1
            ' After a page change, an arbitrary entry still grants nothing.
            w.Form.tb_password.Text = "12345"
            Assert.Equal(0, w.Field("password_level"))
            Assert.Equal(5, w.Form.tab_Main.TabCount)
            w.Form.tab_Main.SelectedIndex = 2
            w.Pump(200)
            Assert.Equal(0, w.Form.tab_Main.SelectedIndex)
            Assert.StartsWith("Unable to load this tab.", Assert.Single(w.Messages))
        End Using
    End Sub

    <Fact>
    Public Sub LevelEightAddsTheActuatorPageLastAndTheResetTakesItAway()
        Using w As New Window()
            w.SetLevel(8)
            Assert.Same(w.Form.pg_CylinderSettings, w.Form.tab_Main.TabPages(5))
            w.Form.tab_Main.SelectedIndex = 5
            w.Form.nud_ParA_Bremsenwiderstand_Wert.Select()
            Assert.True(w.Form.pg_CylinderSettings.ContainsFocus)
            w.Field("password_reset_counter") = 601
            ' 601 is set directly and the tick handler is called by reflection, so the reset runs
            ' at once without waiting for the timer.
            w.Call("tim_RefreshValues_Tick", Nothing, EventArgs.Empty)
            w.Pump(300)
            Assert.Equal(0, w.Field("password_level"))
            Assert.Equal("", w.Form.tb_password.Text)
            Assert.Equal(5, w.Form.tab_Main.TabCount)
            Assert.DoesNotContain(w.Form.pg_CylinderSettings, w.Form.tab_Main.TabPages.Cast(Of TabPage)())
            Assert.Same(w.Form.pg_Connection, w.Form.tab_Main.SelectedTab)
            ' The form stays visible although the removed page held the focus.
            Assert.True(w.Form.Visible)
            Assert.Empty(w.Messages)
        End Using
    End Sub

End Class
