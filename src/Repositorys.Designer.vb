<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Repositorys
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmd_check_updates = New MetroSuite.MetroLabel()
        Me.cmd_rem_repo = New MetroSuite.MetroLabel()
        Me.cmd_add_repo = New MetroSuite.MetroLabel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ListView1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(915, 656)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.Color.Blue
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.White
        Me.ListView1.Location = New System.Drawing.Point(3, 3)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(909, 551)
        Me.ListView1.TabIndex = 81
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Titel"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Beschreibung"
        Me.ColumnHeader2.Width = 500
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.cmd_check_updates, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmd_rem_repo, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmd_add_repo, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 560)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(909, 93)
        Me.TableLayoutPanel2.TabIndex = 83
        '
        'cmd_check_updates
        '
        Me.cmd_check_updates.BackColor = System.Drawing.Color.White
        Me.cmd_check_updates.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_check_updates.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_check_updates.ForeColor = System.Drawing.Color.Black
        Me.cmd_check_updates.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmd_check_updates.ForeColorNormal = System.Drawing.Color.Black
        Me.cmd_check_updates.Location = New System.Drawing.Point(305, 0)
        Me.cmd_check_updates.Name = "cmd_check_updates"
        Me.cmd_check_updates.Size = New System.Drawing.Size(297, 93)
        Me.cmd_check_updates.TabIndex = 85
        Me.cmd_check_updates.Text = "Update ?"
        Me.cmd_check_updates.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmd_check_updates.UseHoverMode = False
        '
        'cmd_rem_repo
        '
        Me.cmd_rem_repo.BackColor = System.Drawing.Color.White
        Me.cmd_rem_repo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_rem_repo.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_rem_repo.ForeColor = System.Drawing.Color.Black
        Me.cmd_rem_repo.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmd_rem_repo.ForeColorNormal = System.Drawing.Color.Black
        Me.cmd_rem_repo.Location = New System.Drawing.Point(608, 0)
        Me.cmd_rem_repo.Name = "cmd_rem_repo"
        Me.cmd_rem_repo.Size = New System.Drawing.Size(298, 93)
        Me.cmd_rem_repo.TabIndex = 83
        Me.cmd_rem_repo.Text = "löschen"
        Me.cmd_rem_repo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmd_rem_repo.UseHoverMode = False
        '
        'cmd_add_repo
        '
        Me.cmd_add_repo.BackColor = System.Drawing.Color.White
        Me.cmd_add_repo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_add_repo.Font = New System.Drawing.Font("Arial", 20.25!)
        Me.cmd_add_repo.ForeColor = System.Drawing.Color.Black
        Me.cmd_add_repo.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmd_add_repo.ForeColorNormal = System.Drawing.Color.Black
        Me.cmd_add_repo.Location = New System.Drawing.Point(3, 0)
        Me.cmd_add_repo.Name = "cmd_add_repo"
        Me.cmd_add_repo.Size = New System.Drawing.Size(296, 93)
        Me.cmd_add_repo.TabIndex = 82
        Me.cmd_add_repo.Text = "hinzufügen"
        Me.cmd_add_repo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmd_add_repo.UseHoverMode = False
        '
        'Repositorys
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Repositorys"
        Me.Size = New System.Drawing.Size(915, 656)
        Me.Tag = "Repositorys verwalten"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents cmd_check_updates As MetroSuite.MetroLabel
    Friend WithEvents cmd_rem_repo As MetroSuite.MetroLabel
    Friend WithEvents cmd_add_repo As MetroSuite.MetroLabel
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
