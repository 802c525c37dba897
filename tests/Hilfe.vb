<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Taps, waits and dialog answers for driving the program's screens as a user does.
''' </summary>
Module Hilfe
    ''' <summary>
    ''' The program's start: its main window, shown.
    ''' </summary>
    Function starten() As Form1
        Dim f1 As New Form1()
        f1.Show()
        Return f1
    End Function

    ''' <summary>
    ''' A tap on a control raises its Click.
    ''' </summary>
    Sub tippen(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The screen shown on top in the main window.
    ''' </summary>
    Function seite(ByVal f1 As Form1) As Control
        Return f1.pnl_content.Controls(0)
    End Function

    ''' <summary>
    ''' Runs the message loop until bedingung holds, ten seconds at most.
    ''' </summary>
    Function warten(ByVal bedingung As Func(Of Boolean)) As Boolean
        Dim ende As Date = Now.AddSeconds(10)
        While Not bedingung() And Now < ende
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return bedingung()
    End Function

    ''' <summary>
    ''' Answers the modal dialogs that open next, in turn, one answer each.
    ''' </summary>
    Sub beantworten(ByVal ParamArray antworten() As Action(Of Form))
        Dim i As Integer = 0
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal And f.Visible And i < antworten.Length Then
                                       i += 1
                                       antworten(i - 1)(f)
                                       Exit For
                                   End If
                               Next
                               If i = antworten.Length Then t.Stop()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' Types text into an InBox and presses OK.
    ''' </summary>
    Function eingeben(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   CType(f, InBox).txt_input.Text = text
                   CType(f, InBox).cmd_ok.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Presses OK in a message box, keeping its text in gelesen.
    ''' </summary>
    Function bestaetigen(ByVal gelesen As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   For Each feld As Reflection.FieldInfo In f.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                       If feld.FieldType Is GetType(String) Then gelesen.Add(feld.GetValue(f))
                   Next
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function
End Module
