''' <summary>
''' Form whose only handled event closes the form when its menu item is clicked.
''' </summary>
Public Class frmAbout

    Private Sub BackToMainToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackToMainToolStripMenuItem.Click
        Me.Close()
    End Sub
End Class
