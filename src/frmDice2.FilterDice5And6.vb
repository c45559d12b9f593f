Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This runs on every change of cbx5.Checked, including changes made from code, not only
    ''' clicks. It sets Visible only on boxes whose Tag is 5 at the moment of the change. Dice with
    ''' any other value keep their current visibility.
    ''' </summary>
    Private Sub cbx5_CheckedChanged(sender As Object, e As System.EventArgs) Handles cbx5.CheckedChanged
        ' Unchecking forces every box tagged 5 to be visible, whatever hid it. It does not restore
        ' the visibility each box had before cbx5 was checked. A die that was hidden while tagged
        ' 5 and later given another value no longer matches here and stays hidden.
        If cbx5.Checked = False Then
            ' Tag is an Object, so this comparison is late bound and compiles only with Option
            ' Strict Off. A Tag left as Nothing compares as zero and never matches. A numeric
            ' string such as "5" is converted to a number and matches.
            If pbx1.Tag = 5 Then
                ' Setting Visible to True sets only this box's own flag. In Windows Forms, a
                ' control inside a hidden parent container still reads Visible as False, so a box
                ' shown here may not appear on screen.
                pbx1.Visible = True
            End If
            ' Each box is tested on its own, so one pass can match several boxes. Example: with
            ' pbx3 and pbx9 tagged 5 and pbx7 tagged 2, unchecking shows pbx3 and pbx9, and pbx7
            ' keeps whatever state it had.
            If pbx2.Tag = 5 Then
                pbx2.Visible = True
            End If
            If pbx3.Tag = 5 Then
                pbx3.Visible = True
            End If
            If pbx4.Tag = 5 Then
                pbx4.Visible = True
            End If
            ' The tests run in order from pbx1 to pbx40. If a Tag holds a string that cannot be
            ' read as a number, the late-bound comparison throws InvalidCastException. The handler
            ' then stops, so the boxes before it have already changed and the rest have not.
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
            ' Example of that partial update: if pbx12.Tag holds non-numeric text, pbx1 to pbx11
            ' are already handled, pbx12 is left unchanged when the exception is thrown, and pbx13
            ' to pbx40 are never examined.
            If pbx9.Tag = 5 Then
                pbx9.Visible = True
            End If
            If pbx10.Tag = 5 Then
                pbx10.Visible = True
            End If
            If pbx11.Tag = 5 Then
                pbx11.Visible = True
            End If
            If pbx12.Tag = 5 Then
                pbx12.Visible = True
            End If
            If pbx13.Tag = 5 Then
                pbx13.Visible = True
            End If
            If pbx14.Tag = 5 Then
                pbx14.Visible = True
            End If
            ' The comparison is numeric, so a Tag of 5.0 as a Double or 5 as a Decimal also
            ' matches. A Tag such as 5.5 or 50 does not match, and neither block of this handler
            ' touches that box.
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
            ' Only the forty boxes pbx1 to pbx40 are covered. Another die needs its own test in
            ' all four blocks of this file, or neither filter will ever show or hide it.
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
            ' Nothing here changes a Tag, so running this block twice in a row gives the same
            ' result as running it once.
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
            If pbx40.Tag = 5 Then
                pbx40.Visible = True
            End If

        End If
        ' Checked cannot change between the two tests, so exactly one of the False and True blocks
        ' runs per event. Checking hides only the boxes tagged 5 right now. If a box's Tag becomes
        ' 5 afterwards, this handler does not hide it until cbx5 is toggled again.
        If cbx5.Checked = True Then
            ' Example: with pbx3 and pbx9 tagged 5, checking hides both. If pbx9 is then given the
            ' value 4 and cbx5 is unchecked, only pbx3 comes back, and pbx9 stays hidden until
            ' other code sets it visible.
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
            ' A box that is already hidden is simply set hidden again. The block keeps no record
            ' of which boxes it hid, so the show step has to find them again by their current Tag.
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
            ' With cbx5 and cbx6 both checked, every box tagged 5 or 6 is hidden. Unchecking cbx5
            ' then shows only the boxes tagged 5, because this handler never looks at 6s and the
            ' boxes tagged 6 stay hidden.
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
                pbx40.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' This follows the same pattern as cbx5, for face 6. The two handlers test different Tag
    ''' values, so no box is touched by both. A box tagged 6 keeps its visibility when cbx5 changes.
    ''' </summary>
    Private Sub cbx6_CheckedChanged(sender As Object, e As System.EventArgs) Handles cbx6.CheckedChanged
        ' Unchecking shows every box tagged 6, including any that was hidden for another reason. A
        ' box hidden while tagged 6 whose Tag has since changed is not matched and stays hidden.
        If cbx6.Checked = False Then
            ' The test against 6 uses the same late-bound numeric comparison as cbx5's handler. A
            ' Tag of non-numeric text throws InvalidCastException here and leaves every later box
            ' in its old state.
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
            ' Example: with cbx5 and cbx6 both checked, unchecking cbx6 shows the boxes tagged 6
            ' only. The boxes tagged 5 stay hidden until cbx5 is unchecked.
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
            ' A Tag of 6.0 or the string "6" matches, while 60 or 6.5 do not. The test is numeric
            ' equality, not a text match on the digit.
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
            ' The handler only reads Tag and only sets Visible, so toggling cbx6 never changes the
            ' value a die holds, only whether it is shown.
            If pbx39.Tag = 6 Then
                pbx39.Visible = True
            End If
            If pbx40.Tag = 6 Then
                pbx40.Visible = True
            End If

        End If
        ' This hides the boxes tagged 6 at this moment only. A box whose Tag changes to 6 later is
        ' not hidden by this handler until cbx6 is toggled again.
        If cbx6.Checked = True Then
            ' Example: with pbx2, pbx15 and pbx40 tagged 6, checking cbx6 hides those three. A box
            ' tagged 5 between them, such as pbx7, keeps whatever state cbx5 gave it.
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
            ' This block only ever assigns False, so checking cbx6 never reveals a box. A box
            ' hidden by cbx5 or by other code stays hidden no matter what its Tag is.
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
            ' The result does not depend on the order of the boxes when every Tag is numeric,
            ' because each assignment affects only its own box. Order matters only when a
            ' comparison throws partway through.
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
                ' Boxes are hidden one at a time in order. If a later box's Tag cannot be compared
                ' with 6, the boxes before it are already hidden and the rest keep their old
                ' state.
                pbx40.Visible = False
            End If

        End If
    End Sub

End Class
