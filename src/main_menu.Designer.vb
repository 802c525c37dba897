<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main_menu
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.cmd_leitstellenbetrieb = New System.Windows.Forms.Label()
        Me.cmd_ibis = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmd_ticket_verkauf = New System.Windows.Forms.Label()
        Me.cmd_schicht = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmd_about = New System.Windows.Forms.Label()
        Me.cmd_settings = New System.Windows.Forms.Label()
        Me.cmd_repository = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.cmd_radio = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tim_radio_switch = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_leitstellenbetrieb
        '
        Me.cmd_leitstellenbetrieb.BackColor = System.Drawing.Color.Gray
        Me.cmd_leitstellenbetrieb.Cursor = System.Windows.Forms.Cursors.No
        Me.cmd_leitstellenbetrieb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_leitstellenbetrieb.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_leitstellenbetrieb.ForeColor = System.Drawing.Color.Black
        Me.cmd_leitstellenbetrieb.Location = New System.Drawing.Point(350, 0)
        Me.cmd_leitstellenbetrieb.Name = "cmd_leitstellenbetrieb"
        Me.cmd_leitstellenbetrieb.Size = New System.Drawing.Size(337, 95)
        Me.cmd_leitstellenbetrieb.TabIndex = 5
        Me.cmd_leitstellenbetrieb.Text = "Leitstellenbetrieb"
        Me.cmd_leitstellenbetrieb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_ibis
        '
        Me.cmd_ibis.BackColor = System.Drawing.Color.White
        Me.cmd_ibis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_ibis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_ibis.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_ibis.ForeColor = System.Drawing.Color.Black
        Me.cmd_ibis.Location = New System.Drawing.Point(3, 0)
        Me.cmd_ibis.Name = "cmd_ibis"
        Me.cmd_ibis.Size = New System.Drawing.Size(336, 95)
        Me.cmd_ibis.TabIndex = 4
        Me.cmd_ibis.Text = "IBIS"
        Me.cmd_ibis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(693, 31)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "ELROREX Drucker. Willkommen."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_ticket_verkauf
        '
        Me.cmd_ticket_verkauf.BackColor = System.Drawing.Color.White
        Me.cmd_ticket_verkauf.Cursor = System.Windows.Forms.Cursors.No
        Me.cmd_ticket_verkauf.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_ticket_verkauf.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_ticket_verkauf.ForeColor = System.Drawing.Color.Black
        Me.cmd_ticket_verkauf.Location = New System.Drawing.Point(3, 100)
        Me.cmd_ticket_verkauf.Name = "cmd_ticket_verkauf"
        Me.cmd_ticket_verkauf.Size = New System.Drawing.Size(336, 95)
        Me.cmd_ticket_verkauf.TabIndex = 57
        Me.cmd_ticket_verkauf.Text = "Fahrkartenverkauf"
        Me.cmd_ticket_verkauf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_schicht
        '
        Me.cmd_schicht.BackColor = System.Drawing.Color.White
        Me.cmd_schicht.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_schicht.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_schicht.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_schicht.ForeColor = System.Drawing.Color.Black
        Me.cmd_schicht.Location = New System.Drawing.Point(3, 200)
        Me.cmd_schicht.Name = "cmd_schicht"
        Me.cmd_schicht.Size = New System.Drawing.Size(336, 95)
        Me.cmd_schicht.TabIndex = 58
        Me.cmd_schicht.Text = "Schicht"
        Me.cmd_schicht.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 400)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(336, 95)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = " "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_about
        '
        Me.cmd_about.BackColor = System.Drawing.Color.White
        Me.cmd_about.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_about.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_about.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_about.ForeColor = System.Drawing.Color.Black
        Me.cmd_about.Location = New System.Drawing.Point(3, 500)
        Me.cmd_about.Name = "cmd_about"
        Me.cmd_about.Size = New System.Drawing.Size(336, 97)
        Me.cmd_about.TabIndex = 62
        Me.cmd_about.Text = "Über das Programm"
        Me.cmd_about.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_settings
        '
        Me.cmd_settings.BackColor = System.Drawing.Color.White
        Me.cmd_settings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_settings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_settings.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_settings.ForeColor = System.Drawing.Color.Black
        Me.cmd_settings.Location = New System.Drawing.Point(350, 500)
        Me.cmd_settings.Name = "cmd_settings"
        Me.cmd_settings.Size = New System.Drawing.Size(337, 97)
        Me.cmd_settings.TabIndex = 64
        Me.cmd_settings.Text = "Einstellungen"
        Me.cmd_settings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_repository
        '
        Me.cmd_repository.BackColor = System.Drawing.Color.White
        Me.cmd_repository.Cursor = System.Windows.Forms.Cursors.No
        Me.cmd_repository.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_repository.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_repository.ForeColor = System.Drawing.Color.Black
        Me.cmd_repository.Location = New System.Drawing.Point(350, 400)
        Me.cmd_repository.Name = "cmd_repository"
        Me.cmd_repository.Size = New System.Drawing.Size(337, 95)
        Me.cmd_repository.TabIndex = 65
        Me.cmd_repository.Text = "Repositorys"
        Me.cmd_repository.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(350, 300)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(337, 95)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = " "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(350, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(337, 95)
        Me.Label2.TabIndex = 68
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Cursor = System.Windows.Forms.Cursors.No
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(350, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(337, 95)
        Me.Label14.TabIndex = 69
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_radio
        '
        Me.cmd_radio.BackColor = System.Drawing.Color.Gold
        Me.cmd_radio.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_radio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_radio.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_radio.ForeColor = System.Drawing.Color.Black
        Me.cmd_radio.Location = New System.Drawing.Point(3, 300)
        Me.cmd_radio.Name = "cmd_radio"
        Me.cmd_radio.Size = New System.Drawing.Size(336, 95)
        Me.cmd_radio.TabIndex = 59
        Me.cmd_radio.Text = "Radio"
        Me.cmd_radio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_ibis, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_settings, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_about, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_repository, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_leitstellenbetrieb, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_ticket_verkauf, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_schicht, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_radio, 0, 6)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 34)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(690, 597)
        Me.TableLayoutPanel1.TabIndex = 70
        '
        'tim_radio_switch
        '
        Me.tim_radio_switch.Interval = 10000
        '
        'main_menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "main_menu"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "Hauptmenü"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_leitstellenbetrieb As System.Windows.Forms.Label
    Friend WithEvents cmd_ibis As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmd_ticket_verkauf As System.Windows.Forms.Label
    Friend WithEvents cmd_schicht As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmd_about As System.Windows.Forms.Label
    Friend WithEvents cmd_settings As System.Windows.Forms.Label
    Friend WithEvents cmd_repository As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmd_radio As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tim_radio_switch As System.Windows.Forms.Timer
End Class
