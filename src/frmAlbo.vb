Public Class frmAlbo

    Private Campioni() As String
    Private ContatoreAnni As Integer = 2000

    ''' <summary>
    ''' Runs on every activation, so the list is rebuilt from the file each time.
    ''' </summary>
    Private Sub frmAlbo_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        'Svuoto la lista:
        ListBox1.Items.Clear()

        'Azzero il contatore anni:
        ContatoreAnni = 2000

        'Leggo l'albo dal file TXT:
        Dim Albo As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\Albo.txt")
        ' A line break already at the end is dropped, so the appended one leaves a single empty
        ' last entry, which the labelling loop skips.
        Albo = Albo.TrimEnd(ControlChars.Cr, ControlChars.Lf) & vbCrLf

        'Carico l'albo nell'array del programma:
        Campioni = Split(Albo, vbCrLf)

        'Carico l'albo nella listbox:
        ListBox1.Items.AddRange(Campioni)

        'Aggiungo su tutti i campioni il loro anno di vittoria
        For i As Integer = 0 To ListBox1.Items.Count - 2
            ' The year is 2000 plus the index, so entry 12 becomes "2012: ...".
            ListBox1.Items(i) = ContatoreAnni & ": " & ListBox1.Items(i)
            ContatoreAnni += 1
        Next

        'Se sono stati aggiunti anni al 2012, mostro il pulsante per ripristinare
        If ListBox1.Items.Count > 14 Then
            ' 2000–2012 is 13 winners plus the empty entry, 14 items; more means a later year was
            ' added.
            btnRipristina.Visible = True
        Else
            btnRipristina.Visible = False
        End If

    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click

        'Chiudo la finestra:
        Me.Close()

    End Sub

    Private Sub btnRipristina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRipristina.Click

        'Chiedo conferma se vogliono ripristinare l'albo d'oro:
        If MsgBox("Attenzione: questa operazione ripristina l'Albo d'Oro sino al 2012." & vbCrLf & "Gli anni successivi vengono cancellati." & vbCrLf & "Vuoi ripristinare l'Albo?", vbYesNo + vbCritical) = vbNo Then Exit Sub

        'Svuoto la lista:
        ListBox1.Items.Clear()

        'Carico in lista l'albo originario del 2012:
        ListBox1.Items.AddRange(Campioni)

        'Ricreo un albo aggiungendo solamente gli anni sino al 2012
        Dim Albo As String = Campioni(0)
        ' Indexes 0 to 12 keep the 13 winners of 2000–2012; the button only shows when Campioni
        ' has more entries than that.
        For i As Integer = 1 To 12
            Albo &= vbCrLf & Campioni(i)
        Next

        'Lo salvo ripristinandolo:
        My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\Albo.txt", Albo, False)

        'Aggiorno la visuale dell'albo senza i campioni aggiunti successivi:

        'Svuoto la lista:
        ListBox1.Items.Clear()

        'Azzero il contatore anni:
        ContatoreAnni = 2000

        'Leggo l'albo dal file TXT:
        Dim Albo2 As String = My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\Albo.txt")
        Albo2 &= vbCrLf

        'Carico l'albo nell'array del programma:
        Campioni = Split(Albo2, vbCrLf)

        'Carico l'albo nella listbox:
        ListBox1.Items.AddRange(Campioni)

        'Aggiungo su tutti i campioni il loro anno di vittoria
        For i As Integer = 0 To ListBox1.Items.Count - 2
            ListBox1.Items(i) = ContatoreAnni & ": " & ListBox1.Items(i)
            ContatoreAnni += 1
        Next

        'Se sono stati aggiunti anni al 2012, mostro il pulsante per ripristinare
        If ListBox1.Items.Count > 14 Then
            btnRipristina.Visible = True
        Else
            btnRipristina.Visible = False
        End If

    End Sub

End Class
