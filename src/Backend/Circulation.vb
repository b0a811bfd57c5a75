''' <summary>
''' A route: one trip of a line over its stops to a destination.
''' </summary>
Public Class Circulation
    Public line As String
    Public circulation As String
    Public way As New List(Of linestation)
    Public servicedrive As Boolean
    Public destination As Destination
    ' The trip the bus takes after this one, or Nothing.
    Public nextCirc As Circulation
    Public departdifference As Integer
    Public visibleline As String

    Public Sub New()
    End Sub

    Public Sub New(line As String, circulation As String, way As List(Of linestation), servicedrive As Boolean, destination As Destination, nextCirc As Circulation, departdifference As Integer, visibleline As String, enterprise As Enterprise)
        Me.line = line
        Me.circulation = circulation
        Me.way = way
        Me.servicedrive = servicedrive
        Me.destination = destination
        Me.nextCirc = nextCirc
        Me.departdifference = departdifference
        Me.visibleline = visibleline
    End Sub
End Class
