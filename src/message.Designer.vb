<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class message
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
        Me.components = New System.ComponentModel.Container()
        Me.cmd_start = New System.Windows.Forms.Label()
        Me.tim_start = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'cmd_start
        '
        Me.cmd_start.BackColor = System.Drawing.Color.White
        Me.cmd_start.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cmd_start.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd_start.ForeColor = System.Drawing.Color.Black
        Me.cmd_start.Location = New System.Drawing.Point(0, 0)
        Me.cmd_start.Name = "cmd_start"
        Me.cmd_start.Size = New System.Drawing.Size(696, 634)
        Me.cmd_start.TabIndex = 16
        Me.cmd_start.Text = "Linie starten"
        Me.cmd_start.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'message
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.Controls.Add(Me.cmd_start)
        Me.Name = "message"
        Me.Size = New System.Drawing.Size(696, 634)
        Me.Tag = "Information"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmd_start As System.Windows.Forms.Label
    Friend WithEvents tim_start As System.Windows.Forms.Timer

End Class
