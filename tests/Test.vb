Imports System.IO

''' <summary>
''' Tests how ImpostaDomande splits each raw line of Domande.txt: the last character becomes the
''' answer in Risposta and the rest, trailing spaces included, stays in Domanda.
''' </summary>
Public Class Domande

    ''' <summary>
    ''' The shipped file with a blank line and a statement whose ending is neither 1 nor 2 put in
    ''' front of it.
    ''' </summary>
    <Fact>
    Public Sub ImpostaDomandeDividePerRigaFraseERisposta()
        ' Domanda is filled after Ricomincia, so the list under test is always the raw file,
        ' whatever Ricomincia leaves behind.
        Ricomincia()
        Domanda = New List(Of String)(File.ReadAllLines(My.Application.Info.DirectoryPath & "\Domande.txt"))
        ' Prima keeps the shipped first line whole, so it can be compared after the split has cut
        ' it in two.
        Dim Prima As String = Domanda(0)
        ' After the split, the whitespace-only line is gone, because the shipped first line ends
        ' up at index 1 rather than 2.
        Domanda.InsertRange(0, {"   ", "7 + 5 = 13 x"})
        ImpostaDomande()

        Assert.Equal(1000, NumeroDomande)
        ' "7 + 5 = 13 x" loses its last character "x" and keeps the space before it; x is neither
        ' 1 nor 2, so the answer below is stored as "2".
        Assert.Equal("7 + 5 = 13 ", Domanda(0))
        Assert.Equal("2", Risposta(0))
        ' A shipped line ending in "1" gives its text without that digit as the statement and "1"
        ' as the answer.
        Assert.Equal(Prima.Substring(0, Prima.Length - 1), Domanda(1))
        Assert.Equal(Prima.Substring(Prima.Length - 1), Risposta(1))
        ' Between 400 and 600 of the 1000 answers must be "1", so true and false statements stay
        ' roughly balanced.
        Dim Vere As Integer = Risposta.Count(Function(r) r = "1")
        Assert.InRange(Vere, 400, 600)
    End Sub
End Class

