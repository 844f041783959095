''' <summary>
''' Holds the quiz and tournament state as public module fields that any code in the program can
''' read and change. The questions come from Domande.txt, one per line, each ending in its answer
''' digit. ImpostaDomande cleans that list in place, fills Risposta from the final digits and sets
''' NumeroDomande. It should run once before Risposta or NumeroDomande is read. The team tables
''' share one numbering, 1 to 32, with slot 0 as filler.
''' </summary>
Module Module1

    ''' <summary>
    ''' Read when the module is first used; a missing Domande.txt beside the executable throws at
    ''' that point, not inside ImpostaDomande.
    ''' </summary>
    Public Domanda As List(Of String) = New List(Of String)(System.IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\Domande.txt"))
    ''' <summary>
    ''' Holds "1" or "2" for the question at the same index in Domanda, but only up to
    ''' NumeroDomande.
    ''' </summary>
    Public Risposta(1000) As String
    ''' <summary>
    ''' Has one flag per question index, in the same 0–1000 range as Risposta, and nothing in this
    ''' module sets it.
    ''' </summary>
    Public DomandaSorteggiata(1000) As Boolean
    ''' <summary>
    ''' Holds the highest valid question index, not a count, so it is -1 when the file has no
    ''' non-blank lines.
    ''' </summary>
    Public NumeroDomande As Integer
    Public SquadraPartecipante(10) As Integer
    Public NomeSquadraInTabellone(10) As String
    ''' <summary>
    ''' Has 33 slots (0 to 32), one per team number in NomeSquadra.
    ''' </summary>
    Public SquadraSorteggiata(32) As Boolean
    ''' <summary>
    ''' The stage flags start with only ToQuarti set.
    ''' </summary>
    Public ToQuarti As Boolean = True
    Public ToSemiFinale As Boolean = False
    Public ToFinale As Boolean = False
    Public ToPremiazione As Boolean = False
    Public ProvieneDaAlbo As Boolean
    Public Eliminazione As Boolean
    ''' <summary>
    ''' Gives the article for each team number; index 1 gives "il " + "Porto" = "il Porto" and index
    ''' 4 gives "l'" + "Arsenal" = "l'Arsenal".
    ''' </summary>
    Public Articolo As List(Of String) = New List(Of String) From {
        "xx",
        "il ",
        "l'",
        "la ",
        "l'",
        "il ",
        "il ",
        "il ",
        "il ",
        "la ",
        "la ",
        "il ",
        "il ",
        "il ",
        "il ",
        "l'",
        "la ",
        "il ",
        "il ",
        "il ",
        "la ",
        "il ",
        "il ",
        "l'",
        "il ",
        "il ",
        "la ",
        "la ",
        "lo ",
        "il ",
        "il ",
        "l'",
        "il "
    }
    ''' <summary>
    ''' Is indexed by team number like Articolo; index 13 (Cagliari) gives "Tutta l'Italia".
    ''' </summary>
    Public Nazione As List(Of String) = New List(Of String) From {
        "Tutta",
        "Tutto il Portogallo",
        "Tutta l'Olanda",
        "Tutta la Romanìa",
        "Tutta l'Inghilterra",
        "Tutta la Catalogna",
        "Tutta la Germania",
        "Tutto il Portogallo",
        "Tutta l'Inghilterra",
        "Tutta l'Ucraìna",
        "Tutta la Croazia",
        "Tutta la Turchìa",
        "Tutta la Russia",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta l'Inghilterra",
        "Tutta l'Inghilterra",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta la Germania",
        "Tutta la Francia",
        "Tutta la Francia",
        "Tutta la Spagna",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta la Cechia",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta l'Italia",
        "Tutta l'Italia"
    }
    ''' <summary>
    ''' The 32 teams by number, the same index as Articolo and Nazione (0 is a filler).
    ''' </summary>
    Public NomeSquadra As List(Of String) = New List(Of String) From {
        "xx",
        "Porto",
        "Ajax Amsterdam",
        "Steaua Bucarest",
        "Arsenal",
        "Barcellona",
        "Bayern Monaco",
        "Benfica",
        "Chelsea",
        "Dinamo Kiev",
        "Dinamo Zagabria",
        "Galatasaray",
        "Lokomotiv Mosca",
        "Cagliari",
        "Lecce",
        "Inter",
        "Juventus",
        "Liverpool",
        "Manchester United",
        "Milan",
        "Lazio",
        "Napoli",
        "Bayer Leverkusen",
        "Olympique Marsiglia",
        "Paris Saint-Germain",
        "Real Madrid",
        "Roma",
        "Sampdoria",
        "Sparta Praga",
        "Torino",
        "Palermo",
        "Udinese",
        "Valencia"
    }
    ''' <summary>
    ''' Holds the crest for each team number, with Nothing at index 0, and all 32 resources load
    ''' when the module is first used.
    ''' </summary>
    Public ImmagineSquadra As List(Of Bitmap) = New List(Of Bitmap) From {
        Nothing,
        My.Resources.Porto_FC,
        My.Resources.Ajax_Amsterdam,
        My.Resources.Steaua_Bucarest,
        My.Resources.Arsenal_Londra,
        My.Resources.Barcellona_Spagna,
        My.Resources.Bayern_Monaco,
        My.Resources.Benfica_Lisbona,
        My.Resources.Chelsea_Londra,
        My.Resources.Dinamo_Kiev,
        My.Resources.Dinamo_Zagarbria,
        My.Resources.Galatasaray_Istanbul,
        My.Resources.Lokomotiv,
        My.Resources.Cagliari,
        My.Resources.Lecce,
        My.Resources.Inter_F_C_,
        My.Resources.Juventus_Torino,
        My.Resources.Liverpool_Inghilterra,
        My.Resources.Manchester_United,
        My.Resources.Milan_A_C_,
        My.Resources.Lazio,
        My.Resources.Napoli_Calcio,
        My.Resources.Bayer_Leverkusen,
        My.Resources.Olympique_Marsiglia,
        My.Resources.Paris_Saint_Germain,
        My.Resources.Real_Madrid,
        My.Resources.Roma_A_S_,
        My.Resources.Sampdoria_Genova,
        My.Resources.Sparta_Praga,
        My.Resources.Torino_F_C_,
        My.Resources.Palermo,
        My.Resources.Udinese_Calcio,
        My.Resources.Valencia_Spagna
    }

    ''' <summary>
    ''' Is the predicate for RemoveAll, and it counts whitespace-only lines as blank too.
    ''' </summary>
    Private Function RigaVuota(ByVal Riga As String) As Boolean
        'rimozione domande mal formattate(righe vuote maybe)
        Return Riga.Trim = String.Empty
    End Function
    ''' <summary>
    ''' Changes Domanda in place, so a second call would cut one more character off each line; for
    ''' example, "Domanda 1" becomes "Domanda " on the first call and "Domanda" on the next.
    ''' </summary>
    Public Sub ImpostaDomande()

        ' Blank lines go first so that each index in Domanda matches the same index in Risposta.
        Domanda.RemoveAll(AddressOf RigaVuota)

        'impostazione risposte al posto delle risposte
        NumeroDomande = Domanda.Count - 1
        ' Risposta and DomandaSorteggiata have 1001 slots (0 to 1000), so 1000 is the highest
        ' usable index.
        If NumeroDomande > 1000 Then
            ' With more than 1001 lines, the lines past index 1000 stay in Domanda untrimmed and
            ' with no answer.
            NumeroDomande = 1000
        End If
        ' With 5 non-blank lines, NumeroDomande is 4 and the loop covers 0 to 4; with none, it is
        ' -1 and the loop never runs.
        For i As Integer = 0 To NumeroDomande
            ' Trimming first means trailing spaces can't hide the answer digit from EndsWith.
            Domanda(i) = Domanda(i).Trim
            ' The last character is the answer; anything other than "1" counts as "2".
            If Domanda(i).EndsWith("1") Then
                Risposta(i) = "1"
            Else
                Risposta(i) = "2" 'faccio cosi per sicurezza
            End If
            ' Drops the answer digit, so "Domanda 1" becomes "Domanda ".
            Domanda(i) = Left(Domanda(i), (Domanda(i).Length - 1))
        Next
    End Sub
End Module
