<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnl_header = New System.Windows.Forms.TableLayoutPanel()
        Me.cmd_back = New System.Windows.Forms.Label()
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.lbl_trip = New System.Windows.Forms.Label()
        Me.lbl_clock = New System.Windows.Forms.Label()
        Me.pnl_content = New System.Windows.Forms.Panel()
        Me.tim_clock = New System.Windows.Forms.Timer(Me.components)
        Me.pnl_header.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_header
        '
        Me.pnl_header.ColumnCount = 4
        Me.pnl_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.pnl_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.pnl_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.pnl_header.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.pnl_header.Controls.Add(Me.cmd_back, 0, 0)
        Me.pnl_header.Controls.Add(Me.lbl_title, 1, 0)
        Me.pnl_header.Controls.Add(Me.lbl_trip, 2, 0)
        Me.pnl_header.Controls.Add(Me.lbl_clock, 3, 0)
        Me.pnl_header.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_header.Font = New System.Drawing.Font("Arial", 14.25!)
        Me.pnl_header.ForeColor = System.Drawing.Color.White
        Me.pnl_header.Name = "pnl_header"
        Me.pnl_header.RowCount = 1
        Me.pnl_header.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.pnl_header.Size = New System.Drawing.Size(696, 50)
        '
        'cmd_back
        '
        Me.cmd_back.BackColor = System.Drawing.Color.White
        Me.cmd_back.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_back.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_back.ForeColor = System.Drawing.Color.Black
        Me.cmd_back.Name = "cmd_back"
        Me.cmd_back.Text = "Zurück"
        Me.cmd_back.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmd_back.Visible = False
        '
        'lbl_title
        '
        Me.lbl_title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_trip
        '
        Me.lbl_trip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_trip.Font = New System.Drawing.Font("Arial", 11.25!)
        Me.lbl_trip.Name = "lbl_trip"
        Me.lbl_trip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_clock
        '
        Me.lbl_clock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_clock.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.lbl_clock.Name = "lbl_clock"
        Me.lbl_clock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_content
        '
        Me.pnl_content.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_content.Name = "pnl_content"
        '
        'tim_clock
        '
        Me.tim_clock.Enabled = True
        Me.tim_clock.Interval = 1000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(696, 684)
        Me.Controls.Add(Me.pnl_content)
        Me.Controls.Add(Me.pnl_header)
        Me.Name = "Form1"
        Me.Text = "ELROREX Drucker"
        Me.pnl_header.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl_header As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmd_back As System.Windows.Forms.Label
    Friend WithEvents lbl_title As System.Windows.Forms.Label
    Friend WithEvents lbl_trip As System.Windows.Forms.Label
    Friend WithEvents lbl_clock As System.Windows.Forms.Label
    Friend WithEvents pnl_content As System.Windows.Forms.Panel
    Friend WithEvents tim_clock As System.Windows.Forms.Timer
End Class
