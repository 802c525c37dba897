''' <summary>
''' Dialog zum Einstellen der IBIS-Parameter.
''' </summary>
Public Class ibis_menu
#Region "globale Variablen"

    Dim f1 As Form1
#End Region

#Region "allgemeine Funktionen"
    ''' <summary>
    ''' f1 must not be Nothing, since tapping the line/course tile calls f1.load_site and would
    ''' throw otherwise.
    ''' </summary>
    Public Sub New(ByVal f1 As Form1)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.f1 = f1

    End Sub
#End Region

#Region "grafische Funktionen"
    Private Sub cmd_schicht_Click(sender As System.Object, e As System.EventArgs) Handles cmd_schicht.Click
    End Sub

    Private Sub cmd_ibis_Click(sender As System.Object, e As System.EventArgs) Handles cmd_ibis.Click
        f1.load_site(Form1.seiten.LinieKurs, Nothing)
    End Sub
#End Region

End Class
