''' <summary>
''' Shows the given strings in a list as a modal dialog and returns the one the user picks. getInput
''' blocks until a button click stores the result and closes the form.
''' </summary>
Public Class Unternehmen_laden

    Dim entered As String = ""

    Sub New(allRepos As List(Of String))

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Anwenderdefinierte Initialisierungen werden nach dem InitializeComponent()-Aufruf hinzugefügt.
        For Each ele As String In allRepos
            Me.lb_enterprises.Items.Add(ele)
        Next

    End Sub

    Function getInput() As String

        ' ShowDialog blocks until the form closes, so entered already holds the result.
        Me.ShowDialog()

        Return entered

    End Function

    Private Sub cmd_load_Click(sender As Object, e As EventArgs) Handles cmd_load.Click

        ' With no selection, this stores Nothing rather than an empty string.
        entered = Me.lb_enterprises.SelectedItem
        Me.Close()

    End Sub

    Private Sub cmd_abort_Click(sender As Object, e As EventArgs) Handles cmd_abort.Click

        ' An empty string tells the caller that the user aborted.
        entered = ""
        Me.Close()

    End Sub

    Private Sub Unternehmen_laden_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
