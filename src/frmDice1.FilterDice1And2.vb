' Hides and shows the picture boxes pbx1 through pbx40 on the dice form according to two check
' boxes, grouping the boxes by the value in each box's Tag. Checking cbx1 hides every box whose
' Tag equals 1, and clearing it makes those same boxes visible again. cbx2 does the same for boxes
' whose Tag equals 2. The two handlers share no state besides the boxes' Tag and Visible
' properties, and since each acts only on its own tag value, the two filters work independently.
' Tags are read at the moment of each toggle, so they must be set before the check boxes are used.
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form


#Region "Filter Dice 1"


    ''' <summary>
    ''' Runs whenever cbx1.Checked changes, including when code sets the property. It reads the
    ''' current Checked value instead of flipping each box, so every box tagged 1 ends up with
    ''' Visible equal to the opposite of Checked.
    ''' </summary>
    Private Sub cbx1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbx1.CheckedChanged
        ' Clearing the filter sets Visible to True on each box tagged 1 whatever its prior state,
        ' so a box hidden by some other means but still tagged 1 is shown again here.
        If cbx1.Checked = False Then
            ' Tag is an Object, so this comparison is late bound and compiles only with Option
            ' Strict Off. A Tag of Nothing compares as 0 and never matches. A string such as "1"
            ' is converted to a number and does match, while a non-numeric string raises
            ' InvalidCastException.
            If pbx1.Tag = 1 Then
                pbx1.Visible = True
            End If
            If pbx2.Tag = 1 Then
                pbx2.Visible = True
            End If
            If pbx3.Tag = 1 Then
                pbx3.Visible = True
            End If
            If pbx4.Tag = 1 Then
                pbx4.Visible = True
            End If
            If pbx5.Tag = 1 Then
                pbx5.Visible = True
            End If
            If pbx6.Tag = 1 Then
                pbx6.Visible = True
            End If
            If pbx7.Tag = 1 Then
                pbx7.Visible = True
            End If
            If pbx8.Tag = 1 Then
                pbx8.Visible = True
            End If
            If pbx9.Tag = 1 Then
                pbx9.Visible = True
            End If
            If pbx10.Tag = 1 Then
                pbx10.Visible = True
            End If
            ' The list is fixed at forty boxes. A box added to the form beyond pbx40 is never
            ' filtered unless a matching check is added to both branches here and to both branches
            ' of the cbx2 handler.
            If pbx11.Tag = 1 Then
                pbx11.Visible = True
            End If
            If pbx12.Tag = 1 Then
                pbx12.Visible = True
            End If
            If pbx13.Tag = 1 Then
                pbx13.Visible = True
            End If
            If pbx14.Tag = 1 Then
                pbx14.Visible = True
            End If
            If pbx15.Tag = 1 Then
                pbx15.Visible = True
            End If
            If pbx16.Tag = 1 Then
                pbx16.Visible = True
            End If
            If pbx17.Tag = 1 Then
                pbx17.Visible = True
            End If
            If pbx18.Tag = 1 Then
                pbx18.Visible = True
            End If
            If pbx19.Tag = 1 Then
                pbx19.Visible = True
            End If
            If pbx20.Tag = 1 Then
                pbx20.Visible = True
            End If
            If pbx21.Tag = 1 Then
                pbx21.Visible = True
            End If
            If pbx22.Tag = 1 Then
                pbx22.Visible = True
            End If
            If pbx23.Tag = 1 Then
                pbx23.Visible = True
            End If
            If pbx24.Tag = 1 Then
                pbx24.Visible = True
            End If
            If pbx25.Tag = 1 Then
                pbx25.Visible = True
            End If
            If pbx26.Tag = 1 Then
                pbx26.Visible = True
            End If
            If pbx27.Tag = 1 Then
                pbx27.Visible = True
            End If
            If pbx28.Tag = 1 Then
                pbx28.Visible = True
            End If
            If pbx29.Tag = 1 Then
                pbx29.Visible = True
            End If
            If pbx30.Tag = 1 Then
                pbx30.Visible = True
            End If
            If pbx31.Tag = 1 Then
                pbx31.Visible = True
            End If
            If pbx32.Tag = 1 Then
                pbx32.Visible = True
            End If
            If pbx33.Tag = 1 Then
                pbx33.Visible = True
            End If
            If pbx34.Tag = 1 Then
                pbx34.Visible = True
            End If
            If pbx35.Tag = 1 Then
                pbx35.Visible = True
            End If
            If pbx36.Tag = 1 Then
                pbx36.Visible = True
            End If
            If pbx37.Tag = 1 Then
                pbx37.Visible = True
            End If
            If pbx38.Tag = 1 Then
                pbx38.Visible = True
            End If
            If pbx39.Tag = 1 Then
                pbx39.Visible = True
            End If
            If pbx40.Tag = 1 Then
                pbx40.Visible = True
            End If
        End If

        ' Exactly one of the two branches runs on each event because Checked is Boolean, and this
        ' branch hides the same set the branch above shows. For example, with pbx3.Tag = 1 and
        ' pbx7.Tag = 2, checking cbx1 hides pbx3 only and leaves pbx7 as it was.
        If cbx1.Checked = True Then
            ' Hiding depends on the Tag at this moment. Suppose a box's Tag changes from 1 to 2
            ' while cbx1 is checked. Clearing cbx1 later will not show it again, and it returns
            ' only when cbx2 is checked and then cleared.
            If pbx1.Tag = 1 Then
                pbx1.Visible = False
            End If
            If pbx2.Tag = 1 Then
                pbx2.Visible = False
            End If
            If pbx3.Tag = 1 Then
                pbx3.Visible = False
            End If
            If pbx4.Tag = 1 Then
                pbx4.Visible = False
            End If
            If pbx5.Tag = 1 Then
                pbx5.Visible = False
            End If
            If pbx6.Tag = 1 Then
                pbx6.Visible = False
            End If
            If pbx7.Tag = 1 Then
                pbx7.Visible = False
            End If
            If pbx8.Tag = 1 Then
                pbx8.Visible = False
            End If
            If pbx9.Tag = 1 Then
                pbx9.Visible = False
            End If
            If pbx10.Tag = 1 Then
                pbx10.Visible = False
            End If
            If pbx11.Tag = 1 Then
                pbx11.Visible = False
            End If
            If pbx12.Tag = 1 Then
                pbx12.Visible = False
            End If
            If pbx13.Tag = 1 Then
                pbx13.Visible = False
            End If
            If pbx14.Tag = 1 Then
                pbx14.Visible = False
            End If
            If pbx15.Tag = 1 Then
                pbx15.Visible = False
            End If
            If pbx16.Tag = 1 Then
                pbx16.Visible = False
            End If
            If pbx17.Tag = 1 Then
                pbx17.Visible = False
            End If
            If pbx18.Tag = 1 Then
                pbx18.Visible = False
            End If
            If pbx19.Tag = 1 Then
                pbx19.Visible = False
            End If
            If pbx20.Tag = 1 Then
                pbx20.Visible = False
            End If
            If pbx21.Tag = 1 Then
                pbx21.Visible = False
            End If
            If pbx22.Tag = 1 Then
                pbx22.Visible = False
            End If
            If pbx23.Tag = 1 Then
                pbx23.Visible = False
            End If
            If pbx24.Tag = 1 Then
                pbx24.Visible = False
            End If
            If pbx25.Tag = 1 Then
                pbx25.Visible = False
            End If
            If pbx26.Tag = 1 Then
                pbx26.Visible = False
            End If
            If pbx27.Tag = 1 Then
                pbx27.Visible = False
            End If
            If pbx28.Tag = 1 Then
                pbx28.Visible = False
            End If
            If pbx29.Tag = 1 Then
                pbx29.Visible = False
            End If
            If pbx30.Tag = 1 Then
                pbx30.Visible = False
            End If
            If pbx31.Tag = 1 Then
                pbx31.Visible = False
            End If
            If pbx32.Tag = 1 Then
                pbx32.Visible = False
            End If
            If pbx33.Tag = 1 Then
                pbx33.Visible = False
            End If
            If pbx34.Tag = 1 Then
                pbx34.Visible = False
            End If
            If pbx35.Tag = 1 Then
                pbx35.Visible = False
            End If
            If pbx36.Tag = 1 Then
                pbx36.Visible = False
            End If
            If pbx37.Tag = 1 Then
                pbx37.Visible = False
            End If
            If pbx38.Tag = 1 Then
                pbx38.Visible = False
            End If
            If pbx39.Tag = 1 Then
                pbx39.Visible = False
            End If
            ' Hiding a box leaves its Tag unchanged, which is what lets the unchecked branch find
            ' the same boxes again on the next toggle.
            If pbx40.Tag = 1 Then
                pbx40.Visible = False
            End If
        End If

    End Sub

#End Region
#Region "Filter Dice 2"
    ''' <summary>
    ''' Mirrors the cbx1 handler for boxes whose Tag equals 2. Because the tag values differ, each
    ''' box is governed by at most one of the two check boxes. For boxes that keep their tags, the
    ''' order in which the two check boxes are toggled does not change the result.
    ''' </summary>
    Private Sub cbx2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbx2.CheckedChanged
        ' Clearing cbx2 makes every box tagged 2 visible, even one that was already hidden before
        ' cbx2 was ever checked.
        If cbx2.Checked = False Then
            ' This is the same late-bound comparison as in the cbx1 handler, with 2 in place of 1.
            ' A box tagged 1, or with no Tag, is skipped here.
            If pbx1.Tag = 2 Then
                pbx1.Visible = True
            End If
            If pbx2.Tag = 2 Then
                pbx2.Visible = True
            End If
            If pbx3.Tag = 2 Then
                pbx3.Visible = True
            End If
            If pbx4.Tag = 2 Then
                pbx4.Visible = True
            End If
            If pbx5.Tag = 2 Then
                pbx5.Visible = True
            End If
            If pbx6.Tag = 2 Then
                pbx6.Visible = True
            End If
            If pbx7.Tag = 2 Then
                pbx7.Visible = True
            End If
            If pbx8.Tag = 2 Then
                pbx8.Visible = True
            End If
            If pbx9.Tag = 2 Then
                pbx9.Visible = True
            End If
            If pbx10.Tag = 2 Then
                pbx10.Visible = True
            End If
            If pbx11.Tag = 2 Then
                pbx11.Visible = True
            End If
            If pbx12.Tag = 2 Then
                pbx12.Visible = True
            End If
            If pbx13.Tag = 2 Then
                pbx13.Visible = True
            End If
            ' Setting Visible to True on a box that is already visible leaves that box as it is,
            ' so only boxes hidden earlier change on screen.
            If pbx14.Tag = 2 Then
                pbx14.Visible = True
            End If
            If pbx15.Tag = 2 Then
                pbx15.Visible = True
            End If
            If pbx16.Tag = 2 Then
                pbx16.Visible = True
            End If
            If pbx17.Tag = 2 Then
                pbx17.Visible = True
            End If
            If pbx18.Tag = 2 Then
                pbx18.Visible = True
            End If
            If pbx19.Tag = 2 Then
                pbx19.Visible = True
            End If
            If pbx20.Tag = 2 Then
                pbx20.Visible = True
            End If
            If pbx21.Tag = 2 Then
                pbx21.Visible = True
            End If
            If pbx22.Tag = 2 Then
                pbx22.Visible = True
            End If
            If pbx23.Tag = 2 Then
                pbx23.Visible = True
            End If
            If pbx24.Tag = 2 Then
                pbx24.Visible = True
            End If
            If pbx25.Tag = 2 Then
                pbx25.Visible = True
            End If
            If pbx26.Tag = 2 Then
                pbx26.Visible = True
            End If
            If pbx27.Tag = 2 Then
                pbx27.Visible = True
            End If
            If pbx28.Tag = 2 Then
                pbx28.Visible = True
            End If
            If pbx29.Tag = 2 Then
                pbx29.Visible = True
            End If
            If pbx30.Tag = 2 Then
                pbx30.Visible = True
            End If
            If pbx31.Tag = 2 Then
                pbx31.Visible = True
            End If
            If pbx32.Tag = 2 Then
                pbx32.Visible = True
            End If
            If pbx33.Tag = 2 Then
                pbx33.Visible = True
            End If
            If pbx34.Tag = 2 Then
                pbx34.Visible = True
            End If
            If pbx35.Tag = 2 Then
                pbx35.Visible = True
            End If
            If pbx36.Tag = 2 Then
                pbx36.Visible = True
            End If
            If pbx37.Tag = 2 Then
                pbx37.Visible = True
            End If
            If pbx38.Tag = 2 Then
                pbx38.Visible = True
            End If
            If pbx39.Tag = 2 Then
                pbx39.Visible = True
            End If
            If pbx40.Tag = 2 Then
                pbx40.Visible = True
            End If
        End If

        ' Checking cbx2 hides the boxes tagged 2. For example, if pbx1 to pbx20 are tagged 1 and
        ' pbx21 to pbx40 are tagged 2, checking both check boxes hides all forty boxes. Clearing
        ' only cbx2 then brings back pbx21 to pbx40, while pbx1 to pbx20 stay hidden.
        If cbx2.Checked = True Then
            If pbx1.Tag = 2 Then
                pbx1.Visible = False
            End If
            If pbx2.Tag = 2 Then
                pbx2.Visible = False
            End If
            If pbx3.Tag = 2 Then
                pbx3.Visible = False
            End If
            If pbx4.Tag = 2 Then
                pbx4.Visible = False
            End If
            If pbx5.Tag = 2 Then
                pbx5.Visible = False
            End If
            If pbx6.Tag = 2 Then
                pbx6.Visible = False
            End If
            If pbx7.Tag = 2 Then
                pbx7.Visible = False
            End If
            If pbx8.Tag = 2 Then
                pbx8.Visible = False
            End If
            If pbx9.Tag = 2 Then
                pbx9.Visible = False
            End If
            If pbx10.Tag = 2 Then
                pbx10.Visible = False
            End If
            If pbx11.Tag = 2 Then
                pbx11.Visible = False
            End If
            If pbx12.Tag = 2 Then
                pbx12.Visible = False
            End If
            If pbx13.Tag = 2 Then
                pbx13.Visible = False
            End If
            If pbx14.Tag = 2 Then
                pbx14.Visible = False
            End If
            If pbx15.Tag = 2 Then
                pbx15.Visible = False
            End If
            If pbx16.Tag = 2 Then
                pbx16.Visible = False
            End If
            If pbx17.Tag = 2 Then
                pbx17.Visible = False
            End If
            If pbx18.Tag = 2 Then
                pbx18.Visible = False
            End If
            If pbx19.Tag = 2 Then
                pbx19.Visible = False
            End If
            If pbx20.Tag = 2 Then
                pbx20.Visible = False
            End If
            If pbx21.Tag = 2 Then
                pbx21.Visible = False
            End If
            If pbx22.Tag = 2 Then
                pbx22.Visible = False
            End If
            If pbx23.Tag = 2 Then
                pbx23.Visible = False
            End If
            If pbx24.Tag = 2 Then
                pbx24.Visible = False
            End If
            If pbx25.Tag = 2 Then
                pbx25.Visible = False
            End If
            If pbx26.Tag = 2 Then
                pbx26.Visible = False
            End If
            If pbx27.Tag = 2 Then
                pbx27.Visible = False
            End If
            If pbx28.Tag = 2 Then
                pbx28.Visible = False
            End If
            If pbx29.Tag = 2 Then
                pbx29.Visible = False
            End If
            If pbx30.Tag = 2 Then
                pbx30.Visible = False
            End If
            If pbx31.Tag = 2 Then
                pbx31.Visible = False
            End If
            If pbx32.Tag = 2 Then
                pbx32.Visible = False
            End If
            If pbx33.Tag = 2 Then
                pbx33.Visible = False
            End If
            If pbx34.Tag = 2 Then
                pbx34.Visible = False
            End If
            If pbx35.Tag = 2 Then
                pbx35.Visible = False
            End If
            If pbx36.Tag = 2 Then
                pbx36.Visible = False
            End If
            If pbx37.Tag = 2 Then
                pbx37.Visible = False
            End If
            If pbx38.Tag = 2 Then
                pbx38.Visible = False
            End If
            If pbx39.Tag = 2 Then
                pbx39.Visible = False
            End If
            ' Nothing after the last box counts or records which boxes were hidden, so the next
            ' toggle relies on the Tags alone to find them again.
            If pbx40.Tag = 2 Then
                pbx40.Visible = False
            End If
        End If

    End Sub
#End Region
End Class
