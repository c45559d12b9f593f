Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form back to its state before any roll: only the roll button usable, filters
    ''' disabled and cleared, every die slot empty and shown.
    ''' </summary>
    Private Sub btnResetForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetForm.Click
        ' Only the first-roll button is left usable, so the next step from this state has to be a
        ' fresh roll. btnRollAgain is disabled, so its handler cannot run on the emptied slots
        ' until the button is enabled again.
        btnDiceRoll.Enabled = True
        gbxFilterDice.Enabled = False
        btnRollAgain.Enabled = False
        btnResetForm.Enabled = False

        ' cbx1 to cbx6 are cleared here just as btnRollAgain_Click clears them at its end.
        ' btnRollAgain_Click assigns intRandomNumber before every read, so this 0 is never taken
        ' as a face there.
        intRandomNumber = 0
        cbx1.Checked = False
        cbx2.Checked = False
        cbx3.Checked = False
        cbx4.Checked = False
        cbx5.Checked = False
        cbx6.Checked = False

        ' Each slot is emptied with Nothing instead of a loaded image, so this handler opens no
        ' file and cannot fail on a missing one. Tag becomes Nothing, not 0. In btnRollAgain_Click
        ' the late-bound test Tag <> 0 treats Nothing as 0, so an emptied slot counts as out of
        ' play and is not rolled. Visible is set True, so the blanking pass there, which resets
        ' only hidden slots, leaves these slots alone.
        pbx1.Image = Nothing
        pbx1.Tag = Nothing
        pbx1.Visible = True
        ' The same three steps repeat for pbx2 to pbx40. A slot left out of this list would keep
        ' its old face and Tag, and if it stayed visible, btnRollAgain_Click would roll it as if
        ' no reset had happened.
        pbx2.Image = Nothing
        pbx2.Tag = Nothing
        pbx2.Visible = True
        pbx3.Image = Nothing
        pbx3.Tag = Nothing
        pbx3.Visible = True
        pbx4.Image = Nothing
        pbx4.Tag = Nothing
        pbx4.Visible = True
        pbx5.Image = Nothing
        pbx5.Tag = Nothing
        pbx5.Visible = True
        pbx6.Image = Nothing
        pbx6.Tag = Nothing
        pbx6.Visible = True
        pbx7.Image = Nothing
        pbx7.Tag = Nothing
        pbx7.Visible = True
        pbx8.Image = Nothing
        pbx8.Tag = Nothing
        pbx8.Visible = True
        pbx9.Image = Nothing
        pbx9.Tag = Nothing
        pbx9.Visible = True
        pbx10.Image = Nothing
        pbx10.Tag = Nothing
        pbx10.Visible = True
        pbx11.Image = Nothing
        pbx11.Tag = Nothing
        pbx11.Visible = True
        pbx12.Image = Nothing
        pbx12.Tag = Nothing
        pbx12.Visible = True
        pbx13.Image = Nothing
        pbx13.Tag = Nothing
        pbx13.Visible = True
        pbx14.Image = Nothing
        pbx14.Tag = Nothing
        pbx14.Visible = True
        pbx15.Image = Nothing
        pbx15.Tag = Nothing
        pbx15.Visible = True
        pbx16.Image = Nothing
        pbx16.Tag = Nothing
        pbx16.Visible = True
        pbx17.Image = Nothing
        pbx17.Tag = Nothing
        pbx17.Visible = True
        pbx18.Image = Nothing
        pbx18.Tag = Nothing
        pbx18.Visible = True
        pbx19.Image = Nothing
        pbx19.Tag = Nothing
        pbx19.Visible = True
        pbx20.Image = Nothing
        pbx20.Tag = Nothing
        pbx20.Visible = True
        pbx21.Image = Nothing
        pbx21.Tag = Nothing
        pbx21.Visible = True
        pbx22.Image = Nothing
        pbx22.Tag = Nothing
        pbx22.Visible = True
        pbx23.Image = Nothing
        pbx23.Tag = Nothing
        pbx23.Visible = True
        pbx24.Image = Nothing
        pbx24.Tag = Nothing
        pbx24.Visible = True
        pbx25.Image = Nothing
        pbx25.Tag = Nothing
        pbx25.Visible = True
        pbx26.Image = Nothing
        pbx26.Tag = Nothing
        pbx26.Visible = True
        pbx27.Image = Nothing
        pbx27.Tag = Nothing
        pbx27.Visible = True
        pbx28.Image = Nothing
        pbx28.Tag = Nothing
        pbx28.Visible = True
        pbx29.Image = Nothing
        pbx29.Tag = Nothing
        pbx29.Visible = True
        pbx30.Image = Nothing
        pbx30.Tag = Nothing
        pbx30.Visible = True
        pbx31.Image = Nothing
        pbx31.Tag = Nothing
        pbx31.Visible = True
        pbx32.Image = Nothing
        pbx32.Tag = Nothing
        pbx32.Visible = True
        pbx33.Image = Nothing
        pbx33.Tag = Nothing
        pbx33.Visible = True
        pbx34.Image = Nothing
        pbx34.Tag = Nothing
        pbx34.Visible = True
        pbx35.Image = Nothing
        pbx35.Tag = Nothing
        pbx35.Visible = True
        pbx36.Image = Nothing
        pbx36.Tag = Nothing
        pbx36.Visible = True
        pbx37.Image = Nothing
        pbx37.Tag = Nothing
        pbx37.Visible = True
        pbx38.Image = Nothing
        pbx38.Tag = Nothing
        pbx38.Visible = True
        pbx39.Image = Nothing
        pbx39.Tag = Nothing
        pbx39.Visible = True
        pbx40.Image = Nothing
        pbx40.Tag = Nothing
        pbx40.Visible = True

    End Sub

    ''' <summary>
    ''' The body is empty, so opening the form applies none of the reset above. The controls start
    ''' in whatever state they had before Load, and btnResetForm_Click is the only shown code that
    ''' sets the reset state.
    ''' </summary>
    Private Sub frmDice2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
