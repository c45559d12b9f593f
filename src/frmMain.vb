''' <summary>
''' The main window: opens either dice window or the About window.
''' </summary>
Public Class frmMain

    Private Sub btnDice1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDice1.Click
        Dim frmDice As New frmDice1
        frmDice.Show()
    End Sub

    Private Sub btnDice2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDice2.Click
        Dim frmDice As New frmDice2
        frmDice.Show()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        Dim frmInfo As New frmAbout
        frmInfo.ShowDialog()
    End Sub
End Class
