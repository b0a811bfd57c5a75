' Edits an existing Station or adds a new one, depending on which constructor opened the form.
' Saving either builds a new Station from the inputs and adds it to the parent's enterprise
' station list, or overwrites the fields of the station given at construction. Cancel closes
' without writing anything.
Imports ELROREX.Drucker.Backend

Public Class Haltestelle_bearbeiten
    ''' <summary>
    ''' Nothing means add mode, and the save handler branches on it.
    ''' </summary>
    Dim actual_station As Station
    Dim par As MainForm
    Public Sub New(ByVal station_to_modify As Station, ByVal parent As MainForm)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        par = parent
        actual_station = station_to_modify
        Me.Text = "Haltestelle bearbeiten"

        txt_city.Text = actual_station.city
        txt_station.Text = actual_station.station
        nud_paymentarea.Value = actual_station.paymentarea
        cb_is_mainstation.Checked = actual_station.mainstation
        For Each x As String In actual_station.omsiinternal
            lb_omsinames.Items.Add(x)
        Next
    End Sub

    Public Sub New(ByVal parent As MainForm)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        par = parent
        actual_station = Nothing
        Me.Text = "Neue Haltestelle hinzufügen"
    End Sub

    Private Sub cmd_speichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_speichern.Click
        If actual_station Is Nothing Then
            ' CInt rounds the decimal spinner value to an integer payment area.
            par.enterprise.stations.Add(New Station(txt_city.Text, txt_station.Text, cb_is_mainstation.Checked, CInt(nud_paymentarea.Value), par.enterprise))
        Else
            actual_station.city = txt_city.Text
            actual_station.station = txt_station.Text
            actual_station.mainstation = cb_is_mainstation.Checked
            actual_station.paymentarea = CInt(nud_paymentarea.Value)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' The form closes without reading any input fields.
    ''' </summary>
    Private Sub cmd_abort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_abort.Click
        Me.Close()
    End Sub
End Class
