' Hides or reshows picture boxes by their Tag value when one of two check boxes changes. Checking
' cbx3 hides every box among pbx1 through pbx40 whose Tag equals 3, and unchecking it shows them
' again; cbx4 does the same for Tag 4. Both handlers scan the same fixed set of forty picture
' boxes and keep no state of their own, so the boxes' visibility is the only record of the filter.
' A box holds a single Tag value, so the two handlers act on separate boxes and can be toggled in
' any order without undoing each other's work.
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each change of cbx3.Checked, whether from a click or from code setting the property.
    ''' Assigning Checked its current value raises no change event, so visibility then stays as it
    ''' is.
    ''' </summary>
    Private Sub cbx3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbx3.CheckedChanged
        ' In the unchecked branch, every box tagged 3 is made visible. Visible is set to True
        ' unconditionally, so a tagged box hidden for any other reason also reappears here.
        If Not cbx3.Checked Then
            ' Tag is an Object, so the comparison with 3 is resolved at run time. A Tag of Nothing
            ' compares as zero and fails, and a numeric string such as "3" is converted and
            ' matches. Boxes whose Tag holds any other number are left exactly as they were.
            If pbx1.Tag = 3 Then pbx1.Visible = True
            If pbx2.Tag = 3 Then pbx2.Visible = True
            If pbx3.Tag = 3 Then pbx3.Visible = True
            If pbx4.Tag = 3 Then pbx4.Visible = True
            If pbx5.Tag = 3 Then pbx5.Visible = True
            If pbx6.Tag = 3 Then pbx6.Visible = True
            If pbx7.Tag = 3 Then pbx7.Visible = True
            If pbx8.Tag = 3 Then pbx8.Visible = True
            If pbx9.Tag = 3 Then pbx9.Visible = True
            If pbx10.Tag = 3 Then pbx10.Visible = True
            If pbx11.Tag = 3 Then pbx11.Visible = True
            If pbx12.Tag = 3 Then pbx12.Visible = True
            If pbx13.Tag = 3 Then pbx13.Visible = True
            If pbx14.Tag = 3 Then pbx14.Visible = True
            If pbx15.Tag = 3 Then pbx15.Visible = True
            If pbx16.Tag = 3 Then pbx16.Visible = True
            If pbx17.Tag = 3 Then pbx17.Visible = True
            If pbx18.Tag = 3 Then pbx18.Visible = True
            If pbx19.Tag = 3 Then pbx19.Visible = True
            If pbx20.Tag = 3 Then pbx20.Visible = True
            If pbx21.Tag = 3 Then pbx21.Visible = True
            If pbx22.Tag = 3 Then pbx22.Visible = True
            If pbx23.Tag = 3 Then pbx23.Visible = True
            If pbx24.Tag = 3 Then pbx24.Visible = True
            If pbx25.Tag = 3 Then pbx25.Visible = True
            If pbx26.Tag = 3 Then pbx26.Visible = True
            If pbx27.Tag = 3 Then pbx27.Visible = True
            If pbx28.Tag = 3 Then pbx28.Visible = True
            If pbx29.Tag = 3 Then pbx29.Visible = True
            If pbx30.Tag = 3 Then pbx30.Visible = True
            If pbx31.Tag = 3 Then pbx31.Visible = True
            If pbx32.Tag = 3 Then pbx32.Visible = True
            If pbx33.Tag = 3 Then pbx33.Visible = True
            If pbx34.Tag = 3 Then pbx34.Visible = True
            If pbx35.Tag = 3 Then pbx35.Visible = True
            If pbx36.Tag = 3 Then pbx36.Visible = True
            If pbx37.Tag = 3 Then pbx37.Visible = True
            If pbx38.Tag = 3 Then pbx38.Visible = True
            If pbx39.Tag = 3 Then pbx39.Visible = True
            If pbx40.Tag = 3 Then pbx40.Visible = True
        End If
        ' In the checked branch, each box tagged 3 is hidden. This test is the exact opposite of
        ' the one above, so only one of the two branches runs per event. Example: with pbx12.Tag =
        ' 3 and pbx13.Tag = 4, checking cbx3 hides pbx12 and leaves pbx13 untouched.
        If cbx3.Checked Then
            If pbx1.Tag = 3 Then pbx1.Visible = False
            If pbx2.Tag = 3 Then pbx2.Visible = False
            If pbx3.Tag = 3 Then pbx3.Visible = False
            If pbx4.Tag = 3 Then pbx4.Visible = False
            If pbx5.Tag = 3 Then pbx5.Visible = False
            If pbx6.Tag = 3 Then pbx6.Visible = False
            If pbx7.Tag = 3 Then pbx7.Visible = False
            If pbx8.Tag = 3 Then pbx8.Visible = False
            If pbx9.Tag = 3 Then pbx9.Visible = False
            If pbx10.Tag = 3 Then pbx10.Visible = False
            If pbx11.Tag = 3 Then pbx11.Visible = False
            If pbx12.Tag = 3 Then pbx12.Visible = False
            If pbx13.Tag = 3 Then pbx13.Visible = False
            If pbx14.Tag = 3 Then pbx14.Visible = False
            If pbx15.Tag = 3 Then pbx15.Visible = False
            If pbx16.Tag = 3 Then pbx16.Visible = False
            If pbx17.Tag = 3 Then pbx17.Visible = False
            If pbx18.Tag = 3 Then pbx18.Visible = False
            If pbx19.Tag = 3 Then pbx19.Visible = False
            If pbx20.Tag = 3 Then pbx20.Visible = False
            If pbx21.Tag = 3 Then pbx21.Visible = False
            If pbx22.Tag = 3 Then pbx22.Visible = False
            If pbx23.Tag = 3 Then pbx23.Visible = False
            If pbx24.Tag = 3 Then pbx24.Visible = False
            If pbx25.Tag = 3 Then pbx25.Visible = False
            If pbx26.Tag = 3 Then pbx26.Visible = False
            If pbx27.Tag = 3 Then pbx27.Visible = False
            If pbx28.Tag = 3 Then pbx28.Visible = False
            If pbx29.Tag = 3 Then pbx29.Visible = False
            If pbx30.Tag = 3 Then pbx30.Visible = False
            If pbx31.Tag = 3 Then pbx31.Visible = False
            If pbx32.Tag = 3 Then pbx32.Visible = False
            If pbx33.Tag = 3 Then pbx33.Visible = False
            If pbx34.Tag = 3 Then pbx34.Visible = False
            If pbx35.Tag = 3 Then pbx35.Visible = False
            If pbx36.Tag = 3 Then pbx36.Visible = False
            If pbx37.Tag = 3 Then pbx37.Visible = False
            If pbx38.Tag = 3 Then pbx38.Visible = False
            If pbx39.Tag = 3 Then pbx39.Visible = False
            ' The list ends at pbx40, so a picture box outside pbx1 to pbx40 is never filtered,
            ' even if its Tag is 3. A box added to the set must be listed in both branches here
            ' and in both branches of the cbx4 handler to take part.
            If pbx40.Tag = 3 Then pbx40.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the cbx3 handler, with 4 as the matching Tag. The two handlers
    ''' share no variables, only the picture boxes and their Tag values.
    ''' </summary>
    Private Sub cbx4_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbx4.CheckedChanged
        ' Unchecking cbx4 sets every box tagged 4 visible, including boxes that are already
        ' visible. Setting Visible to True on a shown box changes nothing, so no prior check is
        ' needed.
        If Not cbx4.Checked Then
            If pbx1.Tag = 4 Then pbx1.Visible = True
            If pbx2.Tag = 4 Then pbx2.Visible = True
            If pbx3.Tag = 4 Then pbx3.Visible = True
            If pbx4.Tag = 4 Then pbx4.Visible = True
            If pbx5.Tag = 4 Then pbx5.Visible = True
            If pbx6.Tag = 4 Then pbx6.Visible = True
            If pbx7.Tag = 4 Then pbx7.Visible = True
            If pbx8.Tag = 4 Then pbx8.Visible = True
            If pbx9.Tag = 4 Then pbx9.Visible = True
            If pbx10.Tag = 4 Then pbx10.Visible = True
            If pbx11.Tag = 4 Then pbx11.Visible = True
            If pbx12.Tag = 4 Then pbx12.Visible = True
            If pbx13.Tag = 4 Then pbx13.Visible = True
            If pbx14.Tag = 4 Then pbx14.Visible = True
            If pbx15.Tag = 4 Then pbx15.Visible = True
            If pbx16.Tag = 4 Then pbx16.Visible = True
            If pbx17.Tag = 4 Then pbx17.Visible = True
            If pbx18.Tag = 4 Then pbx18.Visible = True
            If pbx19.Tag = 4 Then pbx19.Visible = True
            If pbx20.Tag = 4 Then pbx20.Visible = True
            If pbx21.Tag = 4 Then pbx21.Visible = True
            If pbx22.Tag = 4 Then pbx22.Visible = True
            If pbx23.Tag = 4 Then pbx23.Visible = True
            If pbx24.Tag = 4 Then pbx24.Visible = True
            If pbx25.Tag = 4 Then pbx25.Visible = True
            If pbx26.Tag = 4 Then pbx26.Visible = True
            If pbx27.Tag = 4 Then pbx27.Visible = True
            If pbx28.Tag = 4 Then pbx28.Visible = True
            If pbx29.Tag = 4 Then pbx29.Visible = True
            If pbx30.Tag = 4 Then pbx30.Visible = True
            If pbx31.Tag = 4 Then pbx31.Visible = True
            If pbx32.Tag = 4 Then pbx32.Visible = True
            If pbx33.Tag = 4 Then pbx33.Visible = True
            If pbx34.Tag = 4 Then pbx34.Visible = True
            If pbx35.Tag = 4 Then pbx35.Visible = True
            If pbx36.Tag = 4 Then pbx36.Visible = True
            If pbx37.Tag = 4 Then pbx37.Visible = True
            If pbx38.Tag = 4 Then pbx38.Visible = True
            If pbx39.Tag = 4 Then pbx39.Visible = True
            If pbx40.Tag = 4 Then pbx40.Visible = True
        End If
        ' Example: if pbx7.Tag = 4 and cbx4 becomes checked, pbx7.Visible becomes False. A later
        ' change of cbx3 skips pbx7 because 4 is not 3, so within these handlers only unchecking
        ' cbx4 brings it back.
        If cbx4.Checked Then
            If pbx1.Tag = 4 Then pbx1.Visible = False
            If pbx2.Tag = 4 Then pbx2.Visible = False
            If pbx3.Tag = 4 Then pbx3.Visible = False
            If pbx4.Tag = 4 Then pbx4.Visible = False
            If pbx5.Tag = 4 Then pbx5.Visible = False
            If pbx6.Tag = 4 Then pbx6.Visible = False
            If pbx7.Tag = 4 Then pbx7.Visible = False
            If pbx8.Tag = 4 Then pbx8.Visible = False
            If pbx9.Tag = 4 Then pbx9.Visible = False
            If pbx10.Tag = 4 Then pbx10.Visible = False
            If pbx11.Tag = 4 Then pbx11.Visible = False
            If pbx12.Tag = 4 Then pbx12.Visible = False
            If pbx13.Tag = 4 Then pbx13.Visible = False
            If pbx14.Tag = 4 Then pbx14.Visible = False
            If pbx15.Tag = 4 Then pbx15.Visible = False
            If pbx16.Tag = 4 Then pbx16.Visible = False
            If pbx17.Tag = 4 Then pbx17.Visible = False
            If pbx18.Tag = 4 Then pbx18.Visible = False
            If pbx19.Tag = 4 Then pbx19.Visible = False
            If pbx20.Tag = 4 Then pbx20.Visible = False
            If pbx21.Tag = 4 Then pbx21.Visible = False
            If pbx22.Tag = 4 Then pbx22.Visible = False
            If pbx23.Tag = 4 Then pbx23.Visible = False
            If pbx24.Tag = 4 Then pbx24.Visible = False
            If pbx25.Tag = 4 Then pbx25.Visible = False
            If pbx26.Tag = 4 Then pbx26.Visible = False
            If pbx27.Tag = 4 Then pbx27.Visible = False
            If pbx28.Tag = 4 Then pbx28.Visible = False
            If pbx29.Tag = 4 Then pbx29.Visible = False
            If pbx30.Tag = 4 Then pbx30.Visible = False
            If pbx31.Tag = 4 Then pbx31.Visible = False
            If pbx32.Tag = 4 Then pbx32.Visible = False
            If pbx33.Tag = 4 Then pbx33.Visible = False
            If pbx34.Tag = 4 Then pbx34.Visible = False
            If pbx35.Tag = 4 Then pbx35.Visible = False
            If pbx36.Tag = 4 Then pbx36.Visible = False
            If pbx37.Tag = 4 Then pbx37.Visible = False
            If pbx38.Tag = 4 Then pbx38.Visible = False
            If pbx39.Tag = 4 Then pbx39.Visible = False
            ' The same forty-box bound applies as in the cbx3 handler, so boxes beyond pbx40 are
            ' never examined.
            If pbx40.Tag = 4 Then pbx40.Visible = False
        End If
    End Sub
End Class
