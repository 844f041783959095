''' <summary>
''' Runs the final match of the quiz game as a timed football match, followed by a celebration. On
''' load, the form copies both teams' logos and names from frmTabellone and prepares the confetti.
''' The kickoff timer starts the match clock and the idle timer, and deals a set of four statements
''' on the answer buttons: two true and two false. A correct pair moves the ball forward, while a
''' wrong pick or too long idle moves it back; PosizionePallone then redraws the pitch, scores goals
''' at either end and hands over to a flashing-goal timer that restarts play. When the clock runs
''' out, a draw becomes golden-goal play and a decided score calls FinePartita, which shows the
''' winner, writes the score back to frmTabellone and starts the confetti timer and the Paint
''' handler.
''' </summary>
Public Class frmFinale
    ''' <summary>
    ''' Ticks left on the match clock. It starts one above 180 because TimerPrincipale_Tick
    ''' subtracts before displaying, so the first tick shows 03:00.
    ''' </summary>
    Dim Tempo As Integer = 181
    Dim Minuti As Integer = 3
    Dim Secondi As Integer = 0
    ''' <summary>
    ''' Ball position on a scale of 1 to 7, with 3 at kickoff. PosizionePallone scores for team 2
    ''' below 2 and for team 1 above 6, so from 3 team 1 needs four advances and team 2 only two.
    ''' </summary>
    Dim Posizione As Integer = 3 'posizione pallone
    Dim Gol1 As Integer
    Dim Gol2 As Integer
    ''' <summary>
    ''' Counts TimerPallaAlCentro ticks during a goal celebration and goes back to 0 when it reaches
    ''' 12.
    ''' </summary>
    Dim ContaPallaCentro As Integer = 0
    ''' <summary>
    ''' Selects which score label flashes during the celebration: 1 for lblGol1, 2 for lblGol2.
    ''' </summary>
    Dim Tabellone As Integer = 0
    ''' <summary>
    ''' Counts TimerMelina ticks since the last answer click or turnover.
    ''' </summary>
    Dim Melina As Integer = 0
    ''' <summary>
    ''' Number of "si" buttons clicked in the current set; the second one moves the ball forward.
    ''' </summary>
    Dim Clic As Integer = 0
    ''' <summary>
    ''' Running sum that NuovaDomanda uses to balance each set: every "si" statement adds 1 and
    ''' every "no" adds 2.
    ''' </summary>
    Dim SommaTagRisposte As Integer = 0
    ''' <summary>
    ''' Palette of six confetti colours, indices 0 to 5, filled in frmFinale_Load.
    ''' </summary>
    Private Colore(5) As Color
    ''' <summary>
    ''' Gates frmFinale_Paint so that confetti is drawn only once FinePartita has set it.
    ''' </summary>
    Private CadutaCoriandoli As Boolean = False
    Private Caso As Random = New Random()
    ''' <summary>
    ''' Confetti pieces. Because Coriandolo is a Structure, TimerCoriandoli_Tick reads each entry by
    ''' index and writes it back.
    ''' </summary>
    Private Sacchetto As List(Of Coriandolo) = New List(Of Coriandolo)
    ''' <summary>
    ''' One piece of confetti: a colour plus a rectangle in client coordinates, used as the bounds
    ''' of a filled ellipse.
    ''' </summary>
    Structure Coriandolo
        Public Colore As Color
        Public Left As Integer
        Public Top As Integer
        Public Width As Integer
        Public Height As Integer
    End Structure
    ''' <summary>
    ''' Both values are exclusive upper bounds for Random.Next, so sizes come out as 2 to 4 pixels
    ''' and falls as 2 or 3 pixels per tick.
    ''' </summary>
    Private Const maxSize As Integer = 5
    Private Const maxSpeed As Integer = 4

    ''' <summary>
    ''' Plays the crowd sound without waiting for it, then copies each team's logo by drawing it
    ''' into a new 72 by 72 bitmap, so this form holds its own images. Team 1 comes from PictureBox1
    ''' and Label1, team 2 from PictureBox14 and Label14.
    ''' </summary>
    Private Sub frmFinale_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\folla.wav")
        S.Play()
        Dim OriginaleChiaro As New Bitmap(72, 72)
        Dim G As Graphics = Graphics.FromImage(OriginaleChiaro)
        Dim R3 As New Rectangle(0, 0, 72, 72)
        Dim R2 As New Rectangle(0, 0, 72, 72)
        ' Source and destination are the same 72 by 72 area, so the logo is copied pixel for pixel
        ' without scaling, and anything beyond that area is cropped.
        G.DrawImage(frmTabellone.PictureBox1.Image, R2, R3, GraphicsUnit.Pixel)
        PicSquadra1.Image = OriginaleChiaro
        Label1.Text = frmTabellone.Label1.Text
        Label1.Tag = frmTabellone.Label1.Tag
        Dim OriginaleChiaro2 As New Bitmap(72, 72)
        Dim G2 As Graphics = Graphics.FromImage(OriginaleChiaro2)
        Dim R4 As New Rectangle(0, 0, 72, 72)
        Dim R5 As New Rectangle(0, 0, 72, 72)
        G2.DrawImage(frmTabellone.PictureBox14.Image, R5, R4, GraphicsUnit.Pixel)
        PicSquadra2.Image = OriginaleChiaro2
        Label2.Text = frmTabellone.Label14.Text
        ' FinePartita passes Label2.Tag to Articolo when team 2 wins.
        Label2.Tag = frmTabellone.Label14.Tag
        lblDomanda.BackColor = Color.LightGray
        lblDomanda.Top = 480
        lblDomanda.Height = 30
        lblDomanda.Text = "Finale: " & Label1.Text & " - " & Label2.Text
        Colore(1) = Color.White
        Colore(2) = Color.Red
        Colore(3) = Color.Yellow
        Colore(4) = Color.Blue
        Colore(5) = Color.Magenta
        ' Index 0 is filled last but is just as likely to be picked: Caso.Next(Colore.Count())
        ' returns 0 to 5.
        Colore(0) = Color.Cyan
        ' e, a questo punto, è tutto pronto per decidere dove 
        ' disseminare i coriandoli con le seguenti
        ' istruzioni:
        Dim V As Integer
        ' Creates 1001 pieces (0 To 1000 inclusive). Each is placed 150 to 649 across and between
        ' minus the client height and -1 down, so all start above the visible area and fall into
        ' it. Width and Height stay 0 until the first confetti tick sets them.
        For V = 0 To 1000
            Sacchetto.Add(New Coriandolo With
                          {
                           .Colore = Colore(Caso.Next(Colore.Count())),
                           .Left = Caso.Next(150, 650),
                           .Top = Caso.Next(-ClientSize.Height, 0)
                          })
        Next
    End Sub

    ''' <summary>
    ''' One-shot kickoff: the timer disables itself on its first tick, then starts the idle and
    ''' match timers, reveals the controls and deals the first set.
    ''' </summary>
    Private Sub TimerFischioIniziale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerFischioIniziale.Tick
        TimerFischioIniziale.Enabled = False
        TimerMelina.Enabled = True
        Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
        S.Play()
        btnInfo.Visible = True
        btnEsci.Visible = True
        PicCentroCampo.Visible = True
        TimerPrincipale.Enabled = True
        Call NuovaDomanda()
    End Sub

    ''' <summary>
    ''' Each tick subtracts one from Tempo and shows it as mm:ss; for example, Tempo 75 gives 1 and
    ''' 15, shown as "01:15". The match ends on the tick that takes Tempo to -1, after "00:00" has
    ''' been on screen for one tick.
    ''' </summary>
    Private Sub TimerPrincipale_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerPrincipale.Tick
        Tempo = Tempo - 1
        Minuti = Tempo \ 60
        Secondi = Tempo Mod 60
        lblTempo.Text = Format(Minuti, "00") & ":" & Format(Secondi, "00")
        ' The display is overwritten here because -1 would otherwise format as "00:-01".
        If Tempo < 0 Then
            lblTempo.Text = "00:00"
            Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischiofinale.wav")
            ' PlaySync blocks the form until the whistle finishes, so the timers stop and the
            ' screen changes only afterwards.
            S.PlaySync()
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
            lblDomanda.Height = 30
            ' The draw test compares the text of the two score labels.
            If lblGol1.Text = lblGol2.Text Then
                ' le squadre vanno ai supplementari:
                Dim S2 As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\folla.wav")
                S2.Play()
                ' In golden-goal play, TimerPrincipale and TimerMelina stay off, so there is
                ' neither a clock nor an idle turnover. After the next goal,
                ' TimerPallaAlCentro_Tick checks lblTempo's "Golden gol" text to end the match.
                Label1.BackColor = Color.Yellow
                Label2.BackColor = Color.Yellow
                lblTempo.BackColor = Color.Yellow
                lblDomanda.BackColor = Color.Yellow
                lblDomanda.Height = 30
                lblDomanda.Text = "Golden gol: vince la squadra che segna per prima."
                ' Me.Update repaints the yellow highlight before MsgBox blocks the form.
                Me.Update()
                MsgBox("La partita è finita in parità." & vbNewLine & "Si va ai tempi supplementari, con la regola del golden gol." & vbNewLine & "Vince la squadra che segna un gol per prima.", MsgBoxStyle.OkOnly)
                Dim S3 As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
                S3.Play()
                Posizione = 3
                Call PosizionePallone()
                PicCentroCampo.Visible = True
                lblTempo.Text = "Golden gol"
                Call NuovaDomanda()
            Else
                Call FinePartita()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called either at full time with unequal scores or after a golden goal. It shows a trophy in
    ''' PicCentroCampo, copies the winner's logo into PicVincente, writes the scores back to
    ''' frmTabellone and starts the confetti.
    ''' </summary>
    Private Sub FinePartita()
        Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\finale.wav")
        S.Play()
        PicCentroCampo.Visible = False
        Dim I As Bitmap = My.Resources.CoppaGiallabmp
        ' MakeTransparent clears every yellow pixel of the trophy bitmap so the background shows
        ' through.
        I.MakeTransparent(Color.Yellow)
        PicCentroCampo.Image = I
        PicCentroCampo.Refresh()
        Dim OriginaleChiaro As New Bitmap(72, 72)
        Dim G As Graphics = Graphics.FromImage(OriginaleChiaro)
        Dim R3 As New Rectangle(0, 0, 72, 72)
        Dim R2 As New Rectangle(0, 0, 72, 72)
        btnRisposta1.Visible = False
        btnRisposta2.Visible = False
        btnRisposta3.Visible = False
        btnRisposta4.Visible = False
        lblDomanda.BackColor = Color.Yellow
        lblDomanda.Top = 480
        lblDomanda.Height = 52
        lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
        lblDomanda.ForeColor = Color.Black
        ' Scores are compared as integers parsed from the labels. When team 1 leads, the message
        ' is for the user's team; otherwise the code sets the shared Eliminazione flag and names
        ' team 2 as the winner.
        If CInt(lblGol1.Text) > CInt(lblGol2.Text) Then
            lblDomanda.Text = "Congratulazioni: la tua squadra ha vinto la Coppa." & vbNewLine & "Premi questo pulsante per aggiornare il tabellone:"
            G.DrawImage(PicSquadra1.Image, R2, R3, GraphicsUnit.Pixel)
        Else
            Eliminazione = True
            lblDomanda.Text = "Vince la Coppa " & Articolo(Label2.Tag) & Label2.Text & "." & vbNewLine & "Premi questo pulsante per aggiornare il tabellone:"
            G.DrawImage(PicSquadra2.Image, R2, R3, GraphicsUnit.Pixel)
        End If
        PicVincente.Image = OriginaleChiaro
        PicVincente.Visible = True
        btnTabellone.Visible = True
        ' registra il gol nel tabellone:
        frmTabellone.Gol13.Text = lblGol1.Text
        frmTabellone.Gol14.Text = lblGol2.Text
        ' grafica vincente:
        PicCentroCampo.Location = New Point(3, 401)
        PicCentroCampo.Visible = True
        ' The flag is set before the timer is enabled, so the first Invalidate already paints
        ' confetti.
        CadutaCoriandoli = True
        TimerCoriandoli.Enabled = True
    End Sub

    ''' <summary>
    ''' Deals four statements onto the buttons. Each comes from an index in 0..NumeroDomande not yet
    ''' marked in DomandaSorteggiata, and is marked so no statement repeats. Each button's Tag
    ''' records its truth: Risposta "1" gives "si" and "2" gives "no". SommaTagRisposte steers the
    ''' last two draws so the set always holds exactly two "si" and two "no".
    ''' </summary>
    Private Sub NuovaDomanda()
        lblDomanda.Text = "Clicca le due frasi vere"
        btnRisposta1.Tag = ""
        btnRisposta2.Tag = ""
        btnRisposta3.Tag = ""
        btnRisposta4.Tag = ""
        Dim Estrazione As Integer = 0
        Clic = 0
        SommaTagRisposte = 0
        Dim Random As System.Random = New System.Random()
        ' prima domanda:
        Do
            Randomize()
            ' Next excludes its upper bound, so the +1 makes NumeroDomande itself drawable.
            Estrazione = Random.Next(0, NumeroDomande + 1)
        Loop Until DomandaSorteggiata(Estrazione) = False
        DomandaSorteggiata(Estrazione) = True
        If Risposta(Estrazione) = "1" Then
            btnRisposta1.Tag = "si"
            SommaTagRisposte = 1
        ElseIf Risposta(Estrazione) = "2" Then
            btnRisposta1.Tag = "no"
            SommaTagRisposte = 2
        End If
        btnRisposta1.Text = Domanda(Estrazione)
        ' seconda domanda:
        Do
            Randomize()
            Estrazione = Random.Next(0, NumeroDomande + 1)
        Loop Until DomandaSorteggiata(Estrazione) = False
        DomandaSorteggiata(Estrazione) = True
        If Risposta(Estrazione) = "1" Then
            btnRisposta2.Tag = "si"
            SommaTagRisposte = SommaTagRisposte + 1
        ElseIf Risposta(Estrazione) = "2" Then
            btnRisposta2.Tag = "no"
            SommaTagRisposte = SommaTagRisposte + 2
        End If
        btnRisposta2.Text = Domanda(Estrazione)
        ' terza domanda:
        Do
            Do
                Randomize()
                Estrazione = Random.Next(0, NumeroDomande + 1)
            Loop Until DomandaSorteggiata(Estrazione) = False
            DomandaSorteggiata(Estrazione) = True
            If Risposta(Estrazione) = "1" Then
                btnRisposta3.Tag = "si"
                If SommaTagRisposte = 2 Then
                    Continue Do
                Else
                    SommaTagRisposte = SommaTagRisposte + 1
                End If
            ElseIf Risposta(Estrazione) = "2" Then
                btnRisposta3.Tag = "no"
                If SommaTagRisposte = 4 Then
                    Continue Do
                Else
                    SommaTagRisposte = SommaTagRisposte + 2
                End If
            End If
            Exit Do
        Loop
        btnRisposta3.Text = Domanda(Estrazione)
        ' quarta domanda:
        Do
            Do
                Randomize()
                Estrazione = Random.Next(0, NumeroDomande + 1)
            Loop Until DomandaSorteggiata(Estrazione) = False
            DomandaSorteggiata(Estrazione) = True
            If Risposta(Estrazione) = "1" Then
                btnRisposta4.Tag = "si"
                If SommaTagRisposte = 4 Then
                    Continue Do
                End If
            ElseIf Risposta(Estrazione) = "2" Then
                btnRisposta4.Tag = "no"
                If SommaTagRisposte = 5 Then
                    Continue Do
                End If
            End If
            Exit Do
        Loop
        btnRisposta4.Text = Domanda(Estrazione)
        ' appaiono:
        btnRisposta1.Visible = True
        btnRisposta2.Visible = True
        btnRisposta3.Visible = True
        btnRisposta4.Visible = True
    End Sub

    ''' <summary>
    ''' One handler serves all four buttons, with sender late-bound. The clicked button hides at
    ''' once so it cannot count twice. Any "no" ends the set and moves the ball back one; the second
    ''' "si" ends it and moves the ball forward one. Either way, PosizionePallone then scores or
    ''' deals a new set.
    ''' </summary>
    Private Sub btnRisposta1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRisposta1.Click, btnRisposta2.Click, _
        btnRisposta3.Click, btnRisposta4.Click
        sender.Text = ""
        sender.Visible = False
        Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\colpo.wav")
        S.Play()
        ' Any click restarts the idle count, including a single correct one that does not yet move
        ' the ball.
        Melina = 0
        If sender.tag = "no" Then
            ' la squadra avversaria porta avanti il pallone:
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
            Call PosizionePallone()
        Else
            Clic = Clic + 1
            If Clic = 2 Then
                ' la tua squadra porta avanti il pallone:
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
                Call PosizionePallone()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pauses the clock and the idle timer while the help box is open. Both restart only if the
    ''' clock was running, so a goal celebration or golden-goal play is left as it was.
    ''' </summary>
    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        ' attiva o disattiva il timer:
        Dim InGioco As Boolean = TimerPrincipale.Enabled
        TimerPrincipale.Enabled = False
        TimerMelina.Enabled = False
        MsgBox("Rispondi alla richiesta in basso." & vbNewLine & "Se rispondi esattamente porti la palla avanti, sino a fare gol." & vbNewLine & "La partita dura tre minuti." & vbNewLine & "In caso di parità, la partita continua sino a quando una delle due squadre fa un golden gol." & vbNewLine & "Attenzione a non perdere troppo tempo, perchè dopo 10 secondi di melina la palla passa alla squadra avversaria.", MsgBoxStyle.Information)
        If InGioco Then
            TimerPrincipale.Enabled = True
            TimerMelina.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds a 500 by 250 pitch from SfondoPartita2 plus the overlay for the current Posizione,
    ''' swaps it into PicCentroCampo and disposes the previous picture. A goal stops the clock and
    ''' the idle timer, raises the score, turns lblDomanda into a large GOL! banner and hands over
    ''' to TimerPallaAlCentro; otherwise a new set is dealt.
    ''' </summary>
    Private Sub PosizionePallone()
        ' struttura dello sfondo:
        Dim OriginaleChiaro As New Bitmap(500, 250)
        Dim G As Graphics = Graphics.FromImage(OriginaleChiaro)
        Dim R3 As New Rectangle(0, 0, 500, 250)
        Dim R2 As New Rectangle(0, 0, 500, 250)
        G.DrawImage(My.Resources.SfondoPartita2, R2, R3, GraphicsUnit.Pixel)
        ' Only positions 1 to 7 have overlays. The frame drawn here still shows the goal position,
        ' because Posizione is reset to 3 only afterwards.
        Select Case Posizione
            Case 1
                G.DrawImage(My.Resources.Sfondo1, R2, R3, GraphicsUnit.Pixel)
            Case 2
                G.DrawImage(My.Resources.Sfondo2, R2, R3, GraphicsUnit.Pixel)
            Case 3
                G.DrawImage(My.Resources.Sfondo3, R2, R3, GraphicsUnit.Pixel)
            Case 4
                G.DrawImage(My.Resources.Sfondo4, R2, R3, GraphicsUnit.Pixel)
            Case 5
                G.DrawImage(My.Resources.Sfondo5, R2, R3, GraphicsUnit.Pixel)
            Case 6
                G.DrawImage(My.Resources.Sfondo6, R2, R3, GraphicsUnit.Pixel)
            Case 7
                G.DrawImage(My.Resources.Sfondo7, R2, R3, GraphicsUnit.Pixel)
        End Select
        G.Dispose()
        Dim Vecchia As Image = PicCentroCampo.Image
        PicCentroCampo.Image = OriginaleChiaro
        Vecchia.Dispose()
        If Posizione < 2 Then
            ' la porta inattaccabile è sulla destra:
            TimerMelina.Enabled = False
            Melina = 0
            Clic = 0
            TimerPrincipale.Enabled = False
            Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
            S.Play()
            Gol2 = Gol2 + 1
            lblGol2.Text = Gol2
            ' Only the counter is reset here; TimerPallaAlCentro_Tick redraws the centre picture.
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
            ' la porta inattaccabile è sulla sinistra:
            TimerMelina.Enabled = False
            Melina = 0
            Dim Casuale As Integer
            Clic = 0
            TimerPrincipale.Enabled = False
            Casuale = 0
            Dim Random As System.Random = New System.Random()
            Randomize()
            ' Next(2, 6) returns a number from 2 to 5, which picks one of the applause files.
            Casuale = Random.Next(2, 6)
            Select Case Casuale
                Case 1
                    Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso1.wav")
                    S.Play()
                Case 2
                    Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso2.wav")
                    S.Play()
                Case 3
                    Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso3.wav")
                    S.Play()
                Case 4
                    Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso4.wav")
                    S.Play()
                Case 5
                    Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\applauso5.wav")
                    S.Play()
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
            Tabellone = 1
            TimerPallaAlCentro.Enabled = True
        Else
            ' printa una nuova domanda e prosegue la melina:
            Call NuovaDomanda()
        End If
    End Sub

    ''' <summary>
    ''' On each tick, flashes the GOL! banner between red and yellow and the scorer's label between
    ''' yellow and gray.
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
        ' Twelve ticks give six red and yellow cycles; after that, both score labels return to
        ' yellow.
        If ContaPallaCentro = 12 Then
            ' dopo sei secondi la palla riparte dal centro:
            ContaPallaCentro = 0
            TimerPallaAlCentro.Enabled = False
            lblGol1.ForeColor = Color.Yellow
            lblGol2.ForeColor = Color.Yellow
            ' lblTempo's text is the only golden-goal marker, since the regular clock only ever
            ' shows digits.
            If lblTempo.Text = "Golden gol" Then
                ' il fischio finale viene emesso nella procedura precedente, TimerPrincipale_Tick
                ' è un qualunque gol, quindi niente fischio di inizio partita:
                Call FinePartita()
            Else
                ' riposiziona il pallone al centro:
                Dim OriginaleChiaro As New Bitmap(500, 250)
                ' The restart frame uses Sfondo3 alone, without the SfondoPartita2 base that
                ' PosizionePallone draws.
                Dim G As Graphics = Graphics.FromImage(OriginaleChiaro)
                Dim R3 As New Rectangle(0, 0, 500, 250)
                Dim R2 As New Rectangle(0, 0, 500, 250)
                G.DrawImage(My.Resources.Sfondo3, R2, R3, GraphicsUnit.Pixel)
                PicCentroCampo.Image = OriginaleChiaro
                ' fischio di inizio partita:
                Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\fischioiniziale.wav")
                S.Play()
                ' struttura dei simboli:
                lblDomanda.BackColor = Color.LightGray
                ' Restores the question strip's normal layout, which PosizionePallone had replaced
                ' with the banner.
                lblDomanda.Top = 480
                lblDomanda.Height = 30
                lblDomanda.Font = New Font("Microsoft Sans Serif", 14, FontStyle.Regular)
                lblDomanda.ForeColor = Color.Black
                ' domande:
                TimerMelina.Enabled = True
                TimerPrincipale.Enabled = True
                Call NuovaDomanda()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Counts idle ticks. On the tenth tick without a click, the ball moves back one position, as
    ''' after a wrong answer, and the count restarts. For example, a click after nine idle ticks
    ''' resets the count to 0 before any turnover.
    ''' </summary>
    Private Sub TimerMelina_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerMelina.Tick
        Melina = Melina + 1
        If Melina > 9 Then
            Dim S As New System.Media.SoundPlayer(Application.StartupPath & "\Suoni\colpo.wav")
            S.Play()
            Melina = 0
            Posizione = Posizione - 1
            ' As after a click, the set goes away; a goal would otherwise leave it clickable.
            btnRisposta1.Visible = False
            btnRisposta2.Visible = False
            btnRisposta3.Visible = False
            btnRisposta4.Visible = False
            Call PosizionePallone()
        End If
    End Sub

    Private Sub btnEsci_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        ' attiva o disattiva il timer:
        Dim InGioco As Boolean = TimerPrincipale.Enabled
        TimerPrincipale.Enabled = False
        TimerMelina.Enabled = False
        ' End stops the whole application at once; on No, the timers resume only as below.
        If MsgBox("Vuoi uscire dal gioco?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then End
        ' Only a running match restarts: not a goal celebration, golden-goal time or the end.
        If InGioco Then
            TimerPrincipale.Enabled = True
            TimerMelina.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the shared navigation flags so that, of the five, only ToPremiazione is True. It then
    ''' shows frmTabellone and closes this form.
    ''' </summary>
    Private Sub btnTabellone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTabellone.Click
        ToQuarti = False
        ToSemiFinale = False
        ToFinale = False
        ToPremiazione = True
        ProvieneDaAlbo = False
        frmTabellone.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moves every piece on each tick: sideways by -2 to 2 and down by 2 or 3. Each piece also gets
    ''' a new size of 2 to 4 pixels, so the pieces flicker as they fall.
    ''' </summary>
    Private Sub TimerCoriandoli_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerCoriandoli.Tick
        Randomize()
        For Indice As Integer = 0 To Sacchetto.Count - 1
            Dim Coriandolo As Coriandolo = Sacchetto(Indice)
            Coriandolo.Left += Caso.Next(-2, 3)
            Coriandolo.Top += Caso.Next(2, maxSpeed)
            Coriandolo.Width = Caso.Next(2, maxSize)
            Coriandolo.Height = Caso.Next(2, maxSize)
            ' A piece that falls below the client area wraps back to the top, so the fall never
            ' runs out. A piece at or past either side jumps to a random column.
            If Coriandolo.Top > Me.ClientSize.Height Then Coriandolo.Top = 0
            If (Coriandolo.Left <= 0 OrElse Coriandolo.Left >= Me.ClientSize.Width) Then Coriandolo.Left = Caso.Next(0, Me.ClientSize.Width)
            ' The List(Of) indexer returns a copy of the structure, so the changed copy must be
            ' stored back or the move is lost.
            Sacchetto(Indice) = Coriandolo
        Next
        ' Invalidate queues a repaint, which frmFinale_Paint then draws.
        Me.Invalidate()
    End Sub

    ''' <summary>
    ''' Draws each piece as a filled, antialiased ellipse. The Using block creates and disposes a
    ''' brush for each piece.
    ''' </summary>
    Private Sub frmFinale_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles MyBase.Paint
        If CadutaCoriandoli Then
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each Coriandolo As Coriandolo In Sacchetto
                Using Pennello As New SolidBrush(Coriandolo.Colore)
                    e.Graphics.FillEllipse(Pennello, Coriandolo.Left, Coriandolo.Top, Coriandolo.Width, Coriandolo.Height)
                End Using
            Next
        End If
    End Sub


End Class
