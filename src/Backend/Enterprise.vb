''' <summary>
''' A bus company's data: its stops, destinations, routes and shifts.
''' </summary>
Public Class Enterprise
    Public stations As New List(Of Station)
    Public destinations As New List(Of Destination)
    Public circulations As New List(Of Circulation)
    Public dutyShips As New List(Of DutyShip)

    ''' <summary>
    ''' The stop with this town and name, or Nothing.
    ''' </summary>
    Public Function getStationByCityAndStationName(city As String, station As String) As Station
        Return stations.Find(Function(s) s.city = city AndAlso s.station = station)
    End Function

    Public Function getStationsByCity(city As String) As List(Of Station)
        Return stations.FindAll(Function(s) s.city = city)
    End Function

    ''' <summary>
    ''' The destination with this target code, or Nothing.
    ''' </summary>
    Public Function getDestinationByID(targetcode As Integer) As Destination
        Return destinations.Find(Function(d) d.targetcode = targetcode)
    End Function

    Public Function getCircByLine(line As String) As List(Of Circulation)
        Return circulations.FindAll(Function(c) c.line = line)
    End Function

    ''' <summary>
    ''' The route with this line and circulation, or Nothing.
    ''' </summary>
    Public Function getCircByLineAndCirc(line As String, circulation As String) As Circulation
        Return circulations.Find(Function(c) c.line = line AndAlso c.circulation = circulation)
    End Function
End Class
