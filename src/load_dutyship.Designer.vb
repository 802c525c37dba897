<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class load_dutyship
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmb_dutyship = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Dutydisplay5 = New LorveRex.Dutydisplay()
        Me.Dutydisplay1 = New LorveRex.Dutydisplay()
        Me.Dutydisplay2 = New LorveRex.Dutydisplay()
        Me.Dutydisplay3 = New LorveRex.Dutydisplay()
        Me.Dutydisplay4 = New LorveRex.Dutydisplay()
        Me.cmd_weiterschalten = New System.Windows.Forms.Label()
        Me.cmd_zurückschalten = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(690, 63)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Bitte Schichtnummer eingeben:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_dutyship
        '
        Me.cmb_dutyship.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_dutyship.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.cmb_dutyship.FormattingEnabled = True
        Me.cmb_dutyship.Location = New System.Drawing.Point(3, 66)
        Me.cmb_dutyship.Name = "cmb_dutyship"
        Me.cmb_dutyship.Size = New System.Drawing.Size(690, 32)
        Me.cmb_dutyship.TabIndex = 71
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Blue
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay5, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay4, 0, 6)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 104)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(646, 527)
        Me.TableLayoutPanel1.TabIndex = 72
        Me.TableLayoutPanel1.Visible = False
        '
        'Dutydisplay5
        '
        Me.Dutydisplay5.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay5.Location = New System.Drawing.Point(3, 439)
        Me.Dutydisplay5.Name = "Dutydisplay5"
        Me.Dutydisplay5.Size = New System.Drawing.Size(640, 85)
        Me.Dutydisplay5.TabIndex = 4
        '
        'Dutydisplay1
        '
        Me.Dutydisplay1.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay1.Location = New System.Drawing.Point(3, 3)
        Me.Dutydisplay1.Name = "Dutydisplay1"
        Me.Dutydisplay1.Size = New System.Drawing.Size(640, 83)
        Me.Dutydisplay1.TabIndex = 0
        '
        'Dutydisplay2
        '
        Me.Dutydisplay2.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay2.Location = New System.Drawing.Point(3, 112)
        Me.Dutydisplay2.Name = "Dutydisplay2"
        Me.Dutydisplay2.Size = New System.Drawing.Size(640, 83)
        Me.Dutydisplay2.TabIndex = 1
        '
        'Dutydisplay3
        '
        Me.Dutydisplay3.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay3.Location = New System.Drawing.Point(3, 221)
        Me.Dutydisplay3.Name = "Dutydisplay3"
        Me.Dutydisplay3.Size = New System.Drawing.Size(640, 83)
        Me.Dutydisplay3.TabIndex = 2
        '
        'Dutydisplay4
        '
        Me.Dutydisplay4.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay4.Location = New System.Drawing.Point(3, 330)
        Me.Dutydisplay4.Name = "Dutydisplay4"
        Me.Dutydisplay4.Size = New System.Drawing.Size(640, 83)
        Me.Dutydisplay4.TabIndex = 3
        '
        'cmd_weiterschalten
        '
        Me.cmd_weiterschalten.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_weiterschalten.BackColor = System.Drawing.Color.White
        Me.cmd_weiterschalten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_weiterschalten.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_weiterschalten.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_weiterschalten.Location = New System.Drawing.Point(652, 104)
        Me.cmd_weiterschalten.Name = "cmd_weiterschalten"
        Me.cmd_weiterschalten.Size = New System.Drawing.Size(44, 52)
        Me.cmd_weiterschalten.TabIndex = 81
        Me.cmd_weiterschalten.Text = "/\"
        Me.cmd_weiterschalten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmd_weiterschalten.Visible = False
        '
        'cmd_zurückschalten
        '
        Me.cmd_zurückschalten.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_zurückschalten.BackColor = System.Drawing.Color.White
        Me.cmd_zurückschalten.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_zurückschalten.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_zurückschalten.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_zurückschalten.Location = New System.Drawing.Point(652, 576)
        Me.cmd_zurückschalten.Name = "cmd_zurückschalten"
        Me.cmd_zurückschalten.Size = New System.Drawing.Size(44, 52)
        Me.cmd_zurückschalten.TabIndex = 82
        Me.cmd_zurückschalten.Text = "\/"
        Me.cmd_zurückschalten.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmd_zurückschalten.Visible = False
        '
        'load_dutyship
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.cmd_weiterschalten)
        Me.Controls.Add(Me.cmd_zurückschalten)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.cmb_dutyship)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "load_dutyship"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "Schicht starten"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmb_dutyship As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Dutydisplay1 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay2 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay3 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay4 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay5 As LorveRex.Dutydisplay
    Friend WithEvents cmd_weiterschalten As System.Windows.Forms.Label
    Friend WithEvents cmd_zurückschalten As System.Windows.Forms.Label

End Class
