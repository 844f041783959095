' Runs a timed quarter-final quiz match between the two teams taken from frmTabellone. Each pair
' of statements the player answers moves the ball one step along a seven-position field, and
' reaching either end scores a goal. A one-shot kickoff timer hands over to TimerPrincipale, the
' match clock, and TimerMelina, the idle counter. PosizionePallone is the hub: it redraws the
' field, then either asks NuovaDomanda for the next pair or starts the goal celebration in
' TimerPallaAlCentro, which later restarts play. When the clock runs out, a tie switches to
' golden-goal mode, flagged by lblTempo showing "Golden gol", where the next goal ends the match;
' otherwise FinePartita shows the winner and writes the score back to frmTabellone.
Imports System.Media

Public Class frmQuarti

    ''' <summary>
    ''' Starts one above 180 because each tick decrements before displaying, so the first tick shows
    ''' 03:00 (180 \ 60 = 3, 180 Mod 60 = 0). The match ends on the tick that takes it below zero.
    ''' </summary>
    Dim Tempo As Integer = 180 + 1
    Dim Minuti As Integer = 3
    Dim Secondi As Integer = 0
    ''' <summary>
    ''' Ball position from 1 to 7, with 3 as kickoff. Reaching 7 is a goal for team 1 and reaching 1
    ''' a goal for team 2, so from kickoff team 1 needs four net correct answers and team 2 only two
    ''' net wrong ones.
    ''' </summary>
    Dim Posizione As Integer = 3
    ''' <summary>
    ''' Goal counts, mirrored into lblGol1 and lblGol2; the end-of-match checks compare those
    ''' labels, not these fields.
    ''' </summary>
    Dim Gol1 As Integer
    Dim Gol2 As Integer
    ''' <summary>
    ''' Ticks of the goal blink animation; it goes back to 0 on reaching 12.
    ''' </summary>
    Dim ContaPallaCentro As Integer = 0
    ''' <summary>
    ''' Which score label blinks during a goal celebration: 1 for team 1, 2 for team 2.
    ''' </summary>
    Dim Tabellone As Integer = 0
    ''' <summary>
    ''' Idle ticks since the last answer or goal; on the fifteenth tick the ball is pushed back one
    ''' step.
    ''' </summary>
    Dim Melina As Integer = 0



    Private Sub frmQuarti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Suono As New SoundPlayer(Application.StartupPath & "\Suoni\folla.wav")
        Suono.Play()

        Dim Imm1 As Bitmap
        Dim Dest1 As Rectangle
        Dim Sorg1 As Rectangle
        ' Copies the 72×72 top-left region of the board's team picture into a new bitmap, so this
        ' form shows its own image.
        Imm1 = New Bitmap(72, 72)
        Dim GID1 As Graphics = Graphics.FromImage(Imm1)
        Sorg1 = New Rectangle(0, 0, 72, 72)
        Dest1 = New Rectangle(0, 0, 72, 72)
        GID1.DrawImage(frmTabellone.PictureBox1.Image, Dest1, Sorg1, GraphicsUnit.Pixel)
        PicSquadra1.Image = Imm1
        Label1.Text = frmTabellone.Label1.Text
        ' The Tag is carried over because FinePartita passes Label2's Tag, as an integer, to
        ' Articolo.
        Label1.Tag = frmTabellone.Label1.Tag

        Dim Imm2 As Bitmap
        Dim Dest2 As Rectangle
        Dim Sorg2 As Rectangle
        Imm2 = New Bitmap(72, 72)
        Dim GID2 As Graphics = Graphics.FromImage(Imm2)
        Sorg2 = New Rectangle(0, 0, 72, 72)
        Dest2 = New Rectangle(0, 0, 72, 72)
        GID2.DrawImage(frmTabellone.PictureBox2.Image, Dest2, Sorg2, GraphicsUnit.Pixel)
        PicSquadra2.Image = Imm2
        Label2.Text = frmTabellone.Label2.Text
        Label2.Tag = frmTabellone.Label2.Tag

        lblDomanda.Text = "Quarti di finale: " & Label1.Text & " - " & Label2.Text
    End Sub

    Private Sub TimerFischioIniziale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFischioIniziale.Tick

        ' One-shot: disabling it first keeps the kickoff from repeating on later ticks.
        TimerFischioIniziale.Enabled = False
        TimerMelina.Enabled = True
        Dim Suono As New SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
        Suono.Play()

        btnInfo.Visible = True
        btnEsci.Visible = True

        PicCentroCampo.Visible = True

        TimerPrincipale.Enabled = True

        Call NuovaDomanda()

    End Sub

    Private Sub TimerPrincipale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPrincipale.Tick

        ' Decrement first, then split the value: for example, Tempo 125 gives 125 \ 60 = 2 and 125
        ' Mod 60 = 5, shown as 02:05.
        Tempo = Tempo - 1
        Minuti = Tempo \ 60
        Secondi = Tempo Mod 60

        lblTempo.Text = Format(Minuti, "00") & ":" & Format(Secondi, "00")
        ' At -1 the computed text has a negative seconds part, so it is overwritten with 00:00 and
        ' every timer is stopped.
        If Tempo < 0 Then
            lblTempo.Text = "00:00"
            Dim Suono As New SoundPlayer(Application.StartupPath & "\Suoni\fischiofinale.wav")
            ' PlaySync blocks the UI thread until the whistle ends, so the tie check and its
            ' message box come after it.
            Suono.PlaySync()

            TimerPrincipale.Enabled = False
            TimerFischioIniziale.Enabled = False
            TimerMelina.Enabled = False
            TimerPallaAlCentro.Enabled = False
            btnInfo.Visible = False
            PicCentroCampo.Visible = False
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            lblDomanda.BackColor = Color.LightGray
            lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
            lblDomanda.ForeColor = Color.Black
            lblDomanda.Height = 30
   
            'Controlo se è pareggio
            If lblGol1.Text = lblGol2.Text Then
                Dim Folla As New SoundPlayer(Application.StartupPath & "\Suoni\folla.wav")
                Folla.Play()
                Label1.BackColor = Color.Yellow
                Label2.BackColor = Color.Yellow
                lblTempo.BackColor = Color.Yellow
                lblDomanda.BackColor = Color.Yellow
                lblDomanda.Height = 30
                lblDomanda.Text = "Golden gol: passa il turno la squadra che segna per prima."
                Me.Update()
                MsgBox("La partita è finita in parità." & vbCrLf & "Si va ai tempi supplementari, con la regola del golden gol." & vbCrLf & "Passa il turno la squadra che segna un gol per prima.")
                Dim Fischio As New SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
                Fischio.Play()
                ' Back to kickoff. TimerPrincipale and TimerMelina stay off, so golden-goal play
                ' has neither a clock nor melina pushes and ends only through a goal.
                Posizione = 3
                Call PosizionePallone()
                PicCentroCampo.Visible = True
                ' This text is the golden-goal flag checked by FinePartita and TimerPallaAlCentro;
                ' changing it here breaks both checks.
                lblTempo.Text = "Golden gol"
                Call NuovaDomanda()
            Else
                Call FinePartita()
            End If
    
        End If

    End Sub

    Private Sub FinePartita()

        'Metto la vincente
        Dim Imm4 As Bitmap
        Dim Dest4 As Rectangle
        Dim Sorg4 As Rectangle
        Imm4 = New Bitmap(72, 72)
        Dim GID4 As Graphics = Graphics.FromImage(Imm4)
        Sorg4 = New Rectangle(0, 0, 72, 72)
        Dest4 = New Rectangle(0, 0, 72, 72)

        btnRisposta1.Visible = False
        btnRisposta2.Visible = False

        lblDomanda.BackColor = Color.Yellow
        lblDomanda.Top = 505
        lblDomanda.Height = 52
        lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
        lblDomanda.ForeColor = Color.Black

        ' The Else branch covers every result where team 1 did not score more. Callers reach here
        ' only with unequal scores: either a normal-time result that is not a tie, or a tie broken
        ' by one golden goal.
        If CInt(lblGol1.Text) > CInt(lblGol2.Text) Then
            lblDomanda.Text = "Complimenti: la tua squadra passa il turno." & vbCrLf & "Premi questo pulsante per aggiornare il tabellone:"
            GID4.DrawImage(PicSquadra1.Image, Dest4, Sorg4, GraphicsUnit.Pixel)
        Else
            ' Set only when team 1 is knocked out.
            Eliminazione = True
            lblDomanda.Text = "Passa il turno " & Articolo(CInt(Label2.Tag)) & Label2.Text & "." & vbCrLf & "Premi il pulsante qui a destra per aggiornare il tabellone:"
            GID4.DrawImage(PicSquadra2.Image, Dest4, Sorg4, GraphicsUnit.Pixel)
        End If
        PicVincente.Image = Imm4
        PicVincente.Visible = True

        btnTabellone.Visible = True

        ' Writes the final score back to the board before btnTabellone shows it again.
        frmTabellone.Gol1.Text = Me.lblGol1.Text
        frmTabellone.Gol2.Text = lblGol2.Text

        ' In golden-goal mode the deciding goal already played applause in PosizionePallone.
        If lblTempo.Text = "Golden gol" Then
            'Se è un golden gol non aggiungo gli applausi
            Exit Sub
        Else

            Dim rotazione As Integer = 0
            Dim Random As New Random
            Randomize()
            ' Random.Next excludes its upper bound, so rotazione falls between 2 and 5.
            rotazione = Random.Next(2, 6)

            Select Case rotazione
                Case 1
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
                    App.Play()
                Case 2
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso2.wav")
                    App.Play()
                Case 3
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso3.wav")
                    App.Play()
                Case 4
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso4.wav")
                    App.Play()
                Case 5
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso5.wav")
                    App.Play()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Both timers pause while the dialog is open, so the clock and melina count do not run. They
    ''' restart only if they were running: not during a goal celebration, in golden-goal time or
    ''' after the end.
    ''' </summary>
    Private Sub btnEsci_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        Dim InGioco As Boolean = TimerPrincipale.Enabled
        TimerPrincipale.Enabled = False
        TimerMelina.Enabled = False
        If MsgBox("Vuoi uscire dal gioco?", vbYesNo + vbQuestion) = vbYes Then End
        If InGioco Then
            TimerPrincipale.Enabled = True
            TimerMelina.Enabled = True
        End If
    End Sub

    Private Sub btnTabellone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTabellone.Click
        ' Stage flags for the board; after the quarter-final only ToSemiFinale is True.
        ToQuarti = False
        ToSemiFinale = True
        ToFinale = False
        ToPremiazione = False
        ProvieneDaAlbo = False
        frmTabellone.Show()
        Me.Close()
    End Sub

    Private Sub NuovaDomanda()
        lblDomanda.Text = "Clicca la frase vera"
        btnRisposta1.Tag = ""
        btnRisposta2.Tag = ""
        Dim Estratta As Integer = 0
        Dim Random As New Random
        Randomize()

