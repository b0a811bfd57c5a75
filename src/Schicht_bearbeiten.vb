' Dialog that edits an existing shift or creates a new one, where each duty is a line, a
' circulation and a departure time. The list view is the working copy: it is filled from the
' shift, edited through the line and circulation combo boxes and the time picker, reordered or
' trimmed, and only on save turned back into Duty objects by lv2listduty. Line choices are the
' distinct lines of the parent's enterprise circulations, and picking a known line refills the
' circulation choices. Whether a shift was passed in decides if saving changes it in place or
' appends a new one.
Imports System.Windows.Forms
Imports ELROREX.Drucker.Backend

Public Class Schicht_bearbeiten
    ''' <summary>
    ''' Nothing means saving appends a new shift; otherwise this instance is changed in place.
    ''' </summary>
    Private actual_dutyship As DutyShip
    Private par As MainForm
    ''' <summary>
    ''' Set while a selected row is copied into the editors, so editors_Changed does not write those
    ''' half-loaded values back into the rows.
    ''' </summary>
    Private refresh_data As Boolean = False
    Public Sub New(dutyship_to_modify As DutyShip, parent As MainForm)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        par = parent

        Me.actual_dutyship = dutyship_to_modify
        Me.Text = "Schicht bearbeiten"

        Me.txt_duty_id.Text = actual_dutyship.id
        lv_dutys.Items.Clear()
        For Each tmp As Duty In actual_dutyship.dutys
            ' Saving rebuilds dutys from the list alone, so a duty without a route is listed too,
            ' with empty line and route.
            Try
                Dim tmp_lv As ListViewItem = Me.lv_dutys.Items.Add(tmp.circ?.line)
                tmp_lv.SubItems.Add(tmp.circ?.circulation)
                ' Times are kept unpadded as H:M:S, for example 07:05:09 becomes "7:5:9";
                ' lv2listduty and the selection handler split this text at the colons.
                tmp_lv.SubItems.Add(tmp.depart.Hour & ":" & tmp.depart.Minute & ":" & tmp.depart.Second)
            Catch ex As Exception
            End Try
            
        Next

        load_data()
        
    End Sub

    Public Sub load_data()
        Me.cmb_line.Items.Clear()
        For Each tmp As Circulation In par.enterprise.circulations
            ' The linear search keeps each line once, in the order it first appears among the
            ' circulations.
            Dim dasistschon As Boolean = False
            For Each item As String In Me.cmb_line.Items
                If item = tmp.line Then
                    dasistschon = True
                    Exit For
                End If
            Next
            If Not dasistschon Then Me.cmb_line.Items.Add(tmp.line)
        Next
    End Sub

    Public Sub New(parent As MainForm)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        par = parent

        Me.actual_dutyship = Nothing
        Me.Text = "Neue Schicht hinzufügen"
        load_data()
    End Sub

    Public Function lv2listduty(lv As ListView) As List(Of Duty)
        Dim res As List(Of Duty) = New List(Of Duty)
        For Each tmp As ListViewItem In lv.Items
            ' Each row becomes a Duty dated today, with the circulation looked up from the first
            ' two columns and the time taken from the third, so "6:30:0" gives 06:30:00. Every
            ' duty refers to actual_dutyship, which is Nothing for a new shift.
            res.Add(New Duty(par.enterprise.getCircByLineAndCirc(tmp.SubItems.Item(0).Text, tmp.SubItems.Item(1).Text), New DateTime(Now.Year, Now.Month, Now.Day, tmp.SubItems(2).Text.Split(":")(0), tmp.SubItems(2).Text.Split(":")(1), tmp.SubItems(2).Text.Split(":")(2)), actual_dutyship))
        Next
        Return res
    End Function

    Private Sub cmd_speichern_Click(sender As System.Object, e As System.EventArgs) Handles cmd_speichern.Click
        If actual_dutyship Is Nothing Then
            par.enterprise.dutyShips.Add(New DutyShip(Me.txt_duty_id.Text, lv2listduty(Me.lv_dutys), par.enterprise))
        Else
            actual_dutyship.id = Me.txt_duty_id.Text
            ' The whole duty list is replaced, so rows removed from the list are dropped from the
            ' shift.
            actual_dutyship.dutys = lv2listduty(Me.lv_dutys)
        End If
        Me.Close()
    End Sub

    Private Sub cmd_abort_Click(sender As System.Object, e As System.EventArgs) Handles cmd_abort.Click
        Me.Close()
    End Sub

    Private Sub cmd_add_duty_Click(sender As System.Object, e As System.EventArgs) Handles cmd_add_duty.Click
        Dim tmp As ListViewItem = Me.lv_dutys.Items.Add("000")
        tmp.SubItems.Add("00")
        ' New rows start as placeholders with a departure at midnight until they are edited.
        tmp.SubItems.Add("0:0:0")
    End Sub

    Private Sub cmb_line_TextChanged(sender As System.Object, e As System.EventArgs) Handles cmb_line.TextChanged
        ' Only a line that is in the list refills the circulation choices, so partly typed text
        ' keeps the old choices.
        If Me.cmb_line.Items.Contains(Me.cmb_line.Text) Then
            Me.cmb_circ.Items.Clear()
            For Each x As Circulation In par.enterprise.getCircByLine(Me.cmb_line.Text)
                Me.cmb_circ.Items.Add(x.circulation)
            Next
        End If
    End Sub

    Private Sub editors_Changed(sender As Object, e As EventArgs) Handles cmb_line.TextChanged, cmb_circ.TextChanged, DateTimePicker1.ValueChanged
        If refresh_data = True Then Exit Sub
        If Me.cmb_line.Items.Contains(Me.cmb_line.Text) Then
            Me.cmb_line.BackColor = Color.Lime
        Else
            Me.cmb_line.BackColor = Color.Red
        End If
        If Me.cmb_circ.Items.Contains(Me.cmb_circ.Text) Then
            Me.cmb_circ.BackColor = Color.Lime
        Else
            Me.cmb_circ.BackColor = Color.Red
        End If

        ' Every selected row gets the same line, circulation and time, with seconds always zero;
        ' nothing is written while either combo text is not one of its choices.
        If Me.cmb_line.Items.Contains(Me.cmb_line.Text) And Me.cmb_circ.Items.Contains(Me.cmb_circ.Text) Then
            For Each tmp As ListViewItem In Me.lv_dutys.SelectedItems
                tmp.SubItems(0).Text = Me.cmb_line.Text
                tmp.SubItems(1).Text = Me.cmb_circ.Text
                tmp.SubItems(2).Text = DateTimePicker1.Value.Hour & ":" & DateTimePicker1.Value.Minute & ":00"
            Next
            Me.lv_dutys.Enabled = True
        End If

        ' The lookup or the access to the first stop can fail for an unknown pair, and the labels
        ' then keep their previous text.
        Try
            Dim tmp As Circulation = par.enterprise.getCircByLineAndCirc(cmb_line.Text, cmb_circ.Text)
            Me.lbl_endhst.Text = tmp.destination.destination_intern
            Me.lbl_starthst.Text = tmp.way(0).station.city & " " & tmp.way(0).station.station
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lv_dutys_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lv_dutys.SelectedIndexChanged
        If Me.lv_dutys.SelectedItems.Count > 0 Then
            refresh_data = True
            Me.GroupBox1.Text = "Aufgaben bearbeiten"
            Me.cmb_line.Text = Me.lv_dutys.SelectedItems(0).SubItems(0).Text
            Me.cmb_circ.Text = Me.lv_dutys.SelectedItems(0).SubItems(1).Text
            ' Relies on the H:M:S text that the form itself writes into the third column.
            Me.DateTimePicker1.Value = New DateTime(Now.Year, Now.Month, Now.Day, Me.lv_dutys.SelectedItems(0).SubItems(2).Text.Split(":")(0), Me.lv_dutys.SelectedItems(0).SubItems(2).Text.Split(":")(1), Me.lv_dutys.SelectedItems(0).SubItems(2).Text.Split(":")(2))

            refresh_data = False
        End If

    End Sub

    Private Sub cmd_remove_duty_Click(sender As System.Object, e As System.EventArgs) Handles cmd_remove_duty.Click
        For Each tmp As ListViewItem In Me.lv_dutys.SelectedItems
            tmp.Remove()
        Next
    End Sub

    Private Sub cmd_higher_Click(sender As Object, e As EventArgs) Handles cmd_higher.Click
        For Each tmp As ListViewItem In Me.lv_dutys.SelectedItems
            Dim index As Integer = Me.lv_dutys.Items.IndexOf(tmp)
            ' Moving stops at the first selected row that is already at the top, and selected rows
            ' after it stay where they are.
            If index = 0 Then Exit For
            Me.lv_dutys.Items.RemoveAt(index)
            Me.lv_dutys.Items.Insert(index - 1, tmp)
        Next
    End Sub

    Private Sub cmd_lower_Click(sender As Object, e As EventArgs) Handles cmd_lower.Click
        ' Bottom row first, so a row does not move back into the place of the row below it.
        For Each tmp As ListViewItem In Me.lv_dutys.SelectedItems.Cast(Of ListViewItem).Reverse().ToList()
            Dim index As Integer = Me.lv_dutys.Items.IndexOf(tmp)
            ' Moving stops at the first selected row, taken from the bottom, that is already last,
            ' and the other selected rows stay put.
            If index = Me.lv_dutys.Items.Count - 1 Then Exit For
            Me.lv_dutys.Items.RemoveAt(index)
            Me.lv_dutys.Items.Insert(index + 1, tmp)
        Next
    End Sub
End Class
