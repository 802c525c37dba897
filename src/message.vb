Public Class message
    Private f1 As Form1

    Sub New(ByVal f1 As Form1, ByVal message As String)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Code nach dem Aufruf von InitializeComponent hinzu.
        Me.f1 = f1
        cmd_start.Text = message

    End Sub

    Private Sub cmd_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_start.Click
        ' The label fills the whole panel, so any click disposes the notice.
        Me.Dispose()
    End Sub
End Class
