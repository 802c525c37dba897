''' <summary>
''' Eingabedialog: zeigt prompt, nimmt einen Text an (mit passwort verdeckt), OK schließt ihn.
''' </summary>
Public Class InBox
    Inherits Form

    Friend txt_input As New TextBox With {.Dock = DockStyle.Top}
    Friend WithEvents cmd_ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}

    ''' <summary>
    ''' Password mode masks the typed text; vorgabe prefills it.
    ''' </summary>
    Public Sub New(ByVal prompt As String, ByVal title As String, ByVal passwort As Boolean, ByVal vorgabe As String)
        Text = title
        Font = New Font("Arial", 12.0!)
        ClientSize = New Size(500, 130)
        StartPosition = FormStartPosition.CenterParent
        txt_input.Text = vorgabe
        txt_input.UseSystemPasswordChar = passwort
        Controls.Add(cmd_ok)
        Controls.Add(txt_input)
        ' Docking runs from the last added control to the first, so the label sits on top, the
        ' text box below it and the button at the bottom.
        Controls.Add(New Label With {.Text = prompt, .Dock = DockStyle.Top, .Height = 50})
        ' Enter presses OK.
        AcceptButton = cmd_ok
    End Sub

    Public ReadOnly Property eingabe As String
        Get
            Return txt_input.Text
        End Get
    End Property

    Private Sub cmd_ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmd_ok.Click
        ' Setting DialogResult closes the modal dialog; the caller reads eingabe afterwards.
        DialogResult = DialogResult.OK
    End Sub
End Class
