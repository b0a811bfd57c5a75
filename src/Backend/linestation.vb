''' <summary>
''' A stop on a route, with the minutes from the route's start and the platform.
''' </summary>
Public Class linestation
    Public station As Station
    Public difference As Integer
    Public busstieg As String
    Public circulation As Circulation

    Public Sub New(station As Station, difference As Integer, busstieg As String, circulation As Circulation)
        Me.station = station
        Me.difference = difference
        Me.busstieg = busstieg
        Me.circulation = circulation
    End Sub
End Class
