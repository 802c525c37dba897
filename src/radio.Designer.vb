<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class radio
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
        Me.cmd_start = New System.Windows.Forms.Label()
        Me.tim_volume = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmd_add_radio = New System.Windows.Forms.Label()
        Me.lv_radios = New System.Windows.Forms.ListView()
        Me.cmd_stop = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmd_plus = New System.Windows.Forms.Label()
        Me.cmd_minus = New System.Windows.Forms.Label()
        Me.lbl_volume = New System.Windows.Forms.Label()
        Me.lbl_now = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbl_title = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmd_start
        '
        Me.cmd_start.BackColor = System.Drawing.Color.White
        Me.cmd_start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_start.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_start.ForeColor = System.Drawing.Color.Black
        Me.cmd_start.Location = New System.Drawing.Point(351, 0)
        Me.cmd_start.Name = "cmd_start"
        Me.cmd_start.Size = New System.Drawing.Size(342, 74)
        Me.cmd_start.TabIndex = 16
        Me.cmd_start.Text = "Wiedergeben"
        Me.cmd_start.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tim_volume
        '
        Me.tim_volume.Interval = 50
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(6, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(690, 43)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Radio auswählen:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_add_radio
        '
        Me.cmd_add_radio.BackColor = System.Drawing.Color.White
        Me.cmd_add_radio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_add_radio.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_add_radio.ForeColor = System.Drawing.Color.Black
        Me.cmd_add_radio.Location = New System.Drawing.Point(3, 0)
        Me.cmd_add_radio.Name = "cmd_add_radio"
        Me.cmd_add_radio.Size = New System.Drawing.Size(342, 74)
        Me.cmd_add_radio.TabIndex = 19
        Me.cmd_add_radio.Text = "Radio eintragen"
        Me.cmd_add_radio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lv_radios
        '
        Me.lv_radios.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lv_radios.BackColor = System.Drawing.Color.Blue
        Me.lv_radios.ForeColor = System.Drawing.Color.White
        Me.lv_radios.Location = New System.Drawing.Point(0, 117)
        Me.lv_radios.Name = "lv_radios"
        Me.lv_radios.Size = New System.Drawing.Size(696, 374)
        Me.lv_radios.TabIndex = 20
        Me.lv_radios.UseCompatibleStateImageBehavior = False
        Me.lv_radios.View = System.Windows.Forms.View.Tile
        '
        'cmd_stop
        '
        Me.cmd_stop.BackColor = System.Drawing.Color.White
        Me.cmd_stop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_stop.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_stop.ForeColor = System.Drawing.Color.Black
        Me.cmd_stop.Location = New System.Drawing.Point(372, 0)
        Me.cmd_stop.Name = "cmd_stop"
        Me.cmd_stop.Size = New System.Drawing.Size(321, 74)
        Me.cmd_stop.TabIndex = 21
        Me.cmd_stop.Text = "Stopp"
        Me.cmd_stop.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 74)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Lautstärke:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_plus
        '
        Me.cmd_plus.BackColor = System.Drawing.Color.White
        Me.cmd_plus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_plus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_plus.ForeColor = System.Drawing.Color.Black
        Me.cmd_plus.Location = New System.Drawing.Point(152, 0)
        Me.cmd_plus.Name = "cmd_plus"
        Me.cmd_plus.Size = New System.Drawing.Size(71, 74)
        Me.cmd_plus.TabIndex = 23
        Me.cmd_plus.Text = "+"
        Me.cmd_plus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmd_minus
        '
        Me.cmd_minus.BackColor = System.Drawing.Color.White
        Me.cmd_minus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_minus.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_minus.ForeColor = System.Drawing.Color.Black
        Me.cmd_minus.Location = New System.Drawing.Point(295, 0)
        Me.cmd_minus.Name = "cmd_minus"
        Me.cmd_minus.Size = New System.Drawing.Size(71, 74)
        Me.cmd_minus.TabIndex = 24
        Me.cmd_minus.Text = "-"
        Me.cmd_minus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_volume
        '
        Me.lbl_volume.BackColor = System.Drawing.Color.Blue
        Me.lbl_volume.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_volume.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_volume.ForeColor = System.Drawing.Color.White
        Me.lbl_volume.Location = New System.Drawing.Point(229, 0)
        Me.lbl_volume.Name = "lbl_volume"
        Me.lbl_volume.Size = New System.Drawing.Size(60, 74)
        Me.lbl_volume.TabIndex = 25
        Me.lbl_volume.Text = "100"
        Me.lbl_volume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_now
        '
        Me.lbl_now.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_now.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_now.ForeColor = System.Drawing.Color.White
        Me.lbl_now.Location = New System.Drawing.Point(3, 523)
        Me.lbl_now.Name = "lbl_now"
        Me.lbl_now.Size = New System.Drawing.Size(690, 40)
        Me.lbl_now.TabIndex = 27
        Me.lbl_now.Text = "Aktuelles Radio: "
        Me.lbl_now.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_add_radio, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cmd_start, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 560)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(696, 74)
        Me.TableLayoutPanel1.TabIndex = 28
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmd_plus, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lbl_volume, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmd_stop, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmd_minus, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(696, 74)
        Me.TableLayoutPanel2.TabIndex = 29
        '
        'lbl_title
        '
        Me.lbl_title.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_title.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_title.ForeColor = System.Drawing.Color.White
        Me.lbl_title.Location = New System.Drawing.Point(3, 494)
        Me.lbl_title.Name = "lbl_title"
        Me.lbl_title.Size = New System.Drawing.Size(690, 29)
        Me.lbl_title.TabIndex = 30
        Me.lbl_title.Text = "Aktuelles Radio: "
        Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'radio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.lbl_title)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.lbl_now)
        Me.Controls.Add(Me.lv_radios)
        Me.Controls.Add(Me.Label3)
        Me.Name = "radio"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "Radiomanager"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_start As System.Windows.Forms.Label
    Friend WithEvents tim_volume As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmd_add_radio As System.Windows.Forms.Label
    Friend WithEvents lv_radios As System.Windows.Forms.ListView
    Friend WithEvents cmd_stop As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmd_plus As System.Windows.Forms.Label
    Friend WithEvents cmd_minus As System.Windows.Forms.Label
    Friend WithEvents lbl_volume As System.Windows.Forms.Label
    Friend WithEvents lbl_now As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbl_title As System.Windows.Forms.Label

End Class
