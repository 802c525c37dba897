<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class continueduty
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Dutydisplay1 = New LorveRex.Dutydisplay()
        Me.Dutydisplay2 = New LorveRex.Dutydisplay()
        Me.Dutydisplay3 = New LorveRex.Dutydisplay()
        Me.Dutydisplay4 = New LorveRex.Dutydisplay()
        Me.Dutydisplay5 = New LorveRex.Dutydisplay()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Silver
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay4, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Dutydisplay5, 0, 8)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(696, 634)
        Me.TableLayoutPanel1.TabIndex = 65
        '
        'Dutydisplay1
        '
        Me.Dutydisplay1.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay1.Location = New System.Drawing.Point(3, 3)
        Me.Dutydisplay1.Name = "Dutydisplay1"
        Me.Dutydisplay1.Size = New System.Drawing.Size(690, 104)
        Me.Dutydisplay1.TabIndex = 0
        '
        'Dutydisplay2
        '
        Me.Dutydisplay2.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay2.Location = New System.Drawing.Point(3, 133)
        Me.Dutydisplay2.Name = "Dutydisplay2"
        Me.Dutydisplay2.Size = New System.Drawing.Size(690, 104)
        Me.Dutydisplay2.TabIndex = 1
        '
        'Dutydisplay3
        '
        Me.Dutydisplay3.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay3.Location = New System.Drawing.Point(3, 263)
        Me.Dutydisplay3.Name = "Dutydisplay3"
        Me.Dutydisplay3.Size = New System.Drawing.Size(690, 104)
        Me.Dutydisplay3.TabIndex = 2
        '
        'Dutydisplay4
        '
        Me.Dutydisplay4.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay4.Location = New System.Drawing.Point(3, 393)
        Me.Dutydisplay4.Name = "Dutydisplay4"
        Me.Dutydisplay4.Size = New System.Drawing.Size(690, 104)
        Me.Dutydisplay4.TabIndex = 3
        '
        'Dutydisplay5
        '
        Me.Dutydisplay5.BackColor = System.Drawing.Color.Gray
        Me.Dutydisplay5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Dutydisplay5.Location = New System.Drawing.Point(3, 523)
        Me.Dutydisplay5.Name = "Dutydisplay5"
        Me.Dutydisplay5.Size = New System.Drawing.Size(690, 108)
        Me.Dutydisplay5.TabIndex = 4
        '
        'continueduty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "continueduty"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "Schicht fortsetzen"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Dutydisplay1 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay2 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay3 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay4 As LorveRex.Dutydisplay
    Friend WithEvents Dutydisplay5 As LorveRex.Dutydisplay

End Class
