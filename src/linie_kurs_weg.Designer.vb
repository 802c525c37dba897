<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class linie_kurs_weg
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
        Me.cmd_fahrt_starten = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_line = New System.Windows.Forms.ComboBox()
        Me.cmb_circ = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmb_start = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmd_jetzt = New System.Windows.Forms.Label()
        Me.dtp_startzeit = New System.Windows.Forms.DateTimePicker()
        Me.tim_start = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_fahrt_starten
        '
        Me.cmd_fahrt_starten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_fahrt_starten.BackColor = System.Drawing.Color.White
        Me.cmd_fahrt_starten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_fahrt_starten.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_fahrt_starten.ForeColor = System.Drawing.Color.Black
        Me.cmd_fahrt_starten.Location = New System.Drawing.Point(356, 558)
        Me.cmd_fahrt_starten.Name = "cmd_fahrt_starten"
        Me.cmd_fahrt_starten.Size = New System.Drawing.Size(337, 76)
        Me.cmd_fahrt_starten.TabIndex = 64
        Me.cmd_fahrt_starten.Text = "Linie auswählen"
        Me.cmd_fahrt_starten.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(348, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(339, 51)
        Me.Label6.TabIndex = 70
        Me.Label6.Text = "Route:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(339, 51)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Linie:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_line
        '
        Me.cmb_line.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_line.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.cmb_line.FormattingEnabled = True
        Me.cmb_line.Location = New System.Drawing.Point(3, 54)
        Me.cmb_line.Name = "cmb_line"
        Me.cmb_line.Size = New System.Drawing.Size(339, 32)
        Me.cmb_line.TabIndex = 71
        '
        'cmb_circ
        '
        Me.cmb_circ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_circ.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.cmb_circ.FormattingEnabled = True
        Me.cmb_circ.Location = New System.Drawing.Point(348, 54)
        Me.cmb_circ.Name = "cmb_circ"
        Me.cmb_circ.Size = New System.Drawing.Size(339, 32)
        Me.cmb_circ.TabIndex = 72
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(3, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(690, 51)
        Me.Label3.TabIndex = 74
        Me.Label3.Text = "Start ab Haltestelle"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_start
        '
        Me.cmb_start.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_start.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.cmb_start.FormattingEnabled = True
        Me.cmb_start.Location = New System.Drawing.Point(3, 153)
        Me.cmb_start.Name = "cmb_start"
        Me.cmb_start.Size = New System.Drawing.Size(690, 32)
        Me.cmb_start.TabIndex = 75
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(690, 51)
        Me.Label4.TabIndex = 76
        Me.Label4.Text = "Startzeit:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_jetzt
        '
        Me.cmd_jetzt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_jetzt.BackColor = System.Drawing.Color.Gray
        Me.cmd_jetzt.Enabled = False
        Me.cmd_jetzt.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_jetzt.ForeColor = System.Drawing.Color.Black
        Me.cmd_jetzt.Location = New System.Drawing.Point(550, 242)
        Me.cmd_jetzt.Name = "cmd_jetzt"
        Me.cmd_jetzt.Size = New System.Drawing.Size(143, 32)
        Me.cmd_jetzt.TabIndex = 78
        Me.cmd_jetzt.Text = "Jetzt"
        Me.cmd_jetzt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtp_startzeit
        '
        Me.dtp_startzeit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtp_startzeit.Font = New System.Drawing.Font("Consolas", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtp_startzeit.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtp_startzeit.Location = New System.Drawing.Point(6, 242)
        Me.dtp_startzeit.Name = "dtp_startzeit"
        Me.dtp_startzeit.ShowUpDown = True
        Me.dtp_startzeit.Size = New System.Drawing.Size(538, 32)
        Me.dtp_startzeit.TabIndex = 77
        Me.dtp_startzeit.Value = New Date(2013, 2, 1, 0, 0, 0, 0)
        '
        'tim_start
        '
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmb_line, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmb_circ, 1, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(690, 93)
        Me.TableLayoutPanel1.TabIndex = 79
        '
        'linie_kurs_weg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.cmd_jetzt)
        Me.Controls.Add(Me.dtp_startzeit)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmb_start)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmd_fahrt_starten)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "linie_kurs_weg"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "IBIS"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_fahrt_starten As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_line As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_circ As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_start As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmd_jetzt As System.Windows.Forms.Label
    Friend WithEvents dtp_startzeit As System.Windows.Forms.DateTimePicker
    Friend WithEvents tim_start As System.Windows.Forms.Timer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
