<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_enterprise = New System.Windows.Forms.TextBox()
        Me.cmd_save = New System.Windows.Forms.Button()
        Me.cmd_load = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb_stations = New System.Windows.Forms.ListBox()
        Me.cmd_add_station = New System.Windows.Forms.Button()
        Me.cmd_edit_station = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lb_destinations = New System.Windows.Forms.ListBox()
        Me.cmd_add_destination = New System.Windows.Forms.Button()
        Me.cmd_edit_destination = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lb_circulations = New System.Windows.Forms.ListBox()
        Me.cmd_add_circulation = New System.Windows.Forms.Button()
        Me.cmd_edit_circulation = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lb_dutyships = New System.Windows.Forms.ListBox()
        Me.cmd_add_dutyship = New System.Windows.Forms.Button()
        Me.cmd_edit_dutyship = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_stations, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_add_station, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_edit_station, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_destinations, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_add_destination, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_edit_destination, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_circulations, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_add_circulation, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_edit_circulation, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_dutyships, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_add_dutyship, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_edit_dutyship, 3, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(784, 382)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Haltestellen:"
        '
        'lb_stations
        '
        Me.lb_stations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb_stations.FormattingEnabled = True
        Me.lb_stations.Location = New System.Drawing.Point(3, 16)
        Me.lb_stations.Name = "lb_stations"
        Me.lb_stations.Size = New System.Drawing.Size(190, 334)
        Me.lb_stations.TabIndex = 2
        '
        'cmd_add_station
        '
        Me.cmd_add_station.AutoSize = True
        Me.cmd_add_station.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_add_station.Location = New System.Drawing.Point(3, 356)
        Me.cmd_add_station.Name = "cmd_add_station"
        Me.cmd_add_station.Size = New System.Drawing.Size(190, 23)
        Me.cmd_add_station.TabIndex = 3
        Me.cmd_add_station.Text = "hinzufügen"
        Me.cmd_add_station.UseVisualStyleBackColor = True
        '
        'cmd_edit_station
        '
        Me.cmd_edit_station.AutoSize = True
        Me.cmd_edit_station.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_edit_station.Location = New System.Drawing.Point(3, 385)
        Me.cmd_edit_station.Name = "cmd_edit_station"
        Me.cmd_edit_station.Size = New System.Drawing.Size(190, 23)
        Me.cmd_edit_station.TabIndex = 4
        Me.cmd_edit_station.Text = "bearbeiten"
        Me.cmd_edit_station.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(199, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(190, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Ziele:"
        '
        'lb_destinations
        '
        Me.lb_destinations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb_destinations.FormattingEnabled = True
        Me.lb_destinations.Location = New System.Drawing.Point(199, 16)
        Me.lb_destinations.Name = "lb_destinations"
        Me.lb_destinations.Size = New System.Drawing.Size(190, 334)
        Me.lb_destinations.TabIndex = 6
        '
        'cmd_add_destination
        '
        Me.cmd_add_destination.AutoSize = True
        Me.cmd_add_destination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_add_destination.Location = New System.Drawing.Point(199, 356)
        Me.cmd_add_destination.Name = "cmd_add_destination"
        Me.cmd_add_destination.Size = New System.Drawing.Size(190, 23)
        Me.cmd_add_destination.TabIndex = 7
        Me.cmd_add_destination.Text = "hinzufügen"
        Me.cmd_add_destination.UseVisualStyleBackColor = True
        '
        'cmd_edit_destination
        '
        Me.cmd_edit_destination.AutoSize = True
        Me.cmd_edit_destination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_edit_destination.Location = New System.Drawing.Point(199, 385)
        Me.cmd_edit_destination.Name = "cmd_edit_destination"
        Me.cmd_edit_destination.Size = New System.Drawing.Size(190, 23)
        Me.cmd_edit_destination.TabIndex = 8
        Me.cmd_edit_destination.Text = "bearbeiten"
        Me.cmd_edit_destination.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(395, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Routen:"
        '
        'lb_circulations
        '
        Me.lb_circulations.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb_circulations.FormattingEnabled = True
        Me.lb_circulations.Location = New System.Drawing.Point(395, 16)
        Me.lb_circulations.Name = "lb_circulations"
        Me.lb_circulations.Size = New System.Drawing.Size(190, 334)
        Me.lb_circulations.TabIndex = 10
        '
        'cmd_add_circulation
        '
        Me.cmd_add_circulation.AutoSize = True
        Me.cmd_add_circulation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_add_circulation.Location = New System.Drawing.Point(395, 356)
        Me.cmd_add_circulation.Name = "cmd_add_circulation"
        Me.cmd_add_circulation.Size = New System.Drawing.Size(190, 23)
        Me.cmd_add_circulation.TabIndex = 11
        Me.cmd_add_circulation.Text = "hinzufügen"
        Me.cmd_add_circulation.UseVisualStyleBackColor = True
        '
        'cmd_edit_circulation
        '
        Me.cmd_edit_circulation.AutoSize = True
        Me.cmd_edit_circulation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_edit_circulation.Location = New System.Drawing.Point(395, 385)
        Me.cmd_edit_circulation.Name = "cmd_edit_circulation"
        Me.cmd_edit_circulation.Size = New System.Drawing.Size(190, 23)
        Me.cmd_edit_circulation.TabIndex = 12
        Me.cmd_edit_circulation.Text = "bearbeiten"
        Me.cmd_edit_circulation.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(591, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(190, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Schichten:"
        '
        'lb_dutyships
        '
        Me.lb_dutyships.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb_dutyships.FormattingEnabled = True
        Me.lb_dutyships.Location = New System.Drawing.Point(591, 16)
        Me.lb_dutyships.Name = "lb_dutyships"
        Me.lb_dutyships.Size = New System.Drawing.Size(190, 334)
        Me.lb_dutyships.TabIndex = 14
        '
        'cmd_add_dutyship
        '
        Me.cmd_add_dutyship.AutoSize = True
        Me.cmd_add_dutyship.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_add_dutyship.Location = New System.Drawing.Point(591, 356)
        Me.cmd_add_dutyship.Name = "cmd_add_dutyship"
        Me.cmd_add_dutyship.Size = New System.Drawing.Size(190, 23)
        Me.cmd_add_dutyship.TabIndex = 15
        Me.cmd_add_dutyship.Text = "hinzufügen"
        Me.cmd_add_dutyship.UseVisualStyleBackColor = True
        '
        'cmd_edit_dutyship
        '
        Me.cmd_edit_dutyship.AutoSize = True
        Me.cmd_edit_dutyship.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_edit_dutyship.Location = New System.Drawing.Point(591, 385)
        Me.cmd_edit_dutyship.Name = "cmd_edit_dutyship"
        Me.cmd_edit_dutyship.Size = New System.Drawing.Size(190, 23)
        Me.cmd_edit_dutyship.TabIndex = 16
        Me.cmd_edit_dutyship.Text = "bearbeiten"
        Me.cmd_edit_dutyship.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.txt_enterprise)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmd_save)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmd_load)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(784, 29)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Unternehmen:"
        '
        'txt_enterprise
        '
        Me.txt_enterprise.Location = New System.Drawing.Point(83, 4)
        Me.txt_enterprise.Name = "txt_enterprise"
        Me.txt_enterprise.Size = New System.Drawing.Size(200, 20)
        Me.txt_enterprise.TabIndex = 1
        '
        'cmd_save
        '
        Me.cmd_save.Location = New System.Drawing.Point(289, 3)
        Me.cmd_save.Name = "cmd_save"
        Me.cmd_save.Size = New System.Drawing.Size(75, 23)
        Me.cmd_save.TabIndex = 2
        Me.cmd_save.Text = "Speichern"
        Me.cmd_save.UseVisualStyleBackColor = True
        '
        'cmd_load
        '
        Me.cmd_load.Location = New System.Drawing.Point(370, 3)
        Me.cmd_load.Name = "cmd_load"
        Me.cmd_load.Size = New System.Drawing.Size(75, 23)
        Me.cmd_load.TabIndex = 3
        Me.cmd_load.Text = "Laden"
        Me.cmd_load.UseVisualStyleBackColor = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 411)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "MainForm"
        Me.Text = "Unternehmen bearbeiten"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_stations As System.Windows.Forms.ListBox
    Friend WithEvents cmd_add_station As System.Windows.Forms.Button
    Friend WithEvents cmd_edit_station As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lb_destinations As System.Windows.Forms.ListBox
    Friend WithEvents cmd_add_destination As System.Windows.Forms.Button
    Friend WithEvents cmd_edit_destination As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lb_circulations As System.Windows.Forms.ListBox
    Friend WithEvents cmd_add_circulation As System.Windows.Forms.Button
    Friend WithEvents cmd_edit_circulation As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lb_dutyships As System.Windows.Forms.ListBox
    Friend WithEvents cmd_add_dutyship As System.Windows.Forms.Button
    Friend WithEvents cmd_edit_dutyship As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_enterprise As System.Windows.Forms.TextBox
    Friend WithEvents cmd_save As System.Windows.Forms.Button
    Friend WithEvents cmd_load As System.Windows.Forms.Button
End Class
