''' <summary>
''' Checks the route dialog end to end. It builds a route over two stops, setting the platform, time
''' offset, service trip, destination, next trip and start offset, then checks the stored route. It
''' then edits only the circulation number and checks that the same object keeps its stops and
''' references.
''' </summary>
Public Class RouteTests

    <Fact>
    Sub Route_ueber_zwei_Haltestellen_hinzufuegen_und_bearbeiten()
        Dim main = newMain()
        Dim e = main.enterprise
        Dim bahnhof As New Station("Musterstadt", "Bahnhof", True, 1, e)
        Dim markt As New Station("Musterstadt", "Markt", False, 1, e)
        ' A stop from another town is listed first, so the combo box showing only Bahnhof and
        ' Markt proves it is filtered by town.
        e.stations.AddRange({New Station("Dorf", "Kirche", False, 2, e), bahnhof, markt})
        Dim hbf As New Destination(7, "Hbf", "", "", "", False, e)
        e.destinations.Add(hbf)
        Dim earlier As New Circulation("5", "1", New List(Of linestation), False, hbf, Nothing, 0, "5", e)
        e.circulations.Add(earlier)

        inDialog(Of Route_bearbeiten)(main.cmd_add_circulation,
            Sub(d)
                d.txt_line.Text = "12"
                d.txt_circ.Text = "1"
                d.txt_visibleline.Text = "12E"
                d.cmd_add_station.PerformClick()
                d.cmd_add_station.PerformClick()
                ' Field changes apply to the selected stop row, so one row is selected at a time.
                d.lv_stops.Items(0).Selected = True
                d.cmb_city.Text = "Musterstadt"
                Assert.Equal({"Bahnhof", "Markt"}, d.cmb_stations.Items.Cast(Of String))
                d.cmb_stations.Text = "Bahnhof"
                d.txt_busstieg.Text = "A"
                d.lv_stops.Items(0).Selected = False
                d.lv_stops.Items(1).Selected = True
                d.cmb_city.Text = "Musterstadt"
                d.cmb_stations.Text = "Markt"
                ' Only the second stop gets an offset; the first keeps 0.
                d.nud_time_distance.Value = 5
                d.cb_service_drive.Checked = True
                ' The destination and next trip are chosen by the same texts the main form lists.
                d.comb_destination.Text = "7-Hbf"
                d.comb_next_drive.Text = "5/1->Hbf"
                d.nud_departure_difference.Value = 2
                d.cmd_speichern.PerformClick()
            End Sub)
        ' The new route is appended after the existing one.
        Assert.Equal({"5/1->Hbf", "12/1->Hbf"}, texts(main.lb_circulations))
        Dim route = e.circulations(1)
        Assert.Equal({bahnhof, markt}, route.way.Select(Function(s) s.station))
        Assert.Equal({0, 5}, route.way.Select(Function(s) s.difference))
        Assert.Equal("A", route.way(0).busstieg)
        Assert.Same(hbf, route.destination)
        Assert.Same(earlier, route.nextCirc)
        Assert.True(route.servicedrive)
        Assert.Equal(2, route.departdifference)
        Assert.Equal("12E", route.visibleline)

        main.lb_circulations.SelectedIndex = 1
        inDialog(Of Route_bearbeiten)(main.cmd_edit_circulation,
            Sub(d)
                Assert.True(d.cb_service_drive.Checked)
                Assert.Equal("5/1->Hbf", d.comb_next_drive.Text)
                d.txt_circ.Text = "2"
                d.cmd_speichern.PerformClick()
            End Sub)
        ' Editing keeps the same object at the same index.
        Assert.Same(route, e.circulations(1))
        Assert.Equal({"5/1->Hbf", "12/2->Hbf"}, texts(main.lb_circulations))
        Assert.True(route.servicedrive)
        Assert.Equal({bahnhof, markt}, route.way.Select(Function(s) s.station))
        Assert.Same(earlier, route.nextCirc)
        Assert.Same(hbf, route.destination)
    End Sub
End Class

''' <summary>
''' Checks row moves in the route's stop list and that a stop without a station survives saving.
''' </summary>
Public Class RouteStopListTests

    <Fact>
    Sub Zwei_benachbarte_Haltestellen_nach_unten_schieben()
        Dim main = newMain()
        inDialog(Of Route_bearbeiten)(main.cmd_add_circulation,
            Sub(d)
                For Each busstieg In {"A", "B", "C"}
                    d.cmd_add_station.PerformClick()
                    ' Column 3 holds the platform, used here as a marker for each row.
                    d.lv_stops.Items(d.lv_stops.Items.Count - 1).SubItems(3).Text = busstieg
                Next
                d.lv_stops.Items(0).Selected = True
                d.lv_stops.Items(1).Selected = True
                ' Rows A and B move down together and C moves above them, giving C, A, B.
                d.cmd_lower.PerformClick()
                Assert.Equal({"C", "A", "B"}, d.lv_stops.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
                ' A second press leaves the order as it is, so the block stops at the end of the
                ' list.
                d.cmd_lower.PerformClick()
                Assert.Equal({"C", "A", "B"}, d.lv_stops.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(3).Text))
                d.cmd_abort.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Sub Haltestelle_ohne_Station_bleibt_beim_Speichern_erhalten()
        Dim main = newMain()
        Dim hbf As New Destination(7, "Hbf", "", "", "", False, main.enterprise)
        main.enterprise.destinations.Add(hbf)
        Dim route As New Circulation("12", "1", New List(Of linestation), False, hbf, Nothing, 0, "12", main.enterprise)
        ' A stop whose station is Nothing must keep its platform and offset through the dialog.
        route.way.Add(New linestation(Nothing, 4, "B", route))
        main.enterprise.circulations.Add(route)
        main.refresh_lists()
        main.lb_circulations.SelectedIndex = 0
        inDialog(Of Route_bearbeiten)(main.cmd_edit_circulation, Sub(d) d.cmd_speichern.PerformClick())
        Assert.Equal("B", route.way.Single().busstieg)
        Assert.Equal(4, route.way(0).difference)
    End Sub
End Class
