''' <summary>
''' Adds a station through the station dialog and checks both the list entry and the stored station.
''' It then edits that station and checks that the change lands on the same object. Each dialog is
''' driven by inDialog, whose action must close it by clicking save.
''' </summary>
Public Class StationTests

    <Fact>
    Sub Haltestelle_hinzufuegen_und_bearbeiten()
        Dim main = newMain()
        inDialog(Of Haltestelle_bearbeiten)(main.cmd_add_station,
            Sub(d)
                d.txt_city.Text = "Musterstadt"
                d.txt_station.Text = "Bahnhof"
                d.nud_paymentarea.Value = 3
                d.cb_is_mainstation.Checked = True
                d.cmd_speichern.PerformClick()
            End Sub)
        ' The entry joins city and station with a space.
        Assert.Equal({"Musterstadt Bahnhof"}, texts(main.lb_stations))
        Dim station = main.enterprise.stations(0)
        Assert.Equal(3, station.paymentarea)
        Assert.True(station.mainstation)
        Assert.Empty(station.omsiinternal)

        ' Set on the model directly, so the edit dialog must load it from the station.
        station.omsiinternal.Add("mst_bhf")
        main.lb_stations.SelectedIndex = 0
        inDialog(Of Haltestelle_bearbeiten)(main.cmd_edit_station,
            Sub(d)
                Assert.Equal({"mst_bhf"}, d.lb_omsinames.Items.Cast(Of String))
                d.txt_station.Text = "Markt"
                d.cmd_speichern.PerformClick()
            End Sub)
        ' Same proves the edit updated the existing object instead of adding another.
        Assert.Same(station, main.enterprise.stations.Single())
        Assert.Equal({"Musterstadt Markt"}, texts(main.lb_stations))
        ' Fields the dialog left untouched keep their values.
        Assert.Equal(3, station.paymentarea)
    End Sub
End Class
