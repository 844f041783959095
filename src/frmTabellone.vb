''' <summary>
''' Slots 1 to 8 are the quarter-finals in pairs 1-2, 3-4, 5-6, 7-8; 9 to 12 the semi-finals in
''' pairs 9-10, 11-12; 13 and 14 the final. Each slot N has PictureBoxN, LabelN (Tag = the team's
''' number) and GolN. The player's team is slot 1, then 9, then 13.
''' </summary>
Public Class frmTabellone

    Private Caso As New Random()

    ''' <summary>
    ''' Each showing settles its round once. The match forms clear ProvieneDaAlbo when they hand
    ''' back; it stays set afterwards, so hiding the bracket or coming back to it (from a message
    ''' box or the roll of honour) redraws and redecides nothing.
    ''' </summary>
    Private Sub frmTabellone_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If ProvieneDaAlbo Then Exit Sub
        ProvieneDaAlbo = True

        If ToQuarti Then
            Call Sorteggio()
            btnPartita.Text = "Gioca i quarti di finale"
        ElseIf ToSemiFinale Then
            ' Pairs 1-2, 3-4, 5-6 and 7-8 send their winners to 9, 10, 11 and 12.
            For Slot As Integer = 1 To 7 Step 2
                Call Passaggio(Slot, 9 + Slot \ 2)
            Next
            btnPartita.Text = "Gioca la semifinale"
        ElseIf ToFinale Then
            Call Passaggio(9, 13)
            Call Passaggio(11, 14)
            btnPartita.Text = "Gioca la finale"
        ElseIf ToPremiazione Then
            Call Premiazione()
        End If

        If Eliminazione And Not ToPremiazione Then
            lblMessaggio.Text = "La tua squadra è eliminata."
        End If
        btnPartita.Visible = Not (Eliminazione Or ToPremiazione)
    End Sub

    ''' <summary>
    ''' Slot 1 already holds the player's team from the team choice; the other seven are drawn
    ''' among the 32 with no repeats.
    ''' </summary>
    Private Sub Sorteggio()
        For Slot As Integer = 2 To 8
            Dim Numero As Integer
            Do
                Numero = Caso.Next(1, 33)
            Loop While SquadraSorteggiata(Numero)
            SquadraSorteggiata(Numero) = True
            SquadraPartecipante(Slot) = Numero
            NomeSquadraInTabellone(Slot) = NomeSquadra(Numero)
        Next
        For Slot As Integer = 1 To 8
            Casella("PictureBox", Slot).Image = ImmagineSquadra(SquadraPartecipante(Slot))
            Casella("Label", Slot).Text = NomeSquadraInTabellone(Slot)
            Casella("Label", Slot).Tag = SquadraPartecipante(Slot)
        Next
    End Sub

    ''' <summary>
    ''' Moves the winner of slots Slot and Slot + 1 on to slot Dest, with its picture, name and
    ''' Tag.
    ''' </summary>
    Private Sub Passaggio(ByVal Slot As Integer, ByVal Dest As Integer)
        Dim Vince As Integer = Vincente(Slot)
        Casella("PictureBox", Dest).Image = Casella("PictureBox", Vince).Image
        Casella("Label", Dest).Text = Casella("Label", Vince).Text
        Casella("Label", Dest).Tag = Casella("Label", Vince).Tag
    End Sub

    ''' <summary>
    ''' The player's match form has already written its score; any other match of the round gets
    ''' a random one that never ties.
    ''' </summary>
    Private Function Vincente(ByVal Slot As Integer) As Integer
        If Casella("Gol", Slot).Text = "" Then
            Casella("Gol", Slot).Text = Caso.Next(0, 5)
            Do
                Casella("Gol", Slot + 1).Text = Caso.Next(0, 5)
            Loop While Casella("Gol", Slot + 1).Text = Casella("Gol", Slot).Text
        End If
        If CInt(Casella("Gol", Slot).Text) > CInt(Casella("Gol", Slot + 1).Text) Then Return Slot
        Return Slot + 1
    End Function

    Private Sub Premiazione()
        Dim Vince As Integer = Vincente(13)
        Dim Numero As Integer = Casella("Label", Vince).Tag
        lblMessaggio.Text = Nazione(Numero) & " festeggia: " & Articolo(Numero) & Casella("Label", Vince).Text & " vince la Coppa"
        ' A line break after the last winner is dropped, so that the new one, which brings its own,
        ' follows it on the next line.
        Dim Percorso As String = My.Application.Info.DirectoryPath & "\Albo.txt"
        My.Computer.FileSystem.WriteAllText(Percorso, My.Computer.FileSystem.ReadAllText(Percorso).TrimEnd(ControlChars.Cr, ControlChars.Lf) & vbCrLf & Casella("Label", Vince).Text, False)
    End Sub

    ''' <summary>
    ''' The control of a slot by its name in the designer: Casella("Gol", 9) is Gol9.
    ''' </summary>
    Private Function Casella(ByVal Tipo As String, ByVal Slot As Integer) As Object
        Return Controls(Tipo & Slot)
    End Function

    ''' <summary>
    ''' The bracket hides while the match runs; the match form shows it again after setting the
    ''' next round's flag.
    ''' </summary>
    Private Sub btnPartita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPartita.Click
        Me.Hide()
        If ToQuarti Then
            frmQuarti.Show()
        ElseIf ToSemiFinale Then
            frmSemifinale.Show()
        Else
            frmFinale.Show()
        End If
    End Sub

    Private Sub btnAlbo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlbo.Click
        frmAlbo.ShowDialog()
    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        ' End terminates the whole application at once, as in the match forms.
        If MsgBox("Vuoi uscire dal gioco?", vbYesNo + vbQuestion) = vbYes Then End
    End Sub
End Class
