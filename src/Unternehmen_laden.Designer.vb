<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Unternehmen_laden
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lb_enterprises = New System.Windows.Forms.ListBox()
        Me.cmd_load = New System.Windows.Forms.Button()
        Me.cmd_abort = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lb_enterprises
        '
        Me.lb_enterprises.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lb_enterprises.FormattingEnabled = True
        Me.lb_enterprises.Location = New System.Drawing.Point(12, 12)
        Me.lb_enterprises.Name = "lb_enterprises"
        Me.lb_enterprises.Size = New System.Drawing.Size(120, 238)
        Me.lb_enterprises.TabIndex = 0
        '
        'cmd_load
        '
        Me.cmd_load.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_load.Location = New System.Drawing.Point(142, 12)
        Me.cmd_load.Name = "cmd_load"
        Me.cmd_load.Size = New System.Drawing.Size(75, 23)
        Me.cmd_load.TabIndex = 1
        Me.cmd_load.Text = "Laden"
        Me.cmd_load.UseVisualStyleBackColor = True
        '
        'cmd_abort
        '
        Me.cmd_abort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_abort.Location = New System.Drawing.Point(142, 227)
        Me.cmd_abort.Name = "cmd_abort"
        Me.cmd_abort.Size = New System.Drawing.Size(75, 23)
        Me.cmd_abort.TabIndex = 2
        Me.cmd_abort.Text = "Abbrechen"
        Me.cmd_abort.UseVisualStyleBackColor = True
        '
        'Unternehmen_laden
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 261)
        Me.Controls.Add(Me.cmd_abort)
        Me.Controls.Add(Me.cmd_load)
        Me.Controls.Add(Me.lb_enterprises)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Unternehmen_laden"
        Me.Text = "aus Repository laden"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_enterprises As System.Windows.Forms.ListBox
    Friend WithEvents cmd_load As System.Windows.Forms.Button
    Friend WithEvents cmd_abort As System.Windows.Forms.Button
End Class
