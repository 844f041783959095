' Runs one semifinal of the quiz-football game. The two teams' flags and names are copied from
' frmTabellone, then a one-shot start timer launches a three-minute match in which each round
' shows four statements, exactly two of them true. Clicking both true ones moves the ball one step
' toward the opponent's goal, while clicking a false one or idling too long moves it one step
' back. PosizionePallone redraws the field and decides whether a goal was scored; a goal pauses
' play while TimerPallaAlCentro flashes the score, then play restarts from the centre. A tie at
' time-up switches to golden-goal play, and FinePartita shows the winner and writes the score back
' to frmTabellone.
Imports System.Resources
Imports System.Drawing.Imaging

Public Class frmSemifinale
    ''' <summary>
    ''' Remaining match time in timer ticks. The extra 1 is used up by the first TimerPrincipale
    ''' tick, so the clock first reads 03:00 rather than 02:59.
    ''' </summary>
    Dim Tempo As Integer = 180 + 1
    Dim Minuti As Integer = 3, Secondi As Integer = 0
    ''' <summary>
    ''' Ball position on a seven-step field, 1 to 7, starting at 3. PosizionePallone treats 1 as a
    ''' goal for the opponent and 7 as a goal for the player, so from the start the player needs
    ''' four correct rounds while two mistakes concede a goal.
    ''' </summary>
    Dim Posizione As Integer = 3
    Dim Gol1 As Integer
    Dim Gol2 As Integer
    ''' <summary>
    ''' Counts flashes of the goal celebration; TimerPallaAlCentro ends the celebration at 12 and
    ''' resets this to 0.
    ''' </summary>
    Dim ContaPallaCentro As Integer = 0
    ''' <summary>
    ''' Which score label flashes during a goal celebration: 1 for lblGol1, 2 for lblGol2.
    ''' </summary>
    Dim Tabellone As Integer = 0
    ''' <summary>
    ''' Ticks since the last answer click or goal; TimerMelina gives the ball away once this passes
    ''' 14.
    ''' </summary>
    Dim Melina As Integer = 0
    ''' <summary>
    ''' Correct statements clicked in the current round; reset by NuovaDomanda and by each goal.
    ''' </summary>
    Dim Clic As Integer = 0
    ''' <summary>
    ''' Used only while NuovaDomanda deals a round: each true statement adds 1 and each false one
    ''' adds 2, so the sum tells how many of each are already on the buttons.
    ''' </summary>
    Dim SommaTagRisposte As Integer = 0

    Private Sub frmSemifinale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\folla.wav")
        Colpo.Play()

        'RICHIAMO QUI LE BANDIERE E I NOMI DELLE SQUADRE DAL TABELLONE 
        '=================================================================
        'BANDIERA 1
        Dim ImmagineNew1 As New Bitmap(72, 72)
        ' Draws the first team's 72x72 flag from the board form into a new bitmap, so PicSquadra1
        ' gets its own image object.
        Dim Grafici1 As Graphics = Graphics.FromImage(ImmagineNew1)
        Dim rett_src1 As Rectangle = New Rectangle(0, 0, 72, 72)
        Dim rett_dst1 As Rectangle = New Rectangle(0, 0, 72, 72)
        Grafici1.DrawImage(frmTabellone.PictureBox9.Image, rett_dst1, rett_src1, GraphicsUnit.Pixel)
        PicSquadra1.Image = ImmagineNew1
        Label1.Text = frmTabellone.Label9.Text
        Label1.Tag = frmTabellone.Label9.Tag

        'BANDIERA 2
        Dim ImmagineNew2 As New Bitmap(72, 72)
        Dim Grafici2 As Graphics = Graphics.FromImage(ImmagineNew2)
        Dim rett_src2 As Rectangle = New Rectangle(0, 0, 72, 72)
        Dim rett_dst2 As Rectangle = New Rectangle(0, 0, 72, 72)
        Grafici2.DrawImage(frmTabellone.PictureBox10.Image, rett_dst2, rett_src2, GraphicsUnit.Pixel)
        PicSquadra2.Image = ImmagineNew2
        Label2.Text = frmTabellone.Label10.Text
        ' The Tag is carried over as well, because FinePartita converts Label2's Tag to an integer
        ' for Articolo when announcing the opponent.
        Label2.Tag = frmTabellone.Label10.Tag

        lblDomanda.Text = "Semifinale: " & Label1.Text & " - " & Label2.Text


    End Sub

    Private Sub TimerFischioIniziale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFischioIniziale.Tick
        ' One-shot: the timer disables itself on its first tick, starts both the clock and the
        ' idle timer, then deals the first round.
        TimerFischioIniziale.Enabled = False
        TimerMelina.Enabled = True

        Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
        Colpo.Play()

        btnInfo.Visible = True
        btnEsci.Visible = True
        PicCentroCampo.Visible = True

        TimerPrincipale.Enabled = True
        NuovaDomanda()

    End Sub

    Private Sub TimerPrincipale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPrincipale.Tick

        ' Counts down and splits the time with integer division and Mod, so Tempo 125 shows 02:05.
        ' At Tempo -1, \ gives 0 and Mod gives -1, so the text would read 00:-01; the branch below
        ' overwrites it with 00:00. Time therefore runs out on the tick after 00:00 was shown.
        Tempo = Tempo - 1
        Minuti = Tempo \ 60
        Secondi = Tempo Mod 60
        lblTempo.Text = Format(Minuti, "00") & ":" & Format(Secondi, "00")

        If Tempo < 0 Then

            lblTempo.Text = "00:00"
            'Segnala la fine della partita
            Dim Suono As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischiofinale.wav")
            ' PlaySync blocks until the final whistle has finished, so nothing below runs before
            ' it ends.
            Suono.PlaySync()

            TimerPrincipale.Enabled = False
            TimerFischioIniziale.Enabled = False
            TimerMelina.Enabled = False
            TimerPallaAlCentro.Enabled = False

            btnInfo.Visible = False
            PicCentroCampo.Visible = False
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            btnRisposta3.Visible = False
            btnRisposta4.Visible = False
            lblDomanda.BackColor = Color.LightGray
            lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
            lblDomanda.ForeColor = Color.Black
            lblDomanda.Height = 52

            ' The scores are compared as label text; equal strings mean a tie.
            If lblGol1.Text = lblGol2.Text Then

                'GOLDEN GOL
                '=============================================================================================================
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\folla.wav")
                Colpo.Play()
                Label1.BackColor = Color.Yellow
                Label2.BackColor = Color.Yellow
                lblTempo.BackColor = Color.Yellow
                lblDomanda.BackColor = Color.Yellow
                lblDomanda.Height = 30
                Me.Update()

                lblDomanda.Text = "Golden gol: va in finale la squadra che segna per prima."
                MsgBox("La partita è finita in parità." _
                   & vbCrLf & "Si va ai tempi supplementari, con la regola del golden gol." _
                   & vbCrLf & "Passa il turno la squadra che segna un gol per prima.")
                Dim Colpo2 As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
                Colpo2.Play()

                ' Golden goal restarts from the centre but leaves TimerPrincipale and TimerMelina
                ' off, so the clock stops and idling gives nothing away. The label text Golden gol
                ' is what TimerPallaAlCentro and FinePartita test to end the match at the next
                ' goal.
                Posizione = 3
                PosizionePallone()
                PicCentroCampo.Visible = True
                lblTempo.Text = "Golden gol"
                NuovaDomanda()

            Else

                FinePartita()
            End If

        End If

    End Sub

    ''' <summary>
    ''' Shows the winner's flag and a message, reveals the button that returns to the board, and
    ''' writes both scores into frmTabellone's Gol9 and Gol10. The shown callers reach it only with
    ''' unequal scores, at time-up or after a golden goal, so the Else branch means the opponent
    ''' won; that branch also sets Eliminazione.
    ''' </summary>
    Private Sub FinePartita()

        'BANDIERA VINCENTE
        Dim ImmagineNew3 As New Bitmap(72, 72)
        Dim Grafici3 As Graphics = Graphics.FromImage(ImmagineNew3)
        Dim rett_src3 As Rectangle = New Rectangle(0, 0, 72, 72)
        Dim rett_dst3 As Rectangle = New Rectangle(0, 0, 72, 72)
        btnRisposta1.Visible = False
        btnRisposta2.Visible = False

        lblDomanda.BackColor = Color.Yellow
        lblDomanda.Top = 480
        lblDomanda.Height = 52
        lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
        lblDomanda.ForeColor = Color.Black

        If CInt(lblGol1.Text) > CInt(lblGol2.Text) Then
            lblDomanda.Text = "Complimenti: la tua squadra va in finale." _
                & vbCrLf & "Premi il pulsante qui a destra per aggiornare il tabellone:"
            Grafici3.DrawImage(PicSquadra1.Image, rett_dst3, rett_src3, GraphicsUnit.Pixel)

        Else
            Eliminazione = True
            lblDomanda.Text = "Va in finale " & Articolo(CInt(Label2.Tag)) & Label2.Text & "." _
                & vbCrLf & "Premi il pulsante qui a destra per aggiornare il tabellone:"
            Grafici3.DrawImage(PicSquadra2.Image, rett_dst3, rett_src3, GraphicsUnit.Pixel)
        End If

        PicVincente.Image = ImmagineNew3
        PicVincente.Visible = True
        btnTabellone.Visible = True

        frmTabellone.Gol9.Text = lblGol1.Text
        frmTabellone.Gol10.Text = lblGol2.Text


        ' After a golden goal, the goal celebration has already played applause, so none is added
        ' here.
        If lblTempo.Text = "Golden gol" Then

        Else
            'APPLAUSO
            '=============================================================================================================

            Dim NumeroCasuale As Integer
            NumeroCasuale = 0
            Dim GeneraCasuali As New Random()
            Randomize()
            ' Next(2, 6) returns 2 to 5, so one of applauso2 to applauso5 plays and the applauso1
            ' branch is never taken from here.
            NumeroCasuale = GeneraCasuali.Next(2, 6)
            If NumeroCasuale = 1 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 2 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso2.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 3 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso3.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 4 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso4.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 5 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso5.wav")
                Colpo.Play()
            End If

        End If

    End Sub

    Private Sub btnEsci_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        Dim InGioco As Boolean = TimerPrincipale.Enabled
        ' Both timers are paused while the dialog is open.
        TimerPrincipale.Enabled = False
        TimerMelina.Enabled = False

        Select Case MsgBox("Vuoi uscire dal gioco?", vbQuestion + vbYesNo)

            ' Yes ends the whole application at once, not just this form.
            Case vbYes
                End

            Case Else


        End Select
        ' Only a running match restarts: not a goal celebration, golden-goal time or the end.
        If InGioco Then
            TimerPrincipale.Enabled = True
            TimerMelina.Enabled = True
        End If
    End Sub

    Private Sub btnTabellone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTabellone.Click

        ' Sets the shared stage flags so that only ToFinale is true before the board form is shown
        ' again; this form then closes.
        ToQuarti = False
        ToSemiFinale = False
        ToFinale = True
        ToPremiazione = False
        ProvieneDaAlbo = False
        frmTabellone.Show()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Deals four statements whose indices are not yet marked in DomandaSorteggiata and marks each
    ''' one. It arranges exactly two true statements (Risposta "1", tag si) and two false ones
    ''' (Risposta "2", tag no). Indices run from 0 to NumeroDomande inclusive because Next excludes
    ''' its upper bound.
    ''' </summary>
    Private Sub NuovaDomanda()

        lblDomanda.Text = "Clicca le due frasi vere"
        btnRisposta1.Tag = ""
        btnRisposta2.Tag = ""
        btnRisposta3.Tag = ""
        btnRisposta4.Tag = ""

        Dim NumeroCasuale As Integer = 0
        ' Clearing Clic here means a half-answered round never carries over into the next one.
        Clic = 0
        SommaTagRisposte = 0

        '==============================
        'BTN1
        Dim GeneraCasuali As New Random()
        ' Redraws until an unmarked index comes up; marking it right after keeps later draws from
        ' repeating it.
        Do
            Randomize()
            NumeroCasuale = GeneraCasuali.Next(0, NumeroDomande + 1)
        Loop Until DomandaSorteggiata(NumeroCasuale) = False
        DomandaSorteggiata(NumeroCasuale) = True
        If Risposta(NumeroCasuale) = "1" Then
            btnRisposta1.Tag = "si"
            SommaTagRisposte = 1
        ElseIf Risposta(NumeroCasuale) = "2" Then
            btnRisposta1.Tag = "no"
            SommaTagRisposte = 2
        End If
        btnRisposta1.Text = Domanda(NumeroCasuale)


        '==============================
        'BTN2
        Do
            Randomize()
            NumeroCasuale = GeneraCasuali.Next(0, NumeroDomande + 1)
        Loop Until DomandaSorteggiata(NumeroCasuale) = False
        DomandaSorteggiata(NumeroCasuale) = True
        If Risposta(NumeroCasuale) = "1" Then
            btnRisposta2.Tag = "si"
            SommaTagRisposte = SommaTagRisposte + 1
        ElseIf Risposta(NumeroCasuale) = "2" Then
            btnRisposta2.Tag = "no"
            SommaTagRisposte = SommaTagRisposte + 2
        End If
        btnRisposta2.Text = Domanda(NumeroCasuale)
Ricerca3:
        '==============================
        'BTN3
        Do
            Randomize()
            NumeroCasuale = GeneraCasuali.Next(0, NumeroDomande + 1)
        Loop Until DomandaSorteggiata(NumeroCasuale) = False

        DomandaSorteggiata(NumeroCasuale) = True
        Debug.WriteLine(NumeroCasuale)

        If Risposta(NumeroCasuale) = "1" Then
            btnRisposta3.Tag = "si"
            ' After two statements, SommaTagRisposte is 2 (two true), 3 (one of each) or 4 (two
            ' false). A third true on top of two true, or a third false on top of two false, is
            ' rejected and redrawn, and the rejected index stays marked as used. After this button
            ' the sum is therefore 4 (two true, one false) or 5 (one true, two false).
            If SommaTagRisposte = 2 Then
                GoTo Ricerca3
            End If
            SommaTagRisposte = SommaTagRisposte + 1
        ElseIf Risposta(NumeroCasuale) = "2" Then
            btnRisposta3.Tag = "no"
            If SommaTagRisposte = 4 Then
                GoTo Ricerca3
            End If
            SommaTagRisposte = SommaTagRisposte + 2
        End If

        btnRisposta3.Text = Domanda(NumeroCasuale)

        '==============================
        'BTN4
Ricerca4:
        Do
            Randomize()
            NumeroCasuale = GeneraCasuali.Next(0, NumeroDomande + 1)
        Loop Until DomandaSorteggiata(NumeroCasuale) = False

        DomandaSorteggiata(NumeroCasuale) = True

        ' The fourth statement completes two of each: at 4 a true one is redrawn and at 5 a false
        ' one. For example, true, true, false leaves 4, so only a false statement is accepted
        ' here.
        If Risposta(NumeroCasuale) = "1" Then
            btnRisposta4.Tag = "si"
            If SommaTagRisposte = 4 Then
                GoTo Ricerca4
            End If

        ElseIf Risposta(NumeroCasuale) = "2" Then
            btnRisposta4.Tag = "no"
            If SommaTagRisposte = 5 Then
                GoTo Ricerca4
            End If
        End If
        btnRisposta4.Text = Domanda(NumeroCasuale)

        ' All four buttons are shown only after every tag and text has been set.
        btnRisposta1.Visible = True
        btnRisposta2.Visible = True
        btnRisposta3.Visible = True
        btnRisposta4.Visible = True

    End Sub
    ''' <summary>
    ''' Shared by all four answer buttons; sender is used late-bound for its Text, Visible and Tag.
    ''' Each click hides the chosen button, so the same true statement cannot be counted twice, and
    ''' each click resets the idle count.
    ''' </summary>
    Private Sub btnRisposta1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRisposta1.Click, btnRisposta3.Click, btnRisposta4.Click, btnRisposta2.Click
        sender.Text = ""
        sender.Visible = False
        Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\colpo.wav")
        Colpo.Play()
        Melina = 0
        ' One false click ends the round at once: the ball moves back a step, and PosizionePallone
        ' either scores for the opponent or deals a new round.
        If sender.tag = "no" Then
            Posizione = Posizione - 1
            Clic = 0
            btnRisposta1.Text = ""
            btnRisposta2.Text = ""
            btnRisposta3.Text = ""
            btnRisposta4.Text = ""
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            btnRisposta3.Visible = False
            btnRisposta4.Visible = False

            PosizionePallone()
            Exit Sub
        End If

        Clic = Clic + 1

        ' The second correct click moves the ball forward, so a round needs both of its true
        ' statements.
        If Clic = 2 Then
            Clic = 0
            Posizione = Posizione + 1
            btnRisposta1.Text = ""
            btnRisposta2.Text = ""
            btnRisposta3.Text = ""
            btnRisposta4.Text = ""
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            btnRisposta3.Visible = False
            btnRisposta4.Visible = False

            PosizionePallone()
            Exit Sub
        End If

    End Sub

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        ' Pauses while the rules are shown and resumes only if the clock was running, as btnEsci
        ' does.
        Dim InGioco As Boolean = TimerPrincipale.Enabled
        TimerPrincipale.Enabled = False
        TimerMelina.Enabled = False
        MsgBox("Rispondi alla richiesta in basso." _
                & vbCrLf & "Se rispondi esattamente porti la palla avanti, sino a fare gol." _
                & vbCrLf & "La partita dura tre minuti." _
                & vbCrLf & "In caso di parità, la partita continua sino a quando una delle due squadre fa un golden gol." _
                & vbCrLf & "Attenzione a non perdere troppo tempo, perchè dopo 15 secondi di melina la palla passa alla squadra avversaria.", MsgBoxStyle.Information)
        If InGioco Then
            TimerPrincipale.Enabled = True
            TimerMelina.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Repaints the field for the current Posizione and then acts on it: at 1 the opponent scores,
    ''' at 7 the player scores, and otherwise a new round is dealt. The empty field is drawn first,
    ''' so a value outside 1 to 7 shows only that.
    ''' </summary>
    Private Sub PosizionePallone()

        Dim ImmagineNew22 As New Bitmap(500, 250)
        Dim Grafici22 As Graphics = Graphics.FromImage(ImmagineNew22)
        Dim rett_src22 As Rectangle = New Rectangle(0, 0, 500, 250)
        Dim rett_dst22 As Rectangle = New Rectangle(0, 0, 500, 250)

        'Pulisce il campo di gioco
        Grafici22.DrawImage(My.Resources.SfondoPartita2, rett_dst22, rett_src22, GraphicsUnit.Pixel)

        Select Case Posizione
            Case 1
                Grafici22.DrawImage(My.Resources.Sfondo1, rett_dst22, rett_src22, GraphicsUnit.Pixel)
            Case 2
                Grafici22.DrawImage(My.Resources.Sfondo2, rett_dst22, rett_src22, GraphicsUnit.Pixel)
            Case 3
                Grafici22.DrawImage(My.Resources.Sfondo3, rett_dst22, rett_src22, GraphicsUnit.Pixel)
            Case 4
                Grafici22.DrawImage(My.Resources.Sfondo4, rett_dst22, rett_src22, GraphicsUnit.Pixel)
            Case 5
                Grafici22.DrawImage(My.Resources.Sfondo5, rett_dst22, rett_src22, GraphicsUnit.Pixel)
            Case 6
                Grafici22.DrawImage(My.Resources.Sfondo6, rett_dst22, rett_src22, GraphicsUnit.Pixel)
            Case 7
                Grafici22.DrawImage(My.Resources.Sfondo7, rett_dst22, rett_src22, GraphicsUnit.Pixel)
        End Select

        Grafici22.Dispose()
        ' The new bitmap is installed before the previous one is disposed, so the PictureBox is
        ' never left holding a disposed image.
        Dim Vecchia As Image = PicCentroCampo.Image
        PicCentroCampo.Image = ImmagineNew22
        Vecchia.Dispose()

        '===============================
        'GOL
        '===============================
        '
        'SEGNALE GOL PER GIOCATORE 2
        If Posizione < 2 Then
            ' Opponent goal: the clock and idle timers stop during the celebration, Posizione
            ' resets to 3 for the restart, lblDomanda becomes a large GOL! banner, and
            ' TimerPallaAlCentro takes over. The field keeps showing the ball at the goal until
            ' that timer redraws the centre.
            TimerMelina.Enabled = False
            Melina = 0
            Clic = 0
            TimerPrincipale.Enabled = False
            Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
            Colpo.Play()
            Gol2 = Gol2 + 1
            lblGol2.Text = Gol2
            Posizione = 3
            lblDomanda.Top = 380
            lblDomanda.Height = 238
            lblDomanda.BackColor = Color.Transparent
            lblDomanda.ForeColor = Color.Yellow
            lblDomanda.Font = New Font("Arial", 144, FontStyle.Bold)
            lblDomanda.Text = "GOL!"
            Tabellone = 2
            TimerPallaAlCentro.Enabled = True

        ElseIf Posizione > 6 Then
            'SEGNALE GOL PER GIOCATORE 1
            TimerMelina.Enabled = False
            ' Player goal: the same pause and celebration as above, with a random applause and
            ' lblGol1 flashing.
            Melina = 0
            Clic = 0
            TimerPrincipale.Enabled = False

            'APPLAUSO
            '=============================================================================================================

            Dim NumeroCasuale As Integer
            NumeroCasuale = 0
            Dim GeneraCasuali As New Random()
            Randomize()
            ' Next(2, 6) gives 2 to 5, so applauso1 is heard only on an opponent's goal.
            NumeroCasuale = GeneraCasuali.Next(2, 6)
            If NumeroCasuale = 1 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 2 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso2.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 3 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso3.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 4 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso4.wav")
                Colpo.Play()
            ElseIf NumeroCasuale = 5 Then
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso5.wav")
                Colpo.Play()
            End If

            Gol1 = Gol1 + 1
            lblGol1.Text = Gol1
            Posizione = 3
            lblDomanda.Top = 380
            lblDomanda.Height = 238
            lblDomanda.BackColor = Color.Transparent
            lblDomanda.ForeColor = Color.Yellow
            lblDomanda.Font = New Font("Arial", 144, FontStyle.Bold)
            lblDomanda.Text = "GOL!"
            Tabellone = 1
            TimerPallaAlCentro.Enabled = True
        Else
            ' No goal: the ball has moved one step and play continues with a fresh round, which
            ' also resets Clic.
            NuovaDomanda()
        End If

    End Sub
    ''' <summary>
    ''' Flashes the GOL! banner and the scorer's score. The banner starts yellow, so the first tick
    ''' turns it red and each later tick swaps the colours. After 12 ticks (six red/yellow cycles),
    ''' both scores go back to yellow. In golden-goal play this ends the match; otherwise the centre
    ''' image is redrawn, the question label is restored and play resumes.
    ''' </summary>
    Private Sub TimerPallaAlCentro_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPallaAlCentro.Tick
        ContaPallaCentro = ContaPallaCentro + 1

        If lblDomanda.ForeColor = Color.Red Then
            lblDomanda.ForeColor = Color.Yellow
            If Tabellone = 1 Then lblGol1.ForeColor = Color.Gray
            If Tabellone = 2 Then lblGol2.ForeColor = Color.Gray

        Else
            lblDomanda.ForeColor = Color.Red
            If Tabellone = 1 Then lblGol1.ForeColor = Color.Yellow
            If Tabellone = 2 Then lblGol2.ForeColor = Color.Yellow
        End If

        If ContaPallaCentro = 12 Then
            ContaPallaCentro = 0
            TimerPallaAlCentro.Enabled = False
            lblGol1.ForeColor = Color.Yellow
            lblGol2.ForeColor = Color.Yellow

            If lblTempo.Text = "Golden gol" Then
                FinePartita()
            Else

                Dim ImmagineNew As New Bitmap(500, 250)
                Dim Grafici As Graphics = Graphics.FromImage(ImmagineNew)
                Dim rett_src As Rectangle = New Rectangle(0, 0, 500, 250)
                Dim rett_dst As Rectangle = New Rectangle(0, 0, 500, 250)
                Grafici.DrawImage(My.Resources.Sfondo3, rett_dst, rett_src, GraphicsUnit.Pixel)
                PicCentroCampo.Image = ImmagineNew
                Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
                Colpo.Play()
                lblDomanda.BackColor = Color.LightGray
                lblDomanda.Top = 480
                lblDomanda.Height = 30
                lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
                lblDomanda.ForeColor = Color.Black
                TimerMelina.Enabled = True
                TimerPrincipale.Enabled = True
                NuovaDomanda()
            End If

        End If

    End Sub

    Private Sub TimerMelina_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMelina.Tick
        ' Counts ticks while the player does not click; clicks and goals reset Melina. On the 15th
        ' tick (Melina > 14) the ball moves back a step, as if a false statement had been clicked,
        ' and PosizionePallone then scores for the opponent or deals a new round.
        Melina = Melina + 1
        If Melina > 14 Then
            Dim Colpo As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\colpo.wav")
            Colpo.Play()
            Melina = 0
            Posizione = Posizione - 1
            ' As after a click, the set goes away; a goal would otherwise leave it clickable.
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            btnRisposta3.Visible = False
            btnRisposta4.Visible = False
            PosizionePallone()
        End If
    End Sub

End Class
