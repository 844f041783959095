''' <summary>
''' Calls ImpostaDomande on load, then opens frmSceltaSquadra as a modal dialog once shown.
''' </summary>
Public Class frmSplash

    Private Sub frmSplash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' ShowDialog blocks this handler until frmSceltaSquadra closes.
        frmSceltaSquadra.ShowDialog()
    End Sub

    Private Sub frmSplash_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Load fires before Shown, so this completes before the dialog opens.
        Call ImpostaDomande()
    End Sub
End Class
