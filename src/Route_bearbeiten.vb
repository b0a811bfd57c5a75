' A Windows Forms dialog that edits an existing Circulation or, when built without one, adds a new
' Circulation to par.enterprise.circulations on save. Stops live in lv_stops as four text columns
' (city, station name, time difference, busstieg) and become linestation objects only when saving,
' by looking up stations by city and name. Both constructors call load_data after
' InitializeComponent to fill the city, destination and next-drive combo boxes from the
' enterprise. Selecting a row copies its values into the editor controls, and editor changes are
' written back into the selected rows.
Imports ELROREX.Drucker.Backend

Public Class Route_bearbeiten

#Region "init"
  'Rückgabe variable
  Dim actual_circ As Circulation

  Dim par As MainForm
  ''' <summary>
  ''' True only while lv_stops_SelectedIndexChanged fills the editors. Otherwise, setting the city
  ''' first would let editors_Changed write the old station name into the freshly selected row.
  ''' </summary>
  Dim refresh_data As Boolean = False

  ''' <summary>
  ''' Edit mode: fills every control from the given circulation before loading the combo box lists.
  ''' </summary>
  Public Sub New(ByVal circulation_to_modify As Circulation, ByVal parent As MainForm)

    ' Dieser Aufruf ist für den Designer.
    InitializeComponent()
    par = parent

    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    actual_circ = circulation_to_modify

    ' Bei der Nutzung für die Linienbearbeitung

    Me.Text = "Route bearbeiten"
    txt_circ.Text = actual_circ.circulation
    txt_line.Text = actual_circ.line
    txt_visibleline.Text = actual_circ.visibleline
    cb_service_drive.Checked = actual_circ.servicedrive
    ' Uses the same "targetcode-destination_intern" format as load_data. Saving parses the part
    ' before the first "-" back into a destination ID.
    comb_destination.Text = actual_circ.destination.targetcode & "-" & actual_circ.destination.destination_intern
    ' The empty Catch leaves comb_next_drive empty when reading nextCirc or its destination
    ' throws, for example when the circulation has no next circulation.
    Try
      comb_next_drive.Text = actual_circ.nextCirc.line & "/" & actual_circ.nextCirc.circulation & "->" & actual_circ.nextCirc.destination.destination_intern
    Catch
    End Try
    ' Column order city, station, difference, busstieg must match the SubItems indices 0 to 3 read
    ' by lv2listlinestation and lv_stops_SelectedIndexChanged.
    lv_stops.Items.Clear()
    For Each [stop] As linestation In actual_circ.way
      ' A stop without a station is listed with empty town and name, so saving keeps it.
      With lv_stops.Items.Add([stop].station?.city)
        .SubItems.Add([stop].station?.station)
        .SubItems.Add([stop].difference)
        .SubItems.Add([stop].busstieg)
      End With
    Next
    nud_departure_difference.Value = actual_circ.departdifference
    Me.load_data()
  End Sub
  ''' <summary>
  ''' Cities are made distinct by a linear search over the items already added. Stations in A, A, B
  ''' give the list A, B, in first-seen order.
  ''' </summary>
  Public Sub load_data()
    cmb_city.Items.Clear()
    For Each station_object As Station In par.enterprise.stations
      Dim exist As Boolean = False
      For Each existing_city As String In cmb_city.Items
        If existing_city = station_object.city Then
          exist = True
          Exit For
        End If
      Next
      If exist = False Then
        cmb_city.Items.Add(station_object.city)
      End If
    Next


    comb_destination.Items.Clear()
    For Each dest As Destination In par.enterprise.destinations
      comb_destination.Items.Add(dest.targetcode & "-" & dest.destination_intern)
    Next

    comb_next_drive.Items.Clear()
    For Each circulations As Circulation In par.enterprise.circulations
      ' Entries read "line/circulation->destination". Saving splits at the first "-", which is the
      ' one in "->", then at "/". So "12/3->Bahnhof" yields line "12" and circulation "3".
      comb_next_drive.Items.Add(circulations.line & "/" & circulations.circulation & "->" & circulations.destination.destination_intern)
    Next

  End Sub
  ''' <summary>
  ''' New-route mode: no circulation to show, so only the lists are loaded.
  ''' </summary>
  Public Sub New(ByVal parent As MainForm)

    ' Dieser Aufruf ist für den Designer.
    InitializeComponent()
    par = parent

    ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    actual_circ = Nothing

    Me.Text = "Neue Route hinzufügen"

    Me.load_data()
  End Sub

