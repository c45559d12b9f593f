Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged fires whenever Checked changes, including when code sets it. Setting
    ''' cbx1.Checked in code therefore hides or shows group 1 just as a click does. Only Visible is
    ''' changed, so a hidden die keeps its Tag and reappears as it was.
    ''' </summary>
    Private Sub cbx1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbx1.CheckedChanged
        ' Unchecked shows every die whose Tag is 1. Visible is forced to True even for a group-1
        ' die that was hidden some other way, so unchecking reveals the whole group, not just the
        ' dice that checking hid.
        If cbx1.Checked = False Then
            ' Tag is an Object, so this comparison is late-bound and needs Option Strict Off. A
            ' Tag of Nothing compares as zero and never matches. A Tag holding the string "1" is
            ' converted and matches like the number 1.
            If pbx1.Tag = 1 Then
                ' Setting Visible to True on a die that is already visible changes nothing and
                ' raises no VisibleChanged event, so dice already on screen are unaffected. A die
                ' inside a hidden container still reads Visible as False after this line, because
                ' Visible reports False while any parent is hidden.
                pbx1.Visible = True
            End If
            ' Each die has its own If, with no Else and no early exit, so all 40 tests run on
            ' every event. Example: with pbx1 tagged 1 and pbx2 tagged 2, unchecking cbx1 shows
            ' pbx1 above and this test skips pbx2.
            If pbx2.Tag = 1 Then
                pbx2.Visible = True
            End If
            If pbx3.Tag = 1 Then
                pbx3.Visible = True
            End If
            If pbx4.Tag = 1 Then
                pbx4.Visible = True
            End If
            ' The late-bound comparison has to turn the Tag into a number. A Tag holding a string
            ' with no number in it cannot be converted and throws InvalidCastException. The
            ' handler then stops at that die: the dice before it have already changed and those
            ' after it have not.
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
            ' A Double Tag is compared by value. A Tag of 1.0 matches here, while a Tag of 1.5
            ' matches neither this test nor the Tag 2 tests, so no checkbox in this file ever
            ' changes that die.
            If pbx10.Tag = 1 Then
                pbx10.Visible = True
            End If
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
            ' The test is plain equality, not a range. A die with Tag 0, 3, 11 or any value other
            ' than 1 and 2 belongs to neither group, so its Visible is never written by either
            ' handler.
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
            ' The dice are tested in order from pbx1 to pbx40, but the order does not change the
            ' result. Each die's outcome depends only on its own Tag and on cbx1.Checked, never on
            ' another die.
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
            ' The Tag is read only while this handler runs. A die retagged from 2 to 1 while cbx1
            ' is checked keeps its current visibility until cbx1 next changes state, because
            ' nothing here runs again on its own.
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
            ' Hiding a die only clears Visible, and the control remains on the form. Its Tag can
            ' still be read and changed while it is hidden, which is why the show branch can find
            ' it again later.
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
            ' Both branches key only on Tag. Any two dice with the same Tag therefore end in the
            ' same state: both visible after an uncheck and both hidden after a check.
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
            ' pbx40 is the last die listed. A die added beyond it must also be added to all four
            ' lists in the two handlers, or its checkbox will not reach it.
            If pbx40.Tag = 1 Then
                ' After this line, every die tagged 1 is visible whatever cbx2's state is. The Tag
                ' 2 dice are never matched here, so any of them that cbx2 hid stay hidden.
                pbx40.Visible = True
            End If
        End If
        ' Checked hides the same set of dice. The two If blocks test opposite values of a Boolean,
        ' so exactly one runs per event. Example: with 25 dice tagged 1 and 15 tagged 2, checking
        ' cbx1 hides 25 and leaves 15 on screen.
        If cbx1.Checked = True Then
            ' CheckBox raises CheckedChanged only when the value actually changes. Setting Checked
            ' to True when it is already True does not run this block again, so a group-1 die
            ' shown some other way stays shown until cbx1 really toggles.
            If pbx1.Tag = 1 Then
                pbx1.Visible = False
            End If
            ' Example: when cbx1 becomes checked, pbx2 tagged 1 and visible is hidden here. If
            ' pbx2 is instead tagged 2, it is skipped and keeps whatever visibility cbx2 last gave
            ' it.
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
            ' Nothing records which dice this branch hid; the only trace is each die's Visible
            ' value. The uncheck branch therefore works out its set again from the Tags rather
            ' than undoing a saved list.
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
            ' Each die whose Visible changes from True to False raises its own VisibleChanged
            ' event right away, before the next test runs. Code handling that event sees the
            ' earlier dice already hidden and the later ones not yet changed.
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
            ' Example: with 30 dice tagged 1, 8 tagged 2 and 2 with another Tag, checking both
            ' boxes leaves only those 2 dice on screen.
            If pbx40.Tag = 1 Then
                pbx40.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' This mirrors cbx1_CheckedChanged for Tag 2. Neither handler touches the other's dice, so the
    ''' groups can be hidden and shown in any order. With both boxes checked, only dice with some
    ''' other Tag stay visible.
    ''' </summary>
    Private Sub cbx2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbx2.CheckedChanged
        ' The Tag is read at this moment, not when the die was hidden. A die hidden while tagged 1
        ' and then retagged 2 is shown by unchecking cbx2, and unchecking cbx1 no longer reaches
        ' it.
        If cbx2.Checked = False Then
            ' The same conversion rules apply with 2 in place of 1. A string "2" matches, a Double
            ' 2.0 matches, and a Tag of Nothing never matches.
            If pbx1.Tag = 2 Then
                pbx1.Visible = True
            End If
            ' This handler never reads cbx1.Checked. With cbx1 checked and cbx2 just unchecked,
            ' the dice tagged 2 are shown here while the dice tagged 1 stay hidden.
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
            If pbx14.Tag = 2 Then
                pbx14.Visible = True
            End If
            ' Tags such as 12 or 20 do not match 2, because the whole value is compared and not
            ' its digits.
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
            ' Showing a die here does not depend on why it was hidden. A die tagged 2 that was
            ' hidden by other code still becomes visible when cbx2 is unchecked.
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
            ' After this line, every die tagged 2 is visible. Only dice tagged 1 or outside both
            ' groups can still be hidden, depending on cbx1 and any other code.
            If pbx40.Tag = 2 Then
                pbx40.Visible = True
            End If
        End If
        ' Dice whose Tag is not 2 are skipped here. A group-1 die already hidden by cbx1 stays
        ' hidden, and one still showing stays shown.
        If cbx2.Checked = True Then
            ' Example: with cbx1 unchecked, a visible pbx1 tagged 2 is hidden here, while a
            ' visible pbx1 tagged 1 is skipped and stays on screen.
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
            ' Provided no Tag changes and no other code sets Visible, a die tagged 1 or 2 ends up
            ' visible exactly when the checkbox for its Tag is unchecked. Each box's last state
            ' decides its own group.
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
            ' When this block ends, every die tagged 2 is hidden. Dice tagged 1 keep the state
            ' cbx1 last set, and dice with any other Tag are unchanged.
            If pbx40.Tag = 2 Then
                pbx40.Visible = False
            End If
        End If
    End Sub

End Class
