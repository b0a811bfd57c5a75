''' <summary>
''' A shift: the duties a driver works through, in order.
''' </summary>
Public Class DutyShip
    Public id As String
    Public dutys As List(Of Duty)

    Public Sub New(id As String, dutys As List(Of Duty), enterprise As Enterprise)
        Me.id = id
        Me.dutys = dutys
    End Sub
End Class