#End Region
  ''' <summary>
  ''' Builds one linestation per row in display order, resolving the station from the city and name
  ''' columns. The difference and busstieg columns are passed on as text together with a new
  ''' Circulation.
  ''' </summary>
  Public Function lv2listlinestation(ByVal lv As ListView) As List(Of linestation)
    Dim liste_to_return As New List(Of linestation)
    For Each i As ListViewItem In lv.Items
      liste_to_return.Add(
      New linestation(par.enterprise.getStationByCityAndStationName( _
                      i.SubItems(0).Text, i.SubItems(1).Text), _
                      i.SubItems(2).Text, _
                      i.SubItems(3).Text, _
                      New Circulation))
    Next
    Return liste_to_return
  End Function

  Private Sub cmd_speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_speichern.Click
    'Speichern und zurück
    If actual_circ Is Nothing Then
      ' Any text that is not exactly one of the listed entries, including an empty box, saves the
      ' route without a next circulation.
      If Not comb_next_drive.Items.Contains(comb_next_drive.Text) Then
        par.enterprise.circulations.Add(New Circulation( _
                                    txt_line.Text, txt_circ.Text, _
                                    lv2listlinestation(lv_stops), _
                                    cb_service_drive.Checked, _
                                    par.enterprise.getDestinationByID(CInt(comb_destination.Text.Split("-")(0))), _
                                    Nothing, _
                                    nud_departure_difference.Value, _
                                    txt_visibleline.Text, _
                                    par.enterprise))
      Else
        par.enterprise.circulations.Add(New Circulation( _
                                    txt_line.Text, txt_circ.Text, _
                                    lv2listlinestation(lv_stops), _
                                    cb_service_drive.Checked, _
                                    par.enterprise.getDestinationByID(CInt(comb_destination.Text.Split("-")(0))), _
                                    par.enterprise.getCircByLineAndCirc(comb_next_drive.Text.Split("-")(0).Split("/")(0), comb_next_drive.Text.Split("-")(0).Split("/")(1)), _
                                    nud_departure_difference.Value, _
                                    txt_visibleline.Text, _
                                    par.enterprise))
      End If

    Else
      actual_circ.circulation = txt_circ.Text
      actual_circ.visibleline = txt_visibleline.Text
      actual_circ.departdifference = nud_departure_difference.Value
      actual_circ.destination = par.enterprise.getDestinationByID(comb_destination.Text.Split("-")(0))
      actual_circ.line = txt_line.Text
      If Not comb_next_drive.Items.Contains(comb_next_drive.Text) Then
        actual_circ.nextCirc = Nothing
      Else
        actual_circ.nextCirc = par.enterprise.getCircByLineAndCirc(comb_next_drive.Text.Split("-")(0).Split("/")(0), comb_next_drive.Text.Split("-")(0).Split("/")(1))
      End If
      actual_circ.servicedrive = cb_service_drive.Checked
      ' The whole stop list is replaced by a fresh list built from the current rows, so removed or
      ' reordered rows take effect here.
      actual_circ.way = lv2listlinestation(lv_stops)
    End If
    Me.Close()
  End Sub

  Private Sub cmd_abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_abort.Click
    Me.Close()
  End Sub

  Private Sub cmd_add_station_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_add_station.Click
    ' Adds a placeholder row with difference "0", which the user then selects and fills through
    ' the editors.
    With lv_stops.Items.Add("Stadt")
      .SubItems.Add("Haltestelle")
      .SubItems.Add("0")
      .SubItems.Add("")
    End With
  End Sub

  Private Sub cmb_city_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_city.TextChanged
    ' The station list is refilled only when the typed city matches an item exactly. Otherwise it
    ' keeps the stations of the last matching city.
    If cmb_city.Items.Contains(cmb_city.Text) Then
      cmb_stations.Items.Clear()
      For Each stat As Station In par.enterprise.getStationsByCity(cmb_city.Text)
        cmb_stations.Items.Add(stat.station)
      Next
    End If
  End Sub

  Private Sub editors_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_city.TextChanged, _
                                                                                          cmb_stations.TextChanged, _
                                                                                          nud_time_distance.ValueChanged, _
                                                                                          txt_busstieg.TextChanged
    ' Skips both the colour feedback and the write-back while a selected row is being loaded into
    ' the editors.
    If refresh_data Then
      Exit Sub
    End If
    If cmb_city.Items.Contains(cmb_city.Text) Then
      cmb_city.BackColor = Color.Lime
    Else
      cmb_city.BackColor = Color.Red
    End If
    If cmb_stations.Items.Contains(cmb_stations.Text) Then
      cmb_stations.BackColor = Color.Lime
    Else
      cmb_stations.BackColor = Color.Red
    End If
    ' Rows are changed only when both city and station match known items, and every selected row
    ' receives the same values.
    If cmb_city.Items.Contains(cmb_city.Text) And cmb_stations.Items.Contains(cmb_stations.Text) Then
      For Each i As ListViewItem In lv_stops.SelectedItems
        i.SubItems(0).Text = cmb_city.Text
        i.SubItems(1).Text = cmb_stations.Text
        i.SubItems(2).Text = nud_time_distance.Value
        i.SubItems(3).Text = txt_busstieg.Text
        lv_stops.Enabled = True
      Next
    End If
  End Sub

  Private Sub lv_stops_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lv_stops.SelectedIndexChanged
    ' Deselecting everything leaves the editors showing the last row's values.
    If lv_stops.SelectedItems.Count > 0 Then
      refresh_data = True
      GroupBox1.Text = "Haltestelle bearbeiten"
      cmb_city.Text = lv_stops.SelectedItems.Item(0).SubItems(0).Text
      cmb_stations.Text = lv_stops.SelectedItems.Item(0).SubItems(1).Text
      ' The difference column text is converted to the numeric value, so the placeholder "0" loads
      ' as zero.
      nud_time_distance.Value = lv_stops.SelectedItems.Item(0).SubItems(2).Text
      txt_busstieg.Text = lv_stops.SelectedItems.Item(0).SubItems(3).Text
      refresh_data = False
    End If
  End Sub

  Private Sub cmd_remove_station_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_remove_station.Click
    For Each i As ListViewItem In lv_stops.SelectedItems
      i.Remove()
    Next
  End Sub

  ''' <summary>
  ''' Moves each selected row one place up, working from the top selected row down. For example,
  ''' selected rows at 2 and 3 end at 1 and 2, while a row already at index 0 stays put.
  ''' </summary>
  Private Sub cmd_higher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_higher.Click
    Dim index As Integer
    For Each i As ListViewItem In lv_stops.SelectedItems
      index = lv_stops.Items.IndexOf(i)
      If index > 0 Then
        lv_stops.Items.RemoveAt(index)
        lv_stops.Items.Insert(index - 1, i)
      End If
    Next
  End Sub

  Private Sub cmd_lower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_lower.Click
    Dim index As Integer
    ' Bottom row first, so a row does not move back into the place of the row below it.
    For Each i As ListViewItem In lv_stops.SelectedItems.Cast(Of ListViewItem).Reverse().ToList()
      index = lv_stops.Items.IndexOf(i)
      ' The last row cannot move further down, nor can a row whose selected row below stayed.
      If index < lv_stops.Items.Count - 1 AndAlso Not lv_stops.Items(index + 1).Selected Then
        lv_stops.Items.RemoveAt(index)
        lv_stops.Items.Insert(index + 1, i)
      End If
    Next
  End Sub

End Class
