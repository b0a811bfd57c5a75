<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Haltestelle_bearbeiten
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
        Me.cmd_abort = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_station = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_city = New System.Windows.Forms.TextBox()
        Me.cb_is_mainstation = New System.Windows.Forms.CheckBox()
        Me.cmd_speichern = New System.Windows.Forms.Button()
        Me.nud_paymentarea = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb_omsinames = New System.Windows.Forms.ListBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.nud_paymentarea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_abort, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_station, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txt_city, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_is_mainstation, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_speichern, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.nud_paymentarea, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_omsinames, 1, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(345, 217)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'cmd_abort
        '
        Me.cmd_abort.AutoSize = True
        Me.cmd_abort.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmd_abort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_abort.Location = New System.Drawing.Point(3, 191)
        Me.cmd_abort.Name = "cmd_abort"
        Me.cmd_abort.Size = New System.Drawing.Size(74, 23)
        Me.cmd_abort.TabIndex = 12
        Me.cmd_abort.Text = "Abbrechen"
        Me.cmd_abort.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 26)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tarifgebiet:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 26)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Haltestelle:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_station
        '
        Me.txt_station.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_station.Location = New System.Drawing.Point(83, 29)
        Me.txt_station.Name = "txt_station"
        Me.txt_station.Size = New System.Drawing.Size(259, 20)
        Me.txt_station.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Gemeinde:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_city
        '
        Me.txt_city.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt_city.Location = New System.Drawing.Point(83, 3)
        Me.txt_city.Name = "txt_city"
        Me.txt_city.Size = New System.Drawing.Size(259, 20)
        Me.txt_city.TabIndex = 3
        '
        'cb_is_mainstation
        '
        Me.cb_is_mainstation.AutoSize = True
        Me.cb_is_mainstation.Location = New System.Drawing.Point(83, 81)
        Me.cb_is_mainstation.Name = "cb_is_mainstation"
        Me.cb_is_mainstation.Size = New System.Drawing.Size(115, 17)
        Me.cb_is_mainstation.TabIndex = 10
        Me.cb_is_mainstation.Text = "ist Haupthaltestelle"
        Me.cb_is_mainstation.UseVisualStyleBackColor = True
        '
        'cmd_speichern
        '
        Me.cmd_speichern.AutoSize = True
        Me.cmd_speichern.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.cmd_speichern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_speichern.Location = New System.Drawing.Point(83, 191)
        Me.cmd_speichern.Name = "cmd_speichern"
        Me.cmd_speichern.Size = New System.Drawing.Size(259, 23)
        Me.cmd_speichern.TabIndex = 11
        Me.cmd_speichern.Text = "Speichern"
        Me.cmd_speichern.UseVisualStyleBackColor = True
        '
        'nud_paymentarea
        '
        Me.nud_paymentarea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nud_paymentarea.Location = New System.Drawing.Point(83, 55)
        Me.nud_paymentarea.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.nud_paymentarea.Name = "nud_paymentarea"
        Me.nud_paymentarea.Size = New System.Drawing.Size(259, 20)
        Me.nud_paymentarea.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 87)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "OMSI-Namen:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_omsinames
        '
        Me.lb_omsinames.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb_omsinames.Enabled = False
        Me.lb_omsinames.FormattingEnabled = True
        Me.lb_omsinames.Location = New System.Drawing.Point(83, 104)
        Me.lb_omsinames.Name = "lb_omsinames"
        Me.lb_omsinames.Size = New System.Drawing.Size(259, 81)
        Me.lb_omsinames.TabIndex = 15
        '
        'Haltestelle_bearbeiten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 217)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Haltestelle_bearbeiten"
        Me.Text = "Haltestelle_bearbeiten"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.nud_paymentarea, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmd_abort As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_station As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_city As System.Windows.Forms.TextBox
    Friend WithEvents cb_is_mainstation As System.Windows.Forms.CheckBox
    Friend WithEvents cmd_speichern As System.Windows.Forms.Button
    Friend WithEvents nud_paymentarea As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_omsinames As System.Windows.Forms.ListBox
End Class
