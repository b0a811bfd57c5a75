Public Class Ziel_bearbeiten

    Dim actual_destination As Backend.Destination
    Dim par As MainForm 'this is the parent form

    ''' <summary>
    ''' Edit mode: the dialog works directly on the passed destination, which must not be Nothing.
    ''' </summary>
    Sub New(ByVal destination_to_modify As Backend.Destination, ByVal parent As MainForm)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Anwenderdefinierte Initialisierungen werden nach dem InitializeComponent()-Aufruf hinzugefügt.
        par = parent
        Me.actual_destination = destination_to_modify
        Me.Text = "Ziel bearbeiten"

        txt_destination_intern.Text = actual_destination.destination_intern
        txt_destination_oneline.Text = actual_destination.destination_oneline
        txt_destination_twoline_bottom.Text = actual_destination.destination_twoline_bottom
        txt_destination_twoline_top.Text = actual_destination.destination_twoline_top
        ' Display only: the box is disabled and saving never writes linetarget back.
        cb_is_linetarget.Checked = actual_destination.linetarget
        cb_top_fat.Checked = actual_destination.destination_twoline_top_big
        ' Throws if targetcode lies outside the control's range of 0 to 99999.
        nud_targetcode.Value = actual_destination.targetcode


    End Sub

    Sub New(ByVal parent As MainForm)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()


        par = parent
        ' Nothing here selects add mode when saving.
        Me.actual_destination = Nothing
        Me.Text = "Neues Ziel hinzufügen"

    End Sub

    Private Sub cmd_speichern_Click(sender As Object, e As EventArgs) Handles cmd_speichern.Click
        
        '------------------------------------------------------------------------------------------------------
        'When the user selected to add a destination we add the destination to the global destination reference
        '------------------------------------------------------------------------------------------------------
        If actual_destination Is Nothing Then
            ' The new destination is created and listed only on save, with the parent's enterprise
            ' passed in.
            par.enterprise.destinations.Add(New Backend.Destination(nud_targetcode.Value, txt_destination_intern.Text, txt_destination_oneline.Text, txt_destination_twoline_top.Text, txt_destination_twoline_bottom.Text, cb_top_fat.Checked, par.enterprise))

            '------------------------------------------------------------------------------------------------------
            'When the user selected to edit a destination, then we will just change the required values
            '------------------------------------------------------------------------------------------------------
        Else
            ' Changes go straight into the caller's object, so the list entry updates in place.
            actual_destination.destination_intern = txt_destination_intern.Text
            actual_destination.destination_oneline = txt_destination_oneline.Text
            actual_destination.destination_twoline_bottom = txt_destination_twoline_bottom.Text
            actual_destination.destination_twoline_top = txt_destination_twoline_top.Text
            actual_destination.destination_twoline_top_big = cb_top_fat.Checked

            actual_destination.targetcode = nud_targetcode.Value

        End If

        Me.Close()

    End Sub

    Private Sub cmd_abort_Click(sender As Object, e As EventArgs) Handles cmd_abort.Click

        ' Leaves both the destination and the enterprise list untouched.
        Me.Close()

    End Sub

    Private Sub Ziel_bearbeiten_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
