''' <summary>
''' Checks the shift dialog: one duty is added, its route is chosen by line and circulation, and its
''' departure time is set. The test then checks the stored duty, renames the shift and confirms the
''' same shift object keeps its duty and time.
''' </summary>
Public Class ShiftTests

    <Fact>
    Sub Schicht_mit_Aufgabe_hinzufuegen_und_bearbeiten()
        Dim main = newMain()
        Dim e = main.enterprise
        Dim bahnhof As New Station("Musterstadt", "Bahnhof", True, 1, e)
        e.stations.Add(bahnhof)
        Dim hbf As New Destination(7, "Hbf", "", "", "", False, e)
        e.destinations.Add(hbf)
        Dim route As New Circulation("12", "1", New List(Of linestation), False, hbf, Nothing, 0, "12", e)
        route.way.Add(New linestation(bahnhof, 0, "", route))
        e.circulations.Add(route)

        inDialog(Of Schicht_bearbeiten)(main.cmd_add_dutyship,
            Sub(d)
                d.txt_duty_id.Text = "S1"
                d.cmd_add_duty.PerformClick()
                d.lv_dutys.Items(0).Selected = True
                d.cmb_line.Text = "12"
                d.cmb_circ.Text = "1"
                ' Only the time of day is compared below, because the date part comes from Today.
                d.DateTimePicker1.Value = Today.AddHours(7).AddMinutes(5)
                ' The label shows the chosen route's first stop in the form town and name.
                Assert.Equal("Musterstadt Bahnhof", d.lbl_starthst.Text)
                d.cmd_speichern.PerformClick()
            End Sub)
        Assert.Equal({"S1"}, texts(main.lb_dutyships))
        Dim shift = e.dutyShips(0)
        Dim duty = shift.dutys.Single()
        Assert.Same(route, duty.circ)
        Assert.Equal(New TimeSpan(7, 5, 0), duty.depart.TimeOfDay)

        main.lb_dutyships.SelectedIndex = 0
        inDialog(Of Schicht_bearbeiten)(main.cmd_edit_dutyship,
            Sub(d)
                ' The list shows the time as hours:minutes:seconds without zero padding, e.g.
                ' 7:5:0.
                Assert.Equal("7:5:0", d.lv_dutys.Items(0).SubItems(2).Text)
                d.txt_duty_id.Text = "S2"
                d.cmd_speichern.PerformClick()
            End Sub)
        ' Editing keeps the same shift object.
        Assert.Same(shift, e.dutyShips.Single())
        Assert.Equal({"S2"}, texts(main.lb_dutyships))
        Assert.Same(route, shift.dutys.Single().circ)
        Assert.Equal(New TimeSpan(7, 5, 0), shift.dutys(0).depart.TimeOfDay)
    End Sub
End Class

''' <summary>
''' Checks row moves in the shift's duty list and that a duty without a route survives saving.
''' </summary>
Public Class ShiftListTests

    <Fact>
    Sub Zwei_benachbarte_Aufgaben_nach_unten_schieben()
        Dim main = newMain()
        inDialog(Of Schicht_bearbeiten)(main.cmd_add_dutyship,
            Sub(d)
                For Each time In {"1:0:0", "2:0:0", "3:0:0"}
                    d.cmd_add_duty.PerformClick()
                    ' Column 2 holds the time, used here as a marker for each row.
                    d.lv_dutys.Items(d.lv_dutys.Items.Count - 1).SubItems(2).Text = time
                Next
                d.lv_dutys.Items(0).Selected = True
                d.lv_dutys.Items(1).Selected = True
                ' As with stops, the two selected rows move down together and the third row moves
                ' above them.
                d.cmd_lower.PerformClick()
                Assert.Equal({"3:0:0", "1:0:0", "2:0:0"}, d.lv_dutys.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text))
                d.cmd_abort.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub Aufgabe_ohne_Route_bleibt_beim_Speichern_erhalten()
        Dim main = newMain()
        Dim shift As New DutyShip("S1", New List(Of Duty), main.enterprise)
        ' A duty whose route is Nothing must keep its departure time when the dialog is saved
        ' unchanged.
        shift.dutys.Add(New Duty(Nothing, Today.AddHours(7), shift))
        main.enterprise.dutyShips.Add(shift)
        main.refresh_lists()
        main.lb_dutyships.SelectedIndex = 0
        inDialog(Of Schicht_bearbeiten)(main.cmd_edit_dutyship, Sub(d) d.cmd_speichern.PerformClick())
        Assert.Equal(New TimeSpan(7, 0, 0), shift.dutys.Single().depart.TimeOfDay)
    End Sub
End Class
