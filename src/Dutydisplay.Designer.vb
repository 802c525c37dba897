<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dutydisplay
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
        Me.lbl_index = New System.Windows.Forms.Label()
        Me.lbl_time = New System.Windows.Forms.Label()
        Me.lbl_start = New System.Windows.Forms.Label()
        Me.lbl_line = New System.Windows.Forms.Label()
        Me.lbl_destination = New System.Windows.Forms.Label()
        Me.lbl_circ = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Gold
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_index, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_time, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_start, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_line, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_destination, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_circ, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.Black
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(870, 98)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lbl_index
        '
        Me.lbl_index.AutoSize = True
        Me.lbl_index.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_index.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_index.Location = New System.Drawing.Point(3, 49)
        Me.lbl_index.Name = "lbl_index"
        Me.lbl_index.Size = New System.Drawing.Size(71, 49)
        Me.lbl_index.TabIndex = 60
        Me.lbl_index.Text = "2"
        Me.lbl_index.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lbl_time
        '
        Me.lbl_time.AutoSize = True
        Me.lbl_time.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_time.Location = New System.Drawing.Point(3, 0)
        Me.lbl_time.Name = "lbl_time"
        Me.lbl_time.Size = New System.Drawing.Size(71, 49)
        Me.lbl_time.TabIndex = 59
        Me.lbl_time.Text = "00:00"
        Me.lbl_time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_start
        '
        Me.lbl_start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_start.Location = New System.Drawing.Point(186, 0)
        Me.lbl_start.Name = "lbl_start"
        Me.lbl_start.Size = New System.Drawing.Size(600, 49)
        Me.lbl_start.TabIndex = 57
        Me.lbl_start.Text = "Hahn Busbahnhof"
        Me.lbl_start.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_line
        '
        Me.lbl_line.AutoSize = True
        Me.lbl_line.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_line.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_line.Location = New System.Drawing.Point(80, 0)
        Me.lbl_line.Name = "lbl_line"
        Me.lbl_line.Size = New System.Drawing.Size(100, 49)
        Me.lbl_line.TabIndex = 56
        Me.lbl_line.Text = "Linie 245"
        Me.lbl_line.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_destination
        '
        Me.lbl_destination.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_destination.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_destination.Location = New System.Drawing.Point(186, 49)
        Me.lbl_destination.Name = "lbl_destination"
        Me.lbl_destination.Size = New System.Drawing.Size(600, 49)
        Me.lbl_destination.TabIndex = 58
        Me.lbl_destination.Text = "Rückershausen im Aargrund"
        Me.lbl_destination.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_circ
        '
        Me.lbl_circ.AutoSize = True
        Me.lbl_circ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_circ.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_circ.Location = New System.Drawing.Point(792, 0)
        Me.lbl_circ.Name = "lbl_circ"
        Me.lbl_circ.Size = New System.Drawing.Size(75, 49)
        Me.lbl_circ.TabIndex = 61
        Me.lbl_circ.Text = "Route 38"
        Me.lbl_circ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Dutydisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Dutydisplay"
        Me.Size = New System.Drawing.Size(870, 98)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbl_time As System.Windows.Forms.Label
    Friend WithEvents lbl_start As System.Windows.Forms.Label
    Friend WithEvents lbl_line As System.Windows.Forms.Label
    Friend WithEvents lbl_destination As System.Windows.Forms.Label
    Friend WithEvents lbl_index As System.Windows.Forms.Label
    Friend WithEvents lbl_circ As System.Windows.Forms.Label

End Class
