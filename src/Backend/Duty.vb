''' <summary>
''' One trip of a shift: a route and its departure time.
''' </summary>
Public Class Duty
    Public circ As Circulation
    Public depart As DateTime
    Public dutyship As DutyShip

    Public Sub New(circ As Circulation, depart As DateTime, dutyship As DutyShip)
        Me.circ = circ
        Me.depart = depart
        Me.dutyship = dutyship
    End Sub
End Class
