''' <summary>
''' Checks that aborting a dialog leaves the data alone. The test builds one stop, destination,
''' route and shift, then opens each edit dialog, changes a field, adds a row where the dialog
''' allows it, and aborts. It also aborts the dialogs that add a route and a shift. Finally it
''' asserts that the objects kept their values and that no new list entries appeared, so edits must
''' not reach the shared objects before saving.
''' </summary>
Public Class AbortTests

    <Fact>
    Sub Abbrechen_laesst_die_Daten_unveraendert()
        Dim main = newMain()
        Dim e = main.enterprise
        Dim bahnhof As New Station("Musterstadt", "Bahnhof", True, 1, e)
        e.stations.Add(bahnhof)
        Dim hbf As New Destination(7, "Hbf", "", "", "", False, e)
        e.destinations.Add(hbf)
        Dim route As New Circulation("12", "1", New List(Of linestation), False, hbf, Nothing, 0, "12", e)
        e.circulations.Add(route)
        Dim shift As New DutyShip("S1", New List(Of Duty), e)
        e.dutyShips.Add(shift)
        ' The entries were added directly to the enterprise, so the lists must be filled before
        ' SelectedIndex = 0 can select anything.
        main.refresh_lists()

        main.lb_stations.SelectedIndex = 0
        inDialog(Of Haltestelle_bearbeiten)(main.cmd_edit_station,
            Sub(d)
                d.txt_station.Text = "Markt"
                d.cmd_abort.PerformClick()
            End Sub)
        main.lb_destinations.SelectedIndex = 0
        inDialog(Of Ziel_bearbeiten)(main.cmd_edit_destination,
            Sub(d)
                d.txt_destination_intern.Text = "Bahnhof"
                d.cmd_abort.PerformClick()
            End Sub)
        main.lb_circulations.SelectedIndex = 0
        inDialog(Of Route_bearbeiten)(main.cmd_edit_circulation,
            Sub(d)
                d.txt_circ.Text = "2"
                d.cmd_add_station.PerformClick()
                d.cmd_abort.PerformClick()
            End Sub)
        main.lb_dutyships.SelectedIndex = 0
        inDialog(Of Schicht_bearbeiten)(main.cmd_edit_dutyship,
            Sub(d)
                d.txt_duty_id.Text = "S2"
                d.cmd_add_duty.PerformClick()
                d.cmd_abort.PerformClick()
            End Sub)
        ' An aborted add dialog must not append a route or shift; the list texts below confirm
        ' this.
        inDialog(Of Route_bearbeiten)(main.cmd_add_circulation, Sub(d) d.cmd_abort.PerformClick())
        inDialog(Of Schicht_bearbeiten)(main.cmd_add_dutyship, Sub(d) d.cmd_abort.PerformClick())

        Assert.Equal("Bahnhof", bahnhof.station)
        Assert.Equal("Hbf", hbf.destination_intern)
        Assert.Equal("1", route.circulation)
        Assert.Empty(route.way)
        Assert.Equal("S1", shift.id)
        Assert.Empty(shift.dutys)
        ' One entry with the old circulation number shows both that the edit was dropped and that
        ' nothing was added.
        Assert.Equal({"12/1->Hbf"}, texts(main.lb_circulations))
        Assert.Equal({"S1"}, texts(main.lb_dutyships))
    End Sub
End Class
