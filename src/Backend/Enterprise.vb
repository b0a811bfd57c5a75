''' <summary>
''' A bus company's data: its stops, destinations, routes and shifts.
''' </summary>
Public Class Enterprise
    ''' <summary>
    ''' Stops in insertion order; refresh_lists shows them at the same indexes, and save writes them
    ''' in this order, so load rebuilds the same order.
    ''' </summary>
    Public stations As New List(Of Station)
    Public destinations As New List(Of Destination)
    ''' <summary>
    ''' Routes in insertion order; load relies on this list growing in step with the file's
    ''' circulation elements, because it resolves next trips by index.
    ''' </summary>
    Public circulations As New List(Of Circulation)
    Public dutyShips As New List(Of DutyShip)

    ''' <summary>
    ''' The stop with this town and name, or Nothing.
    ''' </summary>
    Public Function getStationByCityAndStationName(city As String, station As String) As Station
        ' Both town and name must match, because the same stop name can occur in several towns;
        ' Find returns the first match in list order.
        Return stations.Find(Function(s) s.city = city AndAlso s.station = station)
    End Function

    Public Function getStationsByCity(city As String) As List(Of Station)
        ' Returns a new list in list order, which is empty when no stop lies in the town.
        Return stations.FindAll(Function(s) s.city = city)
    End Function

    ''' <summary>
    ''' The destination with this target code, or Nothing.
    ''' </summary>
    Public Function getDestinationByID(targetcode As Integer) As Destination
        ' If two destinations share a code, the first one in the list wins; save and load identify
        ' destinations only by this code.
        Return destinations.Find(Function(d) d.targetcode = targetcode)
    End Function

    Public Function getCircByLine(line As String) As List(Of Circulation)
        ' Returns every route of the line in list order, or an empty list.
        Return circulations.FindAll(Function(c) c.line = line)
    End Function

    ''' <summary>
    ''' The route with this line and circulation, or Nothing.
    ''' </summary>
    Public Function getCircByLineAndCirc(line As String, circulation As String) As Circulation
        ' Line and circulation together are the key that the file uses for next trips and duties,
        ' so if two routes had the same pair, load would link both references to the first one.
        Return circulations.Find(Function(c) c.line = line AndAlso c.circulation = circulation)
    End Function

    ''' <summary>
    ''' Writes the enterprise to an XML file. Stations, destinations and routes are referred to by
    ''' the keys that the lookups above take; a reference that is Nothing is left out.
    ''' </summary>
    Public Sub save(file As String)
        ' In an XML literal, an embedded expression that yields Nothing drops the attribute. The
        ' ?. operands therefore make nextline, nextcirc, city, station, line and circulation
        ' vanish when the reference is missing, and load treats a missing nextline as no next
        ' trip.
        Dim doc = <enterprise>
                      <stations>
                          <%= From s In stations Select
                              <station city=<%= s.city %> station=<%= s.station %> mainstation=<%= s.mainstation %> paymentarea=<%= s.paymentarea %>>
                                  <%= From name In s.omsiinternal Select <omsiinternal><%= name %></omsiinternal> %>
                              </station> %>
                      </stations>
                      <destinations>
                          <%= From d In destinations Select
                              <destination targetcode=<%= d.targetcode %> destination_intern=<%= d.destination_intern %>
                                  destination_oneline=<%= d.destination_oneline %> destination_twoline_top=<%= d.destination_twoline_top %>
                                  destination_twoline_bottom=<%= d.destination_twoline_bottom %> destination_twoline_top_big=<%= d.destination_twoline_top_big %>/> %>
                      </destinations>
                      <circulations>
                          <%= From c In circulations Select
                              <circulation line=<%= c.line %> circulation=<%= c.circulation %> servicedrive=<%= c.servicedrive %>
                                  destination=<%= c.destination.targetcode %> nextline=<%= c.nextCirc?.line %> nextcirc=<%= c.nextCirc?.circulation %>
                                  departdifference=<%= c.departdifference %> visibleline=<%= c.visibleline %>>
                                  <%= From w In c.way Select
                                      <stop city=<%= w.station?.city %> station=<%= w.station?.station %> difference=<%= w.difference %> busstieg=<%= w.busstieg %>/> %>
                              </circulation> %>
                      </circulations>
                      <dutyShips>
                          <%= From ship In dutyShips Select
                              <dutyShip id=<%= ship.id %>>
                                  <%= From d In ship.dutys Select
                                      <duty line=<%= d.circ?.line %> circulation=<%= d.circ?.circulation %> depart=<%= d.depart %>/> %>
                              </dutyShip> %>
                      </dutyShips>
                  </enterprise>
        ' Any file already at this path is overwritten.
        doc.Save(file)
    End Sub

    ''' <summary>
    ''' Reads an enterprise written by save.
    ''' </summary>
    Public Shared Function load(file As String) As Enterprise
        Dim e As New Enterprise
        ' The @ axis returns attribute values as strings; they are converted implicitly to the
        ' Integer and Boolean parameters of the constructors below.
        Dim doc = XElement.Load(file)
        ' Stations and destinations are read first, because the route pass below looks them up by
        ' key.
        For Each s In doc.<stations>.<station>
            Dim station As New Station(s.@city, s.@station, s.@mainstation, s.@paymentarea, e)
            station.omsiinternal.AddRange(From name In s.<omsiinternal> Select name.Value)
            e.stations.Add(station)
        Next
        For Each d In doc.<destinations>.<destination>
            e.destinations.Add(New Destination(d.@targetcode, d.@destination_intern, d.@destination_oneline, d.@destination_twoline_top, d.@destination_twoline_bottom, d.@destination_twoline_top_big, e))
        Next
        ' ToList keeps the elements, so the second pass can read their nextline attributes at the
        ' same index.
        Dim circs = doc.<circulations>.<circulation>.ToList()
        For Each c In circs
            ' nextCirc starts as Nothing and is filled in by the loop after all routes exist.
            Dim circ As New Circulation(c.@line, c.@circulation, New List(Of linestation), c.@servicedrive, e.getDestinationByID(c.@destination), Nothing, c.@departdifference, c.@visibleline, e)
            For Each w In c.<stop>
                circ.way.Add(New linestation(e.getStationByCityAndStationName(w.@city, w.@station), w.@difference, w.@busstieg, circ))
            Next
            ' Because e starts empty and each element adds exactly one route, e.circulations(i) is
            ' the route built from circs(i).
            e.circulations.Add(circ)
        Next
        ' A next trip may be any route, so it is looked up once all routes are read.
        For i As Integer = 0 To circs.Count - 1
            ' Example: a file lists 12/1 before 12/2, and 12/1 names 12/2 as its next trip. The
            ' first pass could not find 12/2 yet, but here it resolves. A missing nextline leaves
            ' nextCirc as Nothing.
            If circs(i).@nextline IsNot Nothing Then e.circulations(i).nextCirc = e.getCircByLineAndCirc(circs(i).@nextline, circs(i).@nextcirc)
        Next
        ' Shifts come last, since each duty refers to a route by line and circulation.
        For Each s In doc.<dutyShips>.<dutyShip>
            Dim ship As New DutyShip(s.@id, New List(Of Duty), e)
            ' The departure is converted from the XAttribute object with CDate rather than taken
            ' from an @ string, so it reads the XML date format that save's literal wrote, seconds
            ' included.
            For Each d In s.<duty>
                ship.dutys.Add(New Duty(e.getCircByLineAndCirc(d.@line, d.@circulation), CDate(d.Attribute("depart")), ship))
            Next
            e.dutyShips.Add(ship)
        Next
        ' The returned enterprise shares no objects with any other enterprise; every reference
        ' points into its own lists.
        Return e
    End Function
End Class
