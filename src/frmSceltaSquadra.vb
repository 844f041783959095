Public Class frmSceltaSquadra

    ''' <summary>
    ''' One button a team, eight in a row, from the table in Module1; its Tag is the team's number.
    ''' </summary>
    Private Sub frmSceltaSquadra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For Numero As Integer = 1 To 32
            Dim Squadra As New Button
            Squadra.Image = ImmagineSquadra(Numero)
            Squadra.Text = NomeSquadra(Numero)
            Squadra.Tag = Numero
            Squadra.TextImageRelation = TextImageRelation.ImageAboveText
            Squadra.Cursor = Cursors.Hand
            Squadra.Size = New Size(120, 110)
            Squadra.Location = New Point(3 + ((Numero - 1) Mod 8) * 122, 54 + ((Numero - 1) \ 8) * 114)
            AddHandler Squadra.Click, AddressOf Squadra_Click
            Controls.Add(Squadra)
        Next
    End Sub

    ''' <summary>
    ''' The chosen team takes slot 1 of the bracket, which draws the other seven.
    ''' </summary>
    Private Sub Squadra_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SquadraPartecipante(1) = sender.Tag
        SquadraSorteggiata(sender.Tag) = True
        NomeSquadraInTabellone(1) = sender.Text
        frmTabellone.Show(frmSplash)
        Me.Close()
    End Sub
End Class