''' <summary>
''' Tests the winners form against Albo.txt, whose lines are read as consecutive years from 2000.
''' </summary>
Public Class AlboDOro

    ''' <summary>
    ''' The test rewrites this file next to the executable, so every path through the test writes
    ''' the shipped bytes back.
    ''' </summary>
    Private ReadOnly Percorso As String = My.Application.Info.DirectoryPath & "\Albo.txt"

    <Fact>
    Public Sub ElencaIVincitoriERipristinaSinoAl2012()
        ' The raw bytes are kept so the file can be written back unchanged even when an assertion
        ' fails.
        Dim Spedito As Byte() = File.ReadAllBytes(Percorso)
        Try
            ' One extra line after the shipped ones becomes year 2013 at index 13, since index 0
            ' is 2000.
            File.AppendAllText(Percorso, vbCrLf & "Milan")
            Ricomincia()
            MyProject.Forms.frmAlbo.Show()
            ' Solleva is given the name of the form's OnActivated method, and the assertions below
            ' rely on the list being filled by then.
            Solleva(MyProject.Forms.frmAlbo, "OnActivated")
            With MyProject.Forms.frmAlbo
                Assert.Equal("2000: Real Madrid", .ListBox1.Items(0))
                Assert.Equal("2012: Chelsea", .ListBox1.Items(12))
                Assert.Equal("2013: Milan", .ListBox1.Items(13))
                Assert.True(.btnRipristina.Visible)

                ' The Yes answer is set up before the click, because the question comes from the
                ' click itself.
                Rispondi(DialogResult.Yes)
                .btnRipristina.PerformClick()
                ' Restoring must leave exactly the shipped text, read as UTF-8.
                Assert.Equal(Text.Encoding.UTF8.GetString(Spedito), File.ReadAllText(Percorso))
                Assert.Equal("2012: Chelsea", .ListBox1.Items(12))
                ' Chelsea stays at index 12 and the list holds 14 entries, one more than the 13
                ' years 2000–2012.
                Assert.Equal(14, .ListBox1.Items.Count)
                Assert.False(.btnRipristina.Visible)
            End With
        Finally
            ' Runs whether or not the asserts passed, so later tests read the shipped file.
            File.WriteAllBytes(Percorso, Spedito)
        End Try
    End Sub
End Class

''' <summary>
''' Tests start-up from the splash, through the team choice, to the bracket.
''' </summary>
Public Class Avvio

    ''' <summary>
    ''' The program's start: the backdrop sets up the statements read from Domande.txt and opens
    ''' the team choice, where a click on team 19 (Milan) takes slot 1 of the bracket, and the
    ''' other seven slots get seven other teams.
    ''' </summary>
    <Fact>
    Public Sub LaSquadraSceltaAllAvvioEntraNelPrimoPostoEIlTabelloneSorteggiaLeAltre()
        Ricomincia()
        Domanda = New List(Of String)(File.ReadAllLines(My.Application.Info.DirectoryPath & "\Domande.txt"))
        Dim Prima As String = Domanda(0)
        ' The choice is clicked from a timer that polls every 200 ms, because the click has to
        ' happen while start-up is still processing messages and the choice form is visible.
        Dim Scelta As New Timer With {.Interval = 200}
        AddHandler Scelta.Tick, Sub()
                                    If MyProject.Forms.frmSceltaSquadra.Visible Then
                                        ' The timer is stopped before the click so that a later
                                        ' tick cannot click again.
                                        Scelta.Stop()
                                        ' Tag.Equals(19) compares the boxed integer value; 19 is
                                        ' the team the asserts below expect to find as Milan.
                                        MyProject.Forms.frmSceltaSquadra.Controls.OfType(Of Button)().First(Function(b) b.Tag.Equals(19)).PerformClick()
                                    End If
                                End Sub
        Scelta.Start()
        MyProject.Forms.frmSplash.Show()
        Application.DoEvents()
        ' By now the splash has already split the statements, since the first line has lost its
        ' last character.
        Assert.Equal(Prima.Substring(0, Prima.Length - 1), Domanda(0))

        With MyProject.Forms.frmTabellone
            Assert.True(.Visible)
            Assert.False(MyProject.Forms.frmSceltaSquadra.Visible)
            Assert.Equal("Milan", .Label1.Text)
            Assert.Equal(19, .Label1.Tag)
            Assert.NotNull(.PictureBox1.Image)
            ' Range(2, 7) yields slots 2 through 8, the seven drawn slots besides slot 1.
            Dim Altre As List(Of Object) = Enumerable.Range(2, 7).Select(Function(s) .Controls("Label" & s).Tag).ToList()
            Assert.Equal(7, Altre.Distinct().Count())
            Assert.DoesNotContain(CObj(19), Altre)
            For Slot As Integer = 2 To 8
                ' Each label mirrors SquadraPartecipante for its slot, shows that team's name and
                ' has its drawn flag set.
                Assert.Equal(SquadraPartecipante(Slot), .Controls("Label" & Slot).Tag)
                Assert.Equal(NomeSquadra(SquadraPartecipante(Slot)), .Controls("Label" & Slot).Text)
                Assert.True(SquadraSorteggiata(SquadraPartecipante(Slot)))
            Next

            ' Coming back to the bracket draws nothing again.
            Dim Sorteggiate As String = String.Join(",", Altre)
            .Hide()
            .Show()
            Assert.Equal(Sorteggiate, String.Join(",", Enumerable.Range(2, 7).Select(Function(s) .Controls("Label" & s).Tag)))
        End With
    End Sub
End Class

''' <summary>
''' Tests matches from the quarter-final to the final, driving the forms' timers and answer buttons
''' directly.
''' </summary>
Public Class Partite

    <Fact>
    Public Sub QuartiQuattroRisposteGiusteSonoUnGolEVintaPortaLaSquadraInSemifinale()
        ScegliSquadra(19)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        With MyProject.Forms.frmQuarti
            ' A single tick of the kick-off timer starts the match.
            Solleva(.TimerFischioIniziale, "OnTick")
            ' Answering No to the exit question keeps the match going, and the main clock must be
            ' running again.
            Rispondi(DialogResult.No)
            .btnEsci.PerformClick()
            Assert.True(.TimerPrincipale.Enabled)
            ' Three true answers leave the score at 0 and the fourth makes it 1, so in the
            ' quarter-final a goal takes four.
            Clicca(MyProject.Forms.frmQuarti, "si", 3)
            Assert.Equal("0", .lblGol1.Text)
            Clicca(MyProject.Forms.frmQuarti, "si")
            Assert.Equal("1", .lblGol1.Text)
            ' 182 ticks of the main clock take the match past full time.
            Solleva(.TimerPrincipale, "OnTick", 182)
            .btnTabellone.PerformClick()
        End With
        With MyProject.Forms.frmTabellone
            Assert.True(.Visible)
            Assert.Equal("Milan", .Label9.Text)
            Assert.Equal(19, .Label9.Tag)
            ' Slots 3/4, 5/6 and 7/8 are the other quarter-finals; the winner of the pair starting
            ' at Slot goes to label 9 + Slot \ 2, so 3 to 10, 5 to 11 and 7 to 12.
            For Slot As Integer = 3 To 7 Step 2
                Dim Gol1 As Integer = CInt(.Controls("Gol" & Slot).Text)
                Dim Gol2 As Integer = CInt(.Controls("Gol" & (Slot + 1)).Text)
                Assert.NotEqual(Gol1, Gol2)
                Dim Vince As Integer = If(Gol1 > Gol2, Slot, Slot + 1)
                Assert.Equal(.Controls("Label" & Vince).Tag, .Controls("Label" & (9 + Slot \ 2)).Tag)
            Next
            Assert.True(.btnPartita.Visible)
        End With
    End Sub

    <Fact>
    Public Sub ParitaAlNovantesimoVaAlGoldenGolEIlPrimoGolChiudeLaPartita()
        ScegliSquadra(19)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        With MyProject.Forms.frmQuarti
            Solleva(.TimerFischioIniziale, "OnTick")
            ' OK is set up before the clock is run out at 0-0.
            Rispondi(DialogResult.OK)
            Solleva(.TimerPrincipale, "OnTick", 182)
            Assert.Equal("Golden gol", .lblTempo.Text)
            Assert.False(.btnTabellone.Visible)
            ' Staying in the game does not start the clock that ran out.
            Rispondi(DialogResult.No)
            .btnEsci.PerformClick()
            Assert.False(.TimerPrincipale.Enabled)

            ' Two false answers give the opponent the golden goal, which ends the match at 0-1.
            Clicca(MyProject.Forms.frmQuarti, "no", 2)
            ' 12 ticks let the post-goal timer finish before the state is checked.
            Solleva(.TimerPallaAlCentro, "OnTick", 12)
            Assert.Equal("0-1", .lblGol1.Text & "-" & .lblGol2.Text)
            Assert.True(.btnTabellone.Visible)
            ' Once the match is over, no true statement is left to click.
            Assert.Empty(Risposte(MyProject.Forms.frmQuarti, "si"))
            Assert.True(Eliminazione)
        End With
    End Sub

    <Fact>
    Public Sub SemifinaleDueVereAvanzanoUnaFalsaArretraEPersaEliminaLaSquadra()
        ScegliSquadra(19)
        ' Vinci(1, ...) moves slot 1 through the quarter-final without playing it, so the next
        ' click opens the semi-final.
        Vinci(1, True, False)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        Dim Semi As frmSemifinale = MyProject.Forms.frmSemifinale
        Solleva(Semi.TimerFischioIniziale, "OnTick")
        Clicca(Semi, "si")
        ' Posizione reads 3 after one true answer and 4 after two; one more true answer and then a
        ' false one leave it at 3.
        Assert.Equal(3, Privato(Semi, "Posizione"))
        Clicca(Semi, "si")
        Assert.Equal(4, Privato(Semi, "Posizione"))
        Clicca(Semi, "si")
        Clicca(Semi, "no")
        Assert.Equal(3, Privato(Semi, "Posizione"))

        ' Two false answers in a row score for the opponent.
        Clicca(Semi, "no", 2)
        Assert.Equal("1", Semi.lblGol2.Text)
        ' Staying in the game does not start the clock during the celebration.
        Rispondi(DialogResult.No)
        Semi.btnEsci.PerformClick()
        Assert.False(Semi.TimerPrincipale.Enabled)
        ' The clock runs out with the team behind 0-1, so it is eliminated.
        Solleva(Semi.TimerPrincipale, "OnTick", 182)
        Assert.True(Eliminazione)
        Semi.btnTabellone.PerformClick()
        With MyProject.Forms.frmTabellone
            ' Label13, the final's slot, receives the other semi-finalist held in Label10.
            Assert.Equal(.Label10.Tag, .Label13.Tag)
            Assert.False(.btnPartita.Visible)
            Assert.Contains("eliminata", .lblMessaggio.Text)
        End With
    End Sub

    ''' <summary>
    ''' Ten goals: the score is compared as a number, not as text ("10" sorts before "2").
    ''' </summary>
    <Fact>
    Public Sub SemifinaleVintaDieciADuePassaInFinale()
        ' Ten goals for and two against; compared as text, "10" would come out behind "2" and the
        ' team would wrongly be eliminated.
        ScegliSquadra(19)
        Vinci(1, True, False)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        Dim Semi As frmSemifinale = MyProject.Forms.frmSemifinale
        Solleva(Semi.TimerFischioIniziale, "OnTick")
        Segna(Semi, Semi.TimerPallaAlCentro, "si", 8, 10)
        Segna(Semi, Semi.TimerPallaAlCentro, "no", 2, 2)
        Solleva(Semi.TimerPrincipale, "OnTick", 182)
        Assert.False(Eliminazione)
    End Sub

    <Fact>
    Public Sub FinaleVintaPremiaLaSquadraELAlboLaIscriveNel2013()
        Dim Percorso As String = My.Application.Info.DirectoryPath & "\Albo.txt"
        Dim Spedito As Byte() = File.ReadAllBytes(Percorso)
        Try
            ScegliSquadra(19)
            Vinci(1, True, False)
            Vinci(9, False, True)
            MyProject.Forms.frmTabellone.btnPartita.PerformClick()
            Dim Finale As frmFinale = MyProject.Forms.frmFinale
            Solleva(Finale.TimerFischioIniziale, "OnTick")
            ' Twenty idle seconds give a goal away, and no statement stays to click.
            Solleva(Finale.TimerMelina, "OnTick", 20)
            Assert.Equal("1", Finale.lblGol2.Text)
            Assert.Empty(Risposte(Finale, "si"))
            Solleva(Finale.TimerPallaAlCentro, "OnTick", 12)
            Segna(Finale, Finale.TimerPallaAlCentro, "si", 8, 10)
            ' A single further goal against makes it 10-2, with the idle goal counted.
            Segna(Finale, Finale.TimerPallaAlCentro, "no", 2, 1)
            Solleva(Finale.TimerPrincipale, "OnTick", 182)
            Assert.False(Eliminazione)
            ' Staying in the game after full time does not end the match again.
            Rispondi(DialogResult.No)
            Finale.btnEsci.PerformClick()
            Assert.False(Finale.TimerPrincipale.Enabled)
            Finale.btnTabellone.PerformClick()

            Assert.Equal("Tutta l'Italia festeggia: il Milan vince la Coppa", MyProject.Forms.frmTabellone.lblMessaggio.Text)
            Assert.False(MyProject.Forms.frmTabellone.btnPartita.Visible)
            MyProject.Forms.frmAlbo.Show()
            Solleva(MyProject.Forms.frmAlbo, "OnActivated")
            ' The final win adds 2013 at index 13 and brings the list to 15 entries, one more than
            ' the shipped 14.
            Assert.Equal("2013: Milan", MyProject.Forms.frmAlbo.ListBox1.Items(13))
            Assert.Equal(15, MyProject.Forms.frmAlbo.ListBox1.Items.Count)
        Finally
            ' Runs whether or not the asserts passed, so the winners file keeps its shipped
            ' contents.
            File.WriteAllBytes(Percorso, Spedito)
        End Try
    End Sub

    ''' <summary>
    ''' Ten sets in each match: one true and one false in the quarter-final, two and two in the
    ''' semi-final and the final.
    ''' </summary>
    <Fact>
    Public Sub OgniSerieHaLeFrasiVereEFalseDelSuoTurno()
        ScegliSquadra(19)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        Dim Quarti As frmQuarti = MyProject.Forms.frmQuarti
        Solleva(Quarti.TimerFischioIniziale, "OnTick")
        For Serie As Integer = 1 To 10
            Assert.Equal(1, Risposte(Quarti, "si").Count)
            Assert.Equal(1, Risposte(Quarti, "no").Count)
            ' Alternating answers moves through the ten sets; in the quarter-final each set takes
            ' a single click.
            Clicca(Quarti, If(Serie Mod 2 = 0, "si", "no"))
        Next

        Vinci(1, True, False)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        Dim Semi As frmSemifinale = MyProject.Forms.frmSemifinale
        Solleva(Semi.TimerFischioIniziale, "OnTick")
        Vinci(9, False, True)
        MyProject.Forms.frmTabellone.btnPartita.PerformClick()
        Dim Finale As frmFinale = MyProject.Forms.frmFinale
        Solleva(Finale.TimerFischioIniziale, "OnTick")
        For Each Partita As Form In New Form() {Semi, Finale}
            For Serie As Integer = 1 To 10
                Assert.Equal(2, Risposte(Partita, "si").Count)
                Assert.Equal(2, Risposte(Partita, "no").Count)
                ' In the semi-final and the final, a set answered true takes two clicks, one per
                ' true statement.
                If Serie Mod 2 = 0 Then Clicca(Partita, "si", 2) Else Clicca(Partita, "no")
            Next
        Next
    End Sub

    ''' <summary>
    ''' Quanti goals in a row: for the player with Clic true answers each, against with false
    ''' ones; each goal's celebration ends before the next.
    ''' </summary>
    Private Sub Segna(ByVal Partita As Form, ByVal Festa As Timer, ByVal Tag As String, ByVal Clic As Integer, ByVal Quanti As Integer)
        ' Each goal takes Clic clicks on the tagged statements, then 12 ticks of the celebration
        ' timer so that it ends before the next goal.
        For Gol As Integer = 1 To Quanti
            Clicca(Partita, Tag, Clic)
            Solleva(Festa, "OnTick", 12)
        Next
    End Sub
End Class
