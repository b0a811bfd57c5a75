Imports ELROREX.Drucker.Backend

''' <summary>
''' The main window: lists the enterprise's data and opens the dialogs that add and edit it.
''' </summary>
Public Class MainForm
    ''' <summary>
    ''' This object is replaced as a whole when an enterprise is loaded, and refresh_lists must
    ''' follow any replacement so the lists show the new data.
    ''' </summary>
    Public enterprise As New Enterprise
    ' The repository: a folder beside the program with one file <name>.xml for each enterprise.
    Private ReadOnly repository As String = Path.Combine(Application.StartupPath, "Repository")

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the lists once at start so they match the enterprise the form begins with.
        refresh_lists()
    End Sub

    ''' <summary>
    ''' Fills the lists in the enterprise's order, so a list's index is the entry's index.
    ''' </summary>
    Public Sub refresh_lists()
        lb_stations.Items.Clear()
        For Each x As Station In enterprise.stations
            lb_stations.Items.Add(x.city & " " & x.station)
        Next
        lb_destinations.Items.Clear()
        For Each x As Destination In enterprise.destinations
            ' Format is target code, dash, internal name, e.g. 7-Hbf.
            lb_destinations.Items.Add(x.targetcode & "-" & x.destination_intern)
        Next
        lb_circulations.Items.Clear()
        For Each x As Circulation In enterprise.circulations
            ' Format is line/circulation->internal destination name, e.g. 12/1->Hbf.
            lb_circulations.Items.Add(x.line & "/" & x.circulation & "->" & x.destination.destination_intern)
        Next
        lb_dutyships.Items.Clear()
        For Each x As DutyShip In enterprise.dutyShips
            lb_dutyships.Items.Add(x.id)
        Next
    End Sub

    ''' <summary>
    ''' The lists are refreshed after every close, whether the dialog saved or aborted, so added or
    ''' renamed entries show up.
    ''' </summary>
    Private Sub open_dialog(dialog As Form)
        dialog.ShowDialog(Me)
        refresh_lists()
    End Sub

    Private Sub cmd_add_station_Click(sender As Object, e As EventArgs) Handles cmd_add_station.Click
        open_dialog(New Haltestelle_bearbeiten(Me))
    End Sub

    Private Sub cmd_edit_station_Click(sender As Object, e As EventArgs) Handles cmd_edit_station.Click
        ' SelectedIndex picks the entry at the same index in enterprise.stations, which holds
        ' because refresh_lists fills the list in that order; -1 means nothing is selected and no
        ' dialog opens.
        If lb_stations.SelectedIndex >= 0 Then open_dialog(New Haltestelle_bearbeiten(enterprise.stations(lb_stations.SelectedIndex), Me))
    End Sub

    Private Sub cmd_add_destination_Click(sender As Object, e As EventArgs) Handles cmd_add_destination.Click
        open_dialog(New Ziel_bearbeiten(Me))
    End Sub

    Private Sub cmd_edit_destination_Click(sender As Object, e As EventArgs) Handles cmd_edit_destination.Click
        If lb_destinations.SelectedIndex >= 0 Then open_dialog(New Ziel_bearbeiten(enterprise.destinations(lb_destinations.SelectedIndex), Me))
    End Sub

    Private Sub cmd_add_circulation_Click(sender As Object, e As EventArgs) Handles cmd_add_circulation.Click
        open_dialog(New Route_bearbeiten(Me))
    End Sub

    Private Sub cmd_edit_circulation_Click(sender As Object, e As EventArgs) Handles cmd_edit_circulation.Click
        If lb_circulations.SelectedIndex >= 0 Then open_dialog(New Route_bearbeiten(enterprise.circulations(lb_circulations.SelectedIndex), Me))
    End Sub

    Private Sub cmd_add_dutyship_Click(sender As Object, e As EventArgs) Handles cmd_add_dutyship.Click
        open_dialog(New Schicht_bearbeiten(Me))
    End Sub

    Private Sub cmd_edit_dutyship_Click(sender As Object, e As EventArgs) Handles cmd_edit_dutyship.Click
        If lb_dutyships.SelectedIndex >= 0 Then open_dialog(New Schicht_bearbeiten(enterprise.dutyShips(lb_dutyships.SelectedIndex), Me))
    End Sub

    Private Sub cmd_save_Click(sender As Object, e As EventArgs) Handles cmd_save.Click
        ' CreateDirectory does nothing when the folder exists, so the first save creates it.
        Directory.CreateDirectory(repository)
        ' The text box supplies the file name, e.g. Stadtbus gives Repository\Stadtbus.xml, and an
        ' earlier save under that name is overwritten.
        enterprise.save(Path.Combine(repository, txt_enterprise.Text & ".xml"))
    End Sub

    Private Sub cmd_load_Click(sender As Object, e As EventArgs) Handles cmd_load.Click
        Dim names As New List(Of String)
        ' Without a repository folder the dialog gets an empty list.
        If Directory.Exists(repository) Then
            For Each file As String In Directory.GetFiles(repository, "*.xml")
                ' Only names without .xml are offered; the extension is added back when the chosen
                ' file is loaded.
                names.Add(Path.GetFileNameWithoutExtension(file))
            Next
            names.Sort()
        End If
        Dim chosen As String = New Unternehmen_laden(names).getInput()
        ' "" after Abbrechen and Nothing with no selection both keep the enterprise as it is.
        If String.IsNullOrEmpty(chosen) Then Return
        ' The current enterprise is replaced only after a name was chosen.
        enterprise = Backend.Enterprise.load(Path.Combine(repository, chosen & ".xml"))
        ' Setting the name means a later save writes back to the same file.
        txt_enterprise.Text = chosen
        refresh_lists()
    End Sub
End Class
