<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class repository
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
        Me.cmd_close = New System.Windows.Forms.Label()
        Me.tim_start = New System.Windows.Forms.Timer(Me.components)
        Me.lb_repositorys = New System.Windows.Forms.ListBox()
        Me.cmd_add_repo = New System.Windows.Forms.Label()
        Me.cmd_modify_repo = New System.Windows.Forms.Label()
        Me.cmd_delete_repo = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmd_close
        '
        Me.cmd_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_close.BackColor = System.Drawing.Color.White
        Me.cmd_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_close.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_close.ForeColor = System.Drawing.Color.Black
        Me.cmd_close.Location = New System.Drawing.Point(405, 558)
        Me.cmd_close.Name = "cmd_close"
        Me.cmd_close.Size = New System.Drawing.Size(288, 76)
        Me.cmd_close.TabIndex = 64
        Me.cmd_close.Text = "Schließen"
        Me.cmd_close.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tim_start
        '
        '
        'lb_repositorys
        '
        Me.lb_repositorys.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lb_repositorys.BackColor = System.Drawing.Color.Blue
        Me.lb_repositorys.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_repositorys.Font = New System.Drawing.Font("Arial", 15.75!)
        Me.lb_repositorys.ForeColor = System.Drawing.Color.White
        Me.lb_repositorys.FormattingEnabled = True
        Me.lb_repositorys.ItemHeight = 24
        Me.lb_repositorys.Location = New System.Drawing.Point(3, 3)
        Me.lb_repositorys.Name = "lb_repositorys"
        Me.lb_repositorys.Size = New System.Drawing.Size(398, 554)
        Me.lb_repositorys.Sorted = True
        Me.lb_repositorys.TabIndex = 65
        '
        'cmd_add_repo
        '
        Me.cmd_add_repo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_add_repo.BackColor = System.Drawing.Color.Lime
        Me.cmd_add_repo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_add_repo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_add_repo.ForeColor = System.Drawing.Color.Black
        Me.cmd_add_repo.Location = New System.Drawing.Point(407, 3)
        Me.cmd_add_repo.Name = "cmd_add_repo"
        Me.cmd_add_repo.Size = New System.Drawing.Size(286, 76)
        Me.cmd_add_repo.TabIndex = 66
        Me.cmd_add_repo.Text = "Repository hinzufügen"
        Me.cmd_add_repo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_modify_repo
        '
        Me.cmd_modify_repo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_modify_repo.BackColor = System.Drawing.Color.Yellow
        Me.cmd_modify_repo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_modify_repo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_modify_repo.ForeColor = System.Drawing.Color.Black
        Me.cmd_modify_repo.Location = New System.Drawing.Point(407, 88)
        Me.cmd_modify_repo.Name = "cmd_modify_repo"
        Me.cmd_modify_repo.Size = New System.Drawing.Size(286, 76)
        Me.cmd_modify_repo.TabIndex = 67
        Me.cmd_modify_repo.Text = "Repository bearbeiten"
        Me.cmd_modify_repo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmd_delete_repo
        '
        Me.cmd_delete_repo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmd_delete_repo.BackColor = System.Drawing.Color.Red
        Me.cmd_delete_repo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_delete_repo.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_delete_repo.ForeColor = System.Drawing.Color.Black
        Me.cmd_delete_repo.Location = New System.Drawing.Point(407, 173)
        Me.cmd_delete_repo.Name = "cmd_delete_repo"
        Me.cmd_delete_repo.Size = New System.Drawing.Size(286, 76)
        Me.cmd_delete_repo.TabIndex = 68
        Me.cmd_delete_repo.Text = "Repository löschen"
        Me.cmd_delete_repo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'repository
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.cmd_delete_repo)
        Me.Controls.Add(Me.cmd_modify_repo)
        Me.Controls.Add(Me.cmd_add_repo)
        Me.Controls.Add(Me.lb_repositorys)
        Me.Controls.Add(Me.cmd_close)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "repository"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "Repositorys"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_close As System.Windows.Forms.Label
    Friend WithEvents tim_start As System.Windows.Forms.Timer
    Friend WithEvents lb_repositorys As System.Windows.Forms.ListBox
    Friend WithEvents cmd_add_repo As System.Windows.Forms.Label
    Friend WithEvents cmd_modify_repo As System.Windows.Forms.Label
    Friend WithEvents cmd_delete_repo As System.Windows.Forms.Label

End Class
