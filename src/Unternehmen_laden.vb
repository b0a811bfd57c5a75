Public Class Unternehmen_laden

    Dim entered As String = ""

    Sub New(allRepos As List(Of String))

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Anwenderdefinierte Initialisierungen werden nach dem InitializeComponent()-Aufruf hinzugefügt.
        For Each ele As String In allRepos
            Me.ListBox1.Items.Add(ele)
        Next

    End Sub

    ''' <summary>
    ''' Shows the list modally and returns the chosen entry, or an empty string after Abbrechen.
    ''' </summary>
    Function getInput() As String

        Me.ShowDialog()

        Return entered

    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' With no item selected this stores Nothing, not an empty string.
        entered = Me.ListBox1.SelectedItem
        Me.Close()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        entered = ""
        Me.Close()

    End Sub

    Private Sub Unternehmen_laden_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
