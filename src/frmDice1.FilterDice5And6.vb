' Hides or re-shows the forty picture boxes pbx1 to pbx40 according to the number stored in each
' one's Tag, driven by two check boxes: cbx5 acts on boxes tagged 5 and cbx6 on boxes tagged 6.
' The two handlers share no variables; their only shared state is the Tag and Visible of the same
' forty boxes, so the visible set at any moment is the combined result of whichever boxes are
' checked. Each handler works only on its own tag value, so checking or unchecking one box never
' changes a picture box whose Tag holds the other number. The handlers can run in any order, and
' each run fully sets every matching box from the current Checked value alone.
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change of cbx5.Checked, whether the user clicks it or code sets the property,
    ''' and never when the value is set to what it already was. It walks the forty boxes in a fixed
    ''' order with one test per box, so a box added to the form is filtered only after a matching If
    ''' is added to both branches here and in the cbx6 handler.
    ''' </summary>
    Private Sub cbx5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx5.CheckedChanged
        ' Unchecked means the fives are to be shown again. Setting Visible to True does not look
        ' at cbx6 or at any other reason a box might be hidden, so any box tagged 5 reappears here
        ' even if something else had hidden it.
        If cbx5.Checked = False Then
            ' Tag is an Object, so this compares late bound against the integer 5. A Tag left as
            ' Nothing counts as zero and never matches. A numeric value, or a string such as "5",
            ' is converted before the comparison and does match.
            If pbx1.Tag = 5 Then
                pbx1.Visible = True
            End If
            If pbx2.Tag = 5 Then
                pbx2.Visible = True
            End If
            If pbx3.Tag = 5 Then
                pbx3.Visible = True
            End If
            If pbx4.Tag = 5 Then
                pbx4.Visible = True
            End If
            If pbx5.Tag = 5 Then
                pbx5.Visible = True
            End If
            If pbx6.Tag = 5 Then
                pbx6.Visible = True
            End If
            If pbx7.Tag = 5 Then
                pbx7.Visible = True
            End If
            If pbx8.Tag = 5 Then
                pbx8.Visible = True
            End If
            If pbx9.Tag = 5 Then
                pbx9.Visible = True
            End If
            If pbx10.Tag = 5 Then
                pbx10.Visible = True
            End If
            If pbx11.Tag = 5 Then
                pbx11.Visible = True
            End If
            ' Each box is tested on its own rather than through Else-If, because several boxes may
            ' hold the same value and every one of them must be changed. For example, if pbx12 and
            ' pbx31 both have Tag 5, unchecking shows both.
            If pbx12.Tag = 5 Then
                pbx12.Visible = True
            End If
            If pbx13.Tag = 5 Then
                pbx13.Visible = True
            End If
            If pbx14.Tag = 5 Then
                pbx14.Visible = True
            End If
            If pbx15.Tag = 5 Then
                pbx15.Visible = True
            End If
            If pbx16.Tag = 5 Then
                pbx16.Visible = True
            End If
            If pbx17.Tag = 5 Then
                pbx17.Visible = True
            End If
            If pbx18.Tag = 5 Then
                pbx18.Visible = True
            End If
            If pbx19.Tag = 5 Then
                pbx19.Visible = True
            End If
            If pbx20.Tag = 5 Then
                pbx20.Visible = True
            End If
            If pbx21.Tag = 5 Then
                pbx21.Visible = True
            End If
            If pbx22.Tag = 5 Then
                pbx22.Visible = True
            End If
            If pbx23.Tag = 5 Then
                pbx23.Visible = True
            End If
            If pbx24.Tag = 5 Then
                pbx24.Visible = True
            End If
            If pbx25.Tag = 5 Then
                pbx25.Visible = True
            End If
            If pbx26.Tag = 5 Then
                pbx26.Visible = True
            End If
            If pbx27.Tag = 5 Then
                pbx27.Visible = True
            End If
            If pbx28.Tag = 5 Then
                pbx28.Visible = True
            End If
            If pbx29.Tag = 5 Then
                pbx29.Visible = True
            End If
            If pbx30.Tag = 5 Then
                pbx30.Visible = True
            End If
            If pbx31.Tag = 5 Then
                pbx31.Visible = True
            End If
            If pbx32.Tag = 5 Then
                pbx32.Visible = True
            End If
            If pbx33.Tag = 5 Then
                pbx33.Visible = True
            End If
            If pbx34.Tag = 5 Then
                pbx34.Visible = True
            End If
            If pbx35.Tag = 5 Then
                pbx35.Visible = True
            End If
            If pbx36.Tag = 5 Then
                pbx36.Visible = True
            End If
            If pbx37.Tag = 5 Then
                pbx37.Visible = True
            End If
            If pbx38.Tag = 5 Then
                pbx38.Visible = True
            End If
            If pbx39.Tag = 5 Then
                pbx39.Visible = True
            End If
            ' pbx40 is the last box visited. Boxes whose Tag is 6 or any other number are skipped
            ' in this branch and keep whatever visibility they had.
            If pbx40.Tag = 5 Then
                pbx40.Visible = True
            End If
        End If

        ' This is a second independent test and not an Else, but the two conditions exclude each
        ' other, so exactly one branch runs per event. Checked means the fives are to be hidden.
        If cbx5.Checked = True Then
            ' Worked example: with pbx3.Tag = 5 and pbx7.Tag = 6, checking cbx5 hides pbx3 and
            ' leaves pbx7 alone. Checking cbx6 afterwards then hides pbx7. Unchecking cbx5 shows
            ' pbx3 again and pbx7 stays hidden.
            If pbx1.Tag = 5 Then
                pbx1.Visible = False
            End If
            If pbx2.Tag = 5 Then
                pbx2.Visible = False
            End If
            If pbx3.Tag = 5 Then
                pbx3.Visible = False
            End If
            If pbx4.Tag = 5 Then
                pbx4.Visible = False
            End If
            If pbx5.Tag = 5 Then
                pbx5.Visible = False
            End If
            If pbx6.Tag = 5 Then
                pbx6.Visible = False
            End If
            If pbx7.Tag = 5 Then
                pbx7.Visible = False
            End If
            If pbx8.Tag = 5 Then
                pbx8.Visible = False
            End If
            If pbx9.Tag = 5 Then
                pbx9.Visible = False
            End If
            If pbx10.Tag = 5 Then
                pbx10.Visible = False
            End If
            If pbx11.Tag = 5 Then
                pbx11.Visible = False
            End If
            If pbx12.Tag = 5 Then
                pbx12.Visible = False
            End If
            If pbx13.Tag = 5 Then
                pbx13.Visible = False
            End If
            If pbx14.Tag = 5 Then
                pbx14.Visible = False
            End If
            If pbx15.Tag = 5 Then
                pbx15.Visible = False
            End If
            If pbx16.Tag = 5 Then
                pbx16.Visible = False
            End If
            If pbx17.Tag = 5 Then
                pbx17.Visible = False
            End If
            If pbx18.Tag = 5 Then
                pbx18.Visible = False
            End If
            If pbx19.Tag = 5 Then
                pbx19.Visible = False
            End If
            If pbx20.Tag = 5 Then
                pbx20.Visible = False
            End If
            If pbx21.Tag = 5 Then
                pbx21.Visible = False
            End If
            If pbx22.Tag = 5 Then
                pbx22.Visible = False
            End If
            If pbx23.Tag = 5 Then
                pbx23.Visible = False
            End If
            If pbx24.Tag = 5 Then
                pbx24.Visible = False
            End If
            If pbx25.Tag = 5 Then
                pbx25.Visible = False
            End If
            If pbx26.Tag = 5 Then
                pbx26.Visible = False
            End If
            If pbx27.Tag = 5 Then
                pbx27.Visible = False
            End If
            If pbx28.Tag = 5 Then
                pbx28.Visible = False
            End If
            If pbx29.Tag = 5 Then
                pbx29.Visible = False
            End If
            If pbx30.Tag = 5 Then
                pbx30.Visible = False
            End If
            If pbx31.Tag = 5 Then
                pbx31.Visible = False
            End If
            If pbx32.Tag = 5 Then
                pbx32.Visible = False
            End If
            If pbx33.Tag = 5 Then
                pbx33.Visible = False
            End If
            If pbx34.Tag = 5 Then
                pbx34.Visible = False
            End If
            If pbx35.Tag = 5 Then
                pbx35.Visible = False
            End If
            If pbx36.Tag = 5 Then
                pbx36.Visible = False
            End If
            If pbx37.Tag = 5 Then
                pbx37.Visible = False
            End If
            If pbx38.Tag = 5 Then
                pbx38.Visible = False
            End If
            If pbx39.Tag = 5 Then
                pbx39.Visible = False
            End If
            If pbx40.Tag = 5 Then
                ' Hiding is idempotent: a box already hidden stays hidden, and running the branch
                ' twice gives the same result as running it once.
                pbx40.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the cbx5 handler exactly, with the value 6 in place of 5. Both handlers must visit
    ''' the same list of boxes; otherwise a box could be filtered by one check box and not by the
    ''' other.
    ''' </summary>
    Private Sub cbx6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbx6.CheckedChanged
        ' Unchecked means every box tagged 6 becomes visible. This happens no matter how cbx5 is
        ' set, since a box can match only one of the two values.
        If cbx6.Checked = False Then
            ' The same late-bound rules hold as in the cbx5 handler: a Tag of Nothing compares as
            ' zero and does not match. A Tag that cannot be converted to a number, such as
            ' non-numeric text, raises an exception here and stops the rest of the loop.
            If pbx1.Tag = 6 Then
                pbx1.Visible = True
            End If
            If pbx2.Tag = 6 Then
                pbx2.Visible = True
            End If
            If pbx3.Tag = 6 Then
                pbx3.Visible = True
            End If
            If pbx4.Tag = 6 Then
                pbx4.Visible = True
            End If
            If pbx5.Tag = 6 Then
                pbx5.Visible = True
            End If
            If pbx6.Tag = 6 Then
                pbx6.Visible = True
            End If
            If pbx7.Tag = 6 Then
                pbx7.Visible = True
            End If
            If pbx8.Tag = 6 Then
                pbx8.Visible = True
            End If
            If pbx9.Tag = 6 Then
                pbx9.Visible = True
            End If
            If pbx10.Tag = 6 Then
                pbx10.Visible = True
            End If
            If pbx11.Tag = 6 Then
                pbx11.Visible = True
            End If
            If pbx12.Tag = 6 Then
                pbx12.Visible = True
            End If
            If pbx13.Tag = 6 Then
                pbx13.Visible = True
            End If
            If pbx14.Tag = 6 Then
                pbx14.Visible = True
            End If
            If pbx15.Tag = 6 Then
                pbx15.Visible = True
            End If
            If pbx16.Tag = 6 Then
                pbx16.Visible = True
            End If
            If pbx17.Tag = 6 Then
                pbx17.Visible = True
            End If
            If pbx18.Tag = 6 Then
                pbx18.Visible = True
            End If
            If pbx19.Tag = 6 Then
                pbx19.Visible = True
            End If
            If pbx20.Tag = 6 Then
                pbx20.Visible = True
            End If
            If pbx21.Tag = 6 Then
                pbx21.Visible = True
            End If
            If pbx22.Tag = 6 Then
                pbx22.Visible = True
            End If
            If pbx23.Tag = 6 Then
                pbx23.Visible = True
            End If
            If pbx24.Tag = 6 Then
                pbx24.Visible = True
            End If
            If pbx25.Tag = 6 Then
                pbx25.Visible = True
            End If
            If pbx26.Tag = 6 Then
                pbx26.Visible = True
            End If
            If pbx27.Tag = 6 Then
                pbx27.Visible = True
            End If
            If pbx28.Tag = 6 Then
                pbx28.Visible = True
            End If
            If pbx29.Tag = 6 Then
                pbx29.Visible = True
            End If
            If pbx30.Tag = 6 Then
                pbx30.Visible = True
            End If
            If pbx31.Tag = 6 Then
                pbx31.Visible = True
            End If
            If pbx32.Tag = 6 Then
                pbx32.Visible = True
            End If
            If pbx33.Tag = 6 Then
                pbx33.Visible = True
            End If
            If pbx34.Tag = 6 Then
                pbx34.Visible = True
            End If
            If pbx35.Tag = 6 Then
                pbx35.Visible = True
            End If
            If pbx36.Tag = 6 Then
                pbx36.Visible = True
            End If
            If pbx37.Tag = 6 Then
                pbx37.Visible = True
            End If
            If pbx38.Tag = 6 Then
                pbx38.Visible = True
            End If
            If pbx39.Tag = 6 Then
                pbx39.Visible = True
            End If
            If pbx40.Tag = 6 Then
                ' After this point every box whose Tag is 6 is visible. Boxes tagged 5 still
                ' reflect the current state of cbx5, because this branch never touches them.
                pbx40.Visible = True
            End If
        End If

        ' Checked means every box tagged 6 is hidden. A box tagged 6 does not compare equal to 5,
        ' so this branch cannot hide anything cbx5 controls, and the two filters combine without
        ' interfering.
        If cbx6.Checked = True Then
            ' Example: with pbx1.Tag = 6 and pbx2.Tag = 6, checking cbx6 hides both. If cbx5 is
            ' also checked, only boxes tagged with neither 5 nor 6 remain visible.
            If pbx1.Tag = 6 Then
                pbx1.Visible = False
            End If
            If pbx2.Tag = 6 Then
                pbx2.Visible = False
            End If
            If pbx3.Tag = 6 Then
                pbx3.Visible = False
            End If
            If pbx4.Tag = 6 Then
                pbx4.Visible = False
            End If
            If pbx5.Tag = 6 Then
                pbx5.Visible = False
            End If
            If pbx6.Tag = 6 Then
                pbx6.Visible = False
            End If
            If pbx7.Tag = 6 Then
                pbx7.Visible = False
            End If
            If pbx8.Tag = 6 Then
                pbx8.Visible = False
            End If
            If pbx9.Tag = 6 Then
                pbx9.Visible = False
            End If
            If pbx10.Tag = 6 Then
                pbx10.Visible = False
            End If
            If pbx11.Tag = 6 Then
                pbx11.Visible = False
            End If
            If pbx12.Tag = 6 Then
                pbx12.Visible = False
            End If
            If pbx13.Tag = 6 Then
                pbx13.Visible = False
            End If
            If pbx14.Tag = 6 Then
                pbx14.Visible = False
            End If
            If pbx15.Tag = 6 Then
                pbx15.Visible = False
            End If
            If pbx16.Tag = 6 Then
                pbx16.Visible = False
            End If
            If pbx17.Tag = 6 Then
                pbx17.Visible = False
            End If
            If pbx18.Tag = 6 Then
                pbx18.Visible = False
            End If
            If pbx19.Tag = 6 Then
                pbx19.Visible = False
            End If
            If pbx20.Tag = 6 Then
                pbx20.Visible = False
            End If
            If pbx21.Tag = 6 Then
                pbx21.Visible = False
            End If
            If pbx22.Tag = 6 Then
                pbx22.Visible = False
            End If
            If pbx23.Tag = 6 Then
                pbx23.Visible = False
            End If
            If pbx24.Tag = 6 Then
                pbx24.Visible = False
            End If
            If pbx25.Tag = 6 Then
                pbx25.Visible = False
            End If
            If pbx26.Tag = 6 Then
                pbx26.Visible = False
            End If
            If pbx27.Tag = 6 Then
                pbx27.Visible = False
            End If
            If pbx28.Tag = 6 Then
                pbx28.Visible = False
            End If
            If pbx29.Tag = 6 Then
                pbx29.Visible = False
            End If
            If pbx30.Tag = 6 Then
                pbx30.Visible = False
            End If
            If pbx31.Tag = 6 Then
                pbx31.Visible = False
            End If
            If pbx32.Tag = 6 Then
                pbx32.Visible = False
            End If
            If pbx33.Tag = 6 Then
                pbx33.Visible = False
            End If
            If pbx34.Tag = 6 Then
                pbx34.Visible = False
            End If
            If pbx35.Tag = 6 Then
                pbx35.Visible = False
            End If
            If pbx36.Tag = 6 Then
                pbx36.Visible = False
            End If
            If pbx37.Tag = 6 Then
                pbx37.Visible = False
            End If
            If pbx38.Tag = 6 Then
                pbx38.Visible = False
            End If
            If pbx39.Tag = 6 Then
                pbx39.Visible = False
            End If
            If pbx40.Tag = 6 Then
                ' pbx40 is the final box. Once this branch ends, every box tagged 6 is hidden and
                ' all other boxes are exactly as they were before the event.
                pbx40.Visible = False
            End If
        End If
    End Sub

End Class
