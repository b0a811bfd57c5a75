''' <summary>
''' Checks the enterprise's lookups for both hits and misses, and that linetarget is worked out from
''' the current routes on every read.
''' </summary>
Public Class EnterpriseTests

    <Fact>
    Sub Suchen_finden_und_verfehlen()
        Dim e As New Enterprise
        Dim bahnhof As New Station("Musterstadt", "Bahnhof", True, 1, e)
        Dim markt As New Station("Musterstadt", "Markt", False, 1, e)
        Dim kirche As New Station("Dorf", "Bahnhof", False, 2, e)
        e.stations.AddRange({bahnhof, markt, kirche})
        Dim hbf As New Destination(7, "Hbf", "", "", "", False, e)
        e.destinations.Add(hbf)
        Dim r121 As New Circulation("12", "1", New List(Of linestation), False, hbf, Nothing, 0, "12", e)
        Dim r122 As New Circulation("12", "2", New List(Of linestation), False, hbf, Nothing, 0, "12", e)
        Dim r51 As New Circulation("5", "1", New List(Of linestation), False, hbf, Nothing, 0, "5", e)
        e.circulations.AddRange({r121, r122, r51})

        ' Two stops are named Bahnhof; only the town tells them apart.
        Assert.Same(kirche, e.getStationByCityAndStationName("Dorf", "Bahnhof"))
        Assert.Same(markt, e.getStationByCityAndStationName("Musterstadt", "Markt"))
        ' The town and the name each exist, but not together, so the lookup gives Nothing.
        Assert.Null(e.getStationByCityAndStationName("Dorf", "Markt"))
        ' FindAll keeps list order, and stops from other towns are left out.
        Assert.Equal({bahnhof, markt}, e.getStationsByCity("Musterstadt"))
        Assert.Empty(e.getStationsByCity("Stadt"))
        Assert.Same(hbf, e.getDestinationByID(7))
        Assert.Null(e.getDestinationByID(8))
        Assert.Equal({r121, r122}, e.getCircByLine("12"))
        Assert.Empty(e.getCircByLine("1"))
        Assert.Same(r51, e.getCircByLineAndCirc("5", "1"))
        Assert.Same(r122, e.getCircByLineAndCirc("12", "2"))
        Assert.Null(e.getCircByLineAndCirc("5", "2"))
    End Sub

    <Fact>
    Sub Linienziel_nur_solange_eine_Route_dort_endet()
        Dim e As New Enterprise
        Dim hbf As New Destination(7, "Hbf", "", "", "", False, e)
        Dim markt As New Destination(8, "Markt", "", "", "", False, e)
        e.destinations.AddRange({hbf, markt})
        ' With no routes, no destination is a line target.
        Assert.False(hbf.linetarget)

        Dim route As New Circulation("12", "1", New List(Of linestation), False, hbf, Nothing, 0, "12", e)
        e.circulations.Add(route)
        Assert.True(hbf.linetarget)
        Assert.False(markt.linetarget)

        ' linetarget is not stored, so moving the route's destination moves the flag at once.
        route.destination = markt
        Assert.False(hbf.linetarget)
        Assert.True(markt.linetarget)
    End Sub
End Class
