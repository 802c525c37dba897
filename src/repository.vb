Option Strict On
Public Class repository
    Dim f1 As Form1
    ''' <summary>
    ''' Keeps the Form1 reference after InitializeComponent has built the controls.
    ''' </summary>
    Sub New(ByVal f1 As Form1)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.f1 = f1

    End Sub
    Private Sub cmd_add_repo_Click(sender As System.Object, e As System.EventArgs) Handles cmd_add_repo.Click

    End Sub


End Class
