Imports System.Reflection

''' <summary>
''' What the tests share: a fresh game, the team choice, and the ways a user or a clock drives
''' the forms (a click, a timer tick, an answer to a message box).
''' </summary>
Module Aiuti

    ''' <summary>
    ''' Back to the state of a new start: the statements set up once, the round flags as Module1
    ''' declares them, no team or statement drawn and no form open.
    ''' </summary>
    Sub Ricomincia()
        If Risposta(0) Is Nothing Then ImpostaDomande()
        ToQuarti = True
        ToSemiFinale = False
        ToFinale = False
        ToPremiazione = False
        ProvieneDaAlbo = False
        Eliminazione = False
        Array.Clear(SquadraSorteggiata, 0, SquadraSorteggiata.Length)
        Array.Clear(DomandaSorteggiata, 0, DomandaSorteggiata.Length)
        With MyProject.Forms
            .frmSplash = Nothing
            .frmSceltaSquadra = Nothing
            .frmTabellone = Nothing
            .frmQuarti = Nothing
            .frmSemifinale = Nothing
            .frmFinale = Nothing
            .frmAlbo = Nothing
        End With
    End Sub

    ''' <summary>
    ''' A new game in which the player clicks team Numero in the team choice.
    ''' </summary>
    Sub ScegliSquadra(ByVal Numero As Integer)
        Ricomincia()
        MyProject.Forms.frmSceltaSquadra.Show()
        MyProject.Forms.frmSceltaSquadra.Controls.OfType(Of Button)().First(Function(b) b.Tag.Equals(Numero)).PerformClick()
    End Sub

    ''' <summary>
    ''' Hands the bracket back as a match form does when the player wins Gol-0 in slot Slot, with
    ''' the flags that form sets.
    ''' </summary>
    Sub Vinci(ByVal Slot As Integer, ByVal Semifinale As Boolean, ByVal Finale As Boolean)
        With MyProject.Forms.frmTabellone
            .Hide()
            .Controls("Gol" & Slot).Text = "1"
            .Controls("Gol" & (Slot + 1)).Text = "0"
            ToQuarti = False
            ToSemiFinale = Semifinale
            ToFinale = Finale
            ProvieneDaAlbo = False
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Raises an event through the control's own On... method, as the framework does: a timer's
    ''' OnTick, a form's OnActivated.
    ''' </summary>
    Sub Solleva(ByVal Oggetto As Object, ByVal Metodo As String, Optional ByVal Volte As Integer = 1)
        Dim Info As MethodInfo = Oggetto.GetType().GetMethod(Metodo, BindingFlags.NonPublic Or BindingFlags.Instance)
        For i As Integer = 1 To Volte
            Info.Invoke(Oggetto, New Object() {EventArgs.Empty})
        Next
    End Sub

    Function Privato(ByVal Oggetto As Object, ByVal Campo As String) As Object
        Return Oggetto.GetType().GetField(Campo, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Oggetto)
    End Function

    ''' <summary>
    ''' The answer buttons on show whose Tag is "si" (true) or "no" (false).
    ''' </summary>
    Function Risposte(ByVal Partita As Form, ByVal Tag As String) As List(Of Button)
        Return Partita.Controls.OfType(Of Button)().Where(Function(b) b.Visible And b.Name.ToLower.StartsWith("btnrisposta") And CStr(b.Tag) = Tag).ToList()
    End Function

    Sub Clicca(ByVal Partita As Form, ByVal Tag As String, Optional ByVal Volte As Integer = 1)
        For i As Integer = 1 To Volte
            Risposte(Partita, Tag).First().PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Answers the next message box as a user would, from a timer that finds it open.
    ''' </summary>
    Sub Rispondi(ByVal Risultato As DialogResult)
        Dim Orologio As New Timer With {.Interval = 200}
        AddHandler Orologio.Tick, Sub()
                                      For Each Finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                          If Finestra.GetType().Name.Contains("MessageBox") Then
                                              Orologio.Stop()
                                              Finestra.DialogResult = Risultato
                                          End If
                                      Next
                                  End Sub
        Orologio.Start()
    End Sub
End Module
