''' <summary>
''' Checks that a destination entered in the add dialog is stored with every display field, and that
''' the edit dialog is filled from the selected destination and changes that same object in place.
''' </summary>
Public Class DestinationTests

    <Fact>
    Sub Ziel_hinzufuegen_und_bearbeiten()
        Dim main = newMain()
        inDialog(Of Ziel_bearbeiten)(main.cmd_add_destination,
            Sub(d)
                ' Target code 7 and internal name Hbf give the list text 7-Hbf.
                d.nud_targetcode.Value = 7
                d.txt_destination_intern.Text = "Hbf"
                d.txt_destination_oneline.Text = "Hauptbahnhof"
                d.txt_destination_twoline_top.Text = "Haupt"
                d.txt_destination_twoline_bottom.Text = "bahnhof"
                d.cb_top_fat.Checked = True
                d.cmd_speichern.PerformClick()
            End Sub)
        Assert.Equal({"7-Hbf"}, texts(main.lb_destinations))
        Dim destination = main.enterprise.destinations(0)
        Assert.Equal("Hauptbahnhof", destination.destination_oneline)
        Assert.Equal("Haupt", destination.destination_twoline_top)
        Assert.Equal("bahnhof", destination.destination_twoline_bottom)
        Assert.True(destination.destination_twoline_top_big)

        main.lb_destinations.SelectedIndex = 0
        inDialog(Of Ziel_bearbeiten)(main.cmd_edit_destination,
            Sub(d)
                ' The edit dialog shows the stored values of the selected destination.
                Assert.Equal("Hauptbahnhof", d.txt_destination_oneline.Text)
                d.nud_targetcode.Value = 8
                d.txt_destination_intern.Text = "Bahnhof"
                d.cmd_speichern.PerformClick()
            End Sub)
        ' The edit changes the existing object rather than replacing it, so routes that point at
        ' it keep the change.
        Assert.Same(destination, main.enterprise.destinations.Single())
        Assert.Equal({"8-Bahnhof"}, texts(main.lb_destinations))
        ' A field left untouched in the dialog keeps its stored value.
        Assert.True(destination.destination_twoline_top_big)
    End Sub
End Class