Ricerca1:
        ' The upper bound is exclusive, so any index from 0 to NumeroDomande can be drawn.
        Estratta = Random.Next(0, NumeroDomande + 1)
        ' Redraws until it hits an unmarked index. The loop ends only while some question remains
        ' unused, so the question pool must not run out during the match.
        If DomandaSorteggiata(Estratta) Then GoTo Ricerca1
        DomandaSorteggiata(Estratta) = True
        ' A Risposta of "1" marks a true statement, tagged "si"; any other value is tagged "no".
        If Risposta(Estratta) = "1" Then
            btnRisposta1.Tag = "si"
        Else
            btnRisposta1.Tag = "no"
        End If
        btnRisposta1.Text = Domanda(Estratta)


Ricerca2:
        Estratta = Random.Next(0, NumeroDomande + 1)
        If DomandaSorteggiata(Estratta) Then GoTo Ricerca2
        DomandaSorteggiata(Estratta) = True
        If Risposta(Estratta) = "1" Then
            btnRisposta2.Tag = "si"
        Else
            btnRisposta2.Tag = "no"
        End If

        ' The second draw repeats until the two tags differ, giving exactly one true and one false
        ' statement. Each rejected draw was already marked above, so it is used up for the rest
        ' of the game.
        If btnRisposta1.Tag = btnRisposta2.Tag Then GoTo Ricerca2

        btnRisposta2.Text = Domanda(Estratta)

        ' The click and melina handlers hide these buttons; showing them only now keeps a
        ' half-built pair from being clicked.
        btnRisposta1.Visible = True
        btnRisposta2.Visible = True

    End Sub

    Private Sub btnRisposta1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRisposta2.Click, btnRisposta1.Click
        ' Hiding both buttons at once stops a second click on the same pair from moving the ball
        ' twice.
        btnRisposta1.Text = ""
        btnRisposta2.Text = ""
        btnRisposta1.Visible = False
        btnRisposta2.Visible = False
        Dim Suono As New SoundPlayer(Application.StartupPath & "\Suoni\colpo.wav")
        Suono.Play()
        ' Any answer resets the idle count, so melina only counts time without a reply.
        Melina = 0
        ' One handler serves both buttons. sender is the clicked one, and its tag, read
        ' late-bound, decides the direction of the step.
        If sender.tag = "si" Then
            Posizione = Posizione + 1
        End If
        If sender.tag = "no" Then
            Posizione = Posizione - 1
        End If
        Call PosizionePallone()
    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        Dim InGioco As Boolean = TimerPrincipale.Enabled
        TimerPrincipale.Enabled = False
        TimerMelina.Enabled = False
        MsgBox("Rispondi alla richiesta in basso." & vbCrLf & "Se rispondi esattamente porti la palla avanti, sino a fare gol." & vbCrLf & "La partita dura tre minuti." & vbCrLf & "In caso di parità, la partita continua sino a quando una delle due squadre fa un golden gol." & vbCrLf & "Se sei in vantaggio, attenzione a non perdere troppo tempo, perchè dopo 15 secondi di melina la palla passa alla squadra avversaria.", vbInformation)
        If InGioco Then
            TimerPrincipale.Enabled = True
            TimerMelina.Enabled = True
        End If
    End Sub

    Private Sub PosizionePallone()
        Dim Imm3 As Bitmap
        Dim Dest3 As Rectangle
        Dim Sorg3 As Rectangle
        Imm3 = New Bitmap(500, 250)
        Dim GID3 As Graphics = Graphics.FromImage(Imm3)
        Sorg3 = New Rectangle(0, 0, 500, 250)
        Dest3 = New Rectangle(0, 0, 500, 250)
        ' Field background first, then the overlay for the ball's position; a value outside 1–7
        ' would leave only the background. Positions 1 and 7 are drawn before the goal check
        ' below.
        GID3.DrawImage(My.Resources.SfondoPartita2, Dest3, Sorg3, GraphicsUnit.Pixel)
        Select Case Posizione
            Case 1
                GID3.DrawImage(My.Resources.Sfondo1, Dest3, Sorg3, GraphicsUnit.Pixel)
            Case 2
                GID3.DrawImage(My.Resources.Sfondo2, Dest3, Sorg3, GraphicsUnit.Pixel)
            Case 3
                GID3.DrawImage(My.Resources.Sfondo3, Dest3, Sorg3, GraphicsUnit.Pixel)
            Case 4
                GID3.DrawImage(My.Resources.Sfondo4, Dest3, Sorg3, GraphicsUnit.Pixel)
            Case 5
                GID3.DrawImage(My.Resources.Sfondo5, Dest3, Sorg3, GraphicsUnit.Pixel)
            Case 6
                GID3.DrawImage(My.Resources.Sfondo6, Dest3, Sorg3, GraphicsUnit.Pixel)
            Case 7
                GID3.DrawImage(My.Resources.Sfondo7, Dest3, Sorg3, GraphicsUnit.Pixel)
        End Select
        GID3.Dispose()
        ' The old image is disposed only after the new one is assigned, so the PictureBox never
        ' holds a disposed bitmap. This needs PicCentroCampo to already have an image.
        Dim Vecchia As Image = PicCentroCampo.Image
        PicCentroCampo.Image = Imm3
        Vecchia.Dispose()
        ' Below 2 means the ball reached position 1, a goal for team 2. Both timers stop so the
        ' celebration takes no match time.
        If Posizione < 2 Then
            TimerMelina.Enabled = False
            Melina = 0
            TimerPrincipale.Enabled = False
            Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
            App.Play()
            Gol2 = Gol2 + 1
            lblGol2.Text = Gol2
            ' Kickoff position for the restart; TimerPallaAlCentro later redraws the field to
            ' match.
            Posizione = 3
            lblDomanda.Top = 380
            lblDomanda.Height = 238
            lblDomanda.BackColor = Color.Transparent
            lblDomanda.ForeColor = Color.Yellow
            lblDomanda.Font = New Font("Arial", 144, FontStyle.Bold)
            lblDomanda.Text = "GOL!"
            ' Tells TimerPallaAlCentro to blink lblGol2.
            Tabellone = 2
            TimerPallaAlCentro.Enabled = True

        ElseIf Posizione > 6 Then
            TimerMelina.Enabled = False
            Melina = 0
            TimerPrincipale.Enabled = False

            Dim rotazione As Integer = 0
            Dim Random As New Random
            Randomize()
            rotazione = Random.Next(2, 6)

            Select Case rotazione
                Case 1
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
                    App.Play()
                Case 2
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso2.wav")
                    App.Play()
                Case 3
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso3.wav")
                    App.Play()
                Case 4
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso4.wav")
                    App.Play()
                Case 5
                    Dim App As New SoundPlayer(Application.StartupPath & "\Suoni\applauso5.wav")
                    App.Play()
            End Select
            Gol1 = Gol1 + 1
            lblGol1.Text = Gol1
            Posizione = 3
            lblDomanda.Top = 380
            lblDomanda.Height = 238
            lblDomanda.BackColor = Color.Transparent
            lblDomanda.ForeColor = Color.Yellow
            lblDomanda.Font = New Font("Arial", 144, FontStyle.Bold)
            lblDomanda.Text = "GOL!"
            ' Tells TimerPallaAlCentro to blink lblGol1.
            Tabellone = 1
            TimerPallaAlCentro.Enabled = True
        Else
            ' No goal: play continues with a fresh pair.
            Call NuovaDomanda()
        End If
    End Sub

    Private Sub TimerPallaAlCentro_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPallaAlCentro.Tick
        ContaPallaCentro = ContaPallaCentro + 1

        ' Each tick swaps the big label between red and yellow, while the scoring side's goal
        ' label blinks between gray and yellow in step.
        If lblDomanda.ForeColor = Color.Red Then
            lblDomanda.ForeColor = Color.Yellow
            If Tabellone = 1 Then lblGol1.ForeColor = Color.Gray
            If Tabellone = 2 Then lblGol2.ForeColor = Color.Gray
        Else
            lblDomanda.ForeColor = Color.Red
            If Tabellone = 1 Then lblGol1.ForeColor = Color.Yellow
            If Tabellone = 2 Then lblGol2.ForeColor = Color.Yellow
        End If

        ' Twelve ticks make six red/yellow cycles; resetting the counter lets the next goal blink
        ' again.
        If ContaPallaCentro = 12 Then
            ContaPallaCentro = 0
            TimerPallaAlCentro.Enabled = False
            lblGol1.ForeColor = Color.Yellow
            lblGol2.ForeColor = Color.Yellow
            ' A golden goal ends the match here instead of restarting play.
            If lblTempo.Text = "Golden gol" Then
                Call FinePartita()
                Exit Sub
            End If
            Dim Imm1 As Bitmap
            Dim Dest1 As Rectangle
            Dim Sorg1 As Rectangle
            Imm1 = New Bitmap(500, 250)
            Dim GID1 As Graphics = Graphics.FromImage(Imm1)
            Sorg1 = New Rectangle(0, 0, 500, 250)
            Dest1 = New Rectangle(0, 0, 500, 250)
            ' Redraws the field with the centre overlay, matching Posizione reset to 3 when the
            ' goal was scored.
            GID1.DrawImage(My.Resources.Sfondo3, Dest1, Sorg1, GraphicsUnit.Pixel)
            PicCentroCampo.Image = Imm1
            Dim Suono As New SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
            Suono.Play()

            lblDomanda.BackColor = Color.LightGray
            lblDomanda.Top = 505
            lblDomanda.Height = 30
            lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
            lblDomanda.ForeColor = Color.Black
            ' The clock and the melina count resume only now, so the celebration takes no match
            ' time.
            TimerMelina.Enabled = True
            TimerPrincipale.Enabled = True
            Call NuovaDomanda()
        End If

    End Sub

    Private Sub TimerMelina_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMelina.Tick
        Melina = Melina + 1
        ' Above 14 means the fifteenth idle tick. The ball goes one step toward position 1, so
        ' from position 2 this gives team 2 a goal.
        If Melina > 14 Then
            Dim Suono As New SoundPlayer(Application.StartupPath & "\Suoni\colpo.wav")
            Suono.Play()
            Melina = 0
            Posizione = Posizione - 1
            ' As after a click, the set goes away; a goal would otherwise leave it clickable.
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            Call PosizionePallone()
        End If
    End Sub
End Class
