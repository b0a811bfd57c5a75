''' <summary>
''' A destination as the displays show it, known by its target code.
''' </summary>
Public Class Destination
    Public targetcode As Integer
    Public destination_intern As String
    Public destination_oneline As String
    Public destination_twoline_top As String
    Public destination_twoline_bottom As String
    Public destination_twoline_top_big As Boolean
    Private enterprise As Enterprise

    Public Sub New(targetcode As Integer, destination_intern As String, destination_oneline As String, destination_twoline_top As String, destination_twoline_bottom As String, destination_twoline_top_big As Boolean, enterprise As Enterprise)
        Me.targetcode = targetcode
        Me.destination_intern = destination_intern
        Me.destination_oneline = destination_oneline
        Me.destination_twoline_top = destination_twoline_top
        Me.destination_twoline_bottom = destination_twoline_bottom
        Me.destination_twoline_top_big = destination_twoline_top_big
        Me.enterprise = enterprise
    End Sub

    ''' <summary>
    ''' True when a route of the enterprise ends here.
    ''' </summary>
    Public ReadOnly Property linetarget As Boolean
        Get
            Return enterprise.circulations.Exists(Function(c) c.destination Is Me)
        End Get
    End Property
End Class
