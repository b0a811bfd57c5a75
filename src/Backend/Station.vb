''' <summary>
''' A stop, known by its town and its name.
''' </summary>
Public Class Station
    Public city As String
    Public station As String
    Public mainstation As Boolean
    Public paymentarea As Integer
    ' The names the stop has inside OMSI, only ever listed by the editor.
    Public omsiinternal As New List(Of String)

    Public Sub New(city As String, station As String, mainstation As Boolean, paymentarea As Integer, enterprise As Enterprise)
        Me.city = city
        Me.station = station
        Me.mainstation = mainstation
        Me.paymentarea = paymentarea
    End Sub
End Class
