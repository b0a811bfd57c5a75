Imports System.IO

''' <summary>
''' Round-trips an enterprise through save and load, both directly and through the main form's
''' repository buttons.
''' </summary>
Public Class RepositoryTests

    ''' <summary>
    ''' An enterprise with every field set, and a next trip that points forward in the list.
    ''' </summary>
    Private Shared Function sample() As Enterprise
        Dim e As New Enterprise
        Dim bahnhof As New Station("Musterstadt", "Bahnhof", True, 3, e)
        bahnhof.omsiinternal.AddRange({"mst_bhf", "mst_bhf_2"})
        Dim kirche As New Station("Dorf", "Kirche", False, 4, e)
        e.stations.AddRange({bahnhof, kirche})
        e.destinations.Add(New Destination(7, "Hbf", "Hauptbahnhof", "Haupt", "bahnhof", True, e))
        e.destinations.Add(New Destination(8, "Dorf", "Dorf", "", "", False, e))
        ' r1 comes first in the list but names r2 as its next trip, so load must resolve it in its
        ' second pass.
        Dim r1 As New Circulation("12", "1", New List(Of linestation), True, e.destinations(1), Nothing, 2, "12E", e)
        Dim r2 As New Circulation("12", "2", New List(Of linestation), False, e.destinations(0), r1, 0, "12", e)
        ' r1 and r2 point at each other, which checks that cyclic next trips survive.
        r1.nextCirc = r2
        r1.way.Add(New linestation(bahnhof, 0, "A", r1))
        ' An empty platform must come back as an empty string.
        r1.way.Add(New linestation(kirche, 5, "", r1))
        ' The third route has no next trip, so its nextline attribute is left out and it must load
        ' as Nothing.
        e.circulations.AddRange({r1, r2, New Circulation("5", "1", New List(Of linestation), False, e.destinations(0), Nothing, 1, "5", e)})
        Dim ship As New DutyShip("S1", New List(Of Duty), e)
        ship.dutys.Add(New Duty(r1, New DateTime(2026, 12, 15, 7, 5, 0), ship))
        ' The 30 seconds check that departures keep their seconds.
        ship.dutys.Add(New Duty(r2, New DateTime(2026, 12, 15, 7, 40, 30), ship))
        e.dutyShips.Add(ship)
        Return e
    End Function

    <Fact>
    Sub Speichern_und_Laden_behalten_jedes_Feld_und_jeden_Verweis()
        ' GetTempFileName creates an empty file, which save then overwrites.
        Dim file = Path.GetTempFileName()
        Try
            sample().save(file)
            Dim e = Enterprise.load(file)

            Assert.Equal(2, e.stations.Count)
            Dim bahnhof = e.stations(0)
            ' Values are boxed into object arrays, so the loaded fields must also have the right
            ' types, Boolean and Integer, not strings.
            Assert.Equal(New Object() {"Musterstadt", "Bahnhof", True, 3}, New Object() {bahnhof.city, bahnhof.station, bahnhof.mainstation, bahnhof.paymentarea})
            Assert.Equal({"mst_bhf", "mst_bhf_2"}, bahnhof.omsiinternal)
            Assert.Equal(New Object() {"Dorf", "Kirche", False, 4}, New Object() {e.stations(1).city, e.stations(1).station, e.stations(1).mainstation, e.stations(1).paymentarea})
            Assert.Empty(e.stations(1).omsiinternal)

            Dim hbf = e.destinations(0)
            Assert.Equal(New Object() {7, "Hbf", "Hauptbahnhof", "Haupt", "bahnhof", True}, New Object() {hbf.targetcode, hbf.destination_intern, hbf.destination_oneline, hbf.destination_twoline_top, hbf.destination_twoline_bottom, hbf.destination_twoline_top_big})
            Assert.False(e.destinations(1).destination_twoline_top_big)

            Assert.Equal(3, e.circulations.Count)
            Dim r1 = e.circulations(0), r2 = e.circulations(1), r3 = e.circulations(2)
            Assert.Equal(New Object() {"12", "1", True, 2, "12E"}, New Object() {r1.line, r1.circulation, r1.servicedrive, r1.departdifference, r1.visibleline})
            ' Assert.Same shows that references point at the loaded objects, not at copies.
            Assert.Same(e.destinations(1), r1.destination)
            Assert.Same(hbf, r2.destination)
            Assert.Same(r2, r1.nextCirc)
            Assert.Same(r1, r2.nextCirc)
            Assert.Null(r3.nextCirc)
            Assert.Equal({bahnhof, e.stations(1)}, r1.way.Select(Function(w) w.station))
            Assert.Equal({0, 5}, r1.way.Select(Function(w) w.difference))
            Assert.Equal({"A", ""}, r1.way.Select(Function(w) w.busstieg))
            Assert.Empty(r2.way)
            ' linetarget works after loading, because each loaded destination holds the loaded
            ' enterprise.
            Assert.True(hbf.linetarget)

            Dim ship = e.dutyShips.Single()
            Assert.Equal("S1", ship.id)
            Assert.Equal({r1, r2}, ship.dutys.Select(Function(d) d.circ))
            Assert.Equal({New DateTime(2026, 12, 15, 7, 5, 0), New DateTime(2026, 12, 15, 7, 40, 30)}, ship.dutys.Select(Function(d) d.depart))
        Finally
            ' The temporary file is removed even when an assertion fails.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Sub Laden_waehlt_aus_dem_Repository_und_Abbrechen_aendert_nichts()
        ' A unique name keeps the test from colliding with other files in the repository.
        Dim name = "Test_" & Guid.NewGuid().ToString("N")
        Dim main = newMain()
        main.enterprise = sample()
        main.txt_enterprise.Text = name
        main.cmd_save.PerformClick()
        ' This is the path cmd_save built from the startup folder and the text box.
        Dim file = Path.Combine(Application.StartupPath, "Repository", name & ".xml")
        Try
            Assert.True(IO.File.Exists(file))

            ' A second form starts with its own empty enterprise and no name.
            Dim other = newMain()
            Dim before = other.enterprise
            inDialog(Of Unternehmen_laden)(other.cmd_load,
                Sub(d)
                    Assert.Contains(name, d.lb_enterprises.Items.Cast(Of String))
                    d.lb_enterprises.SelectedItem = name
                    ' Aborting, even with a name selected, must leave the form as it was.
                    d.cmd_abort.PerformClick()
                End Sub)
            ' Loading with nothing selected must also change nothing.
            inDialog(Of Unternehmen_laden)(other.cmd_load, Sub(d) d.cmd_load.PerformClick())
            Assert.Same(before, other.enterprise)
            Assert.Equal("", other.txt_enterprise.Text)
            Assert.Empty(texts(other.lb_stations))

            inDialog(Of Unternehmen_laden)(other.cmd_load,
                Sub(d)
                    d.lb_enterprises.SelectedItem = name
                    d.cmd_load.PerformClick()
                End Sub)
            Assert.Equal(name, other.txt_enterprise.Text)
            Assert.Equal({"Musterstadt Bahnhof", "Dorf Kirche"}, texts(other.lb_stations))
            Assert.Equal({"7-Hbf", "8-Dorf"}, texts(other.lb_destinations))
            ' The loaded routes keep the file's order, and each shows its resolved destination.
            Assert.Equal({"12/1->Dorf", "12/2->Hbf", "5/1->Hbf"}, texts(other.lb_circulations))
            Assert.Equal({"S1"}, texts(other.lb_dutyships))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
End Class
