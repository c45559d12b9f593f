Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets 17 dice and blanks slots 18 to 40, which is 40 - 17 = 23 slots. Every handler below
    ''' follows the same rule: choice N blanks the 40 - N slots from N + 1 to 40 and leaves the
    ''' lower slots untouched. Image.FromFile throws FileNotFoundException if the file at the fixed
    ''' absolute path is missing, and OutOfMemoryException if it is not a readable image. Either one
    ''' ends the handler at that slot, leaving earlier slots blanked and later ones as they were.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        ' Slots at or below the new quantity are not reset here. Going from 17 to 24 therefore
        ' leaves slots 18 to 24 showing the blank picture with Tag 0 until other code fills them
        ' again.
        intDiceQty = 17

        '##REMOVE-DICE################
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Tag 0 marks the slot as empty. It is set after the picture, so a failed load keeps the
        ' old Tag, and Tag 0 only ever appears together with the blank picture. Tag is an Object,
        ' so this stores a boxed Integer 0 rather than Nothing.
        pbx18.Tag = 0
        ' From here each slot takes the same two steps as slot 18, loading the blank picture and
        ' then setting Tag 0, in rising slot order. If the load for slot 19 throws, slot 18 is
        ' already blank while slots 19 to 40 still show what they did before.
        pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx19.Tag = 0
        pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx20.Tag = 0
        pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        ' Each call to Image.FromFile builds its own Image object from the file. Every box
        ' therefore holds a separate copy of the same blank picture rather than sharing one
        ' instance.
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' Slot 40 is the fixed upper end in every handler. Raising the limit means declaring
        ' another box and adding a picture and Tag pair to each handler, or the new slot keeps
        ' stale dice after a lower choice.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' This Tag write is the last statement of the handler. Once it runs, all 23 slots from 18
        ' to 40 carry both the blank picture and Tag 0, and no slot below 18 has been written.
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Sets 18 dice and blanks slots 19 to 40, which is 40 - 18 = 22 slots. Slot 18 is left as it
    ''' was, so if an earlier choice of 17 blanked it, it stays blank with Tag 0.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        ' The count is stored before any picture is loaded. If a load below throws, intDiceQty
        ' already reads 18 even though some slots above 18 may not be blanked yet.
        intDiceQty = 18
        '##REMOVE-DICE################
        pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Blanking starts at slot 19, one higher than in the 17 handler, so slot 18 is the only
        ' slot that handler writes and this one does not. Worked count: 22 slots times 2
        ' statements gives 44 assignments in this handler.
        pbx19.Tag = 0
        pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx20.Tag = 0
        pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        ' At this point slots 19 to 28 are done, which is 10 of the 22, and the remaining 12 pairs
        ' cover slots 29 to 40 in the same order.
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' Slot 40 closes the block as it does in the 17 handler. After a full run, slots 19 to 40
        ' are in the same state the 17 handler leaves them in.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Sets 19 dice and blanks slots 20 to 40, which is 40 - 19 = 21 slots. Slots 18 and 19 keep
    ''' their current picture and Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        ' Like the other handlers, it ignores sender and e. The chosen quantity comes only from
        ' which menu item's Click event fired, through the Handles clause.
        intDiceQty = 19
        '##REMOVE-DICE################
        pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The first blanked slot is 19 + 1 = 20. Compared with the 18 handler, slot 19 drops out
        ' of the blanked range, so whatever slot 19 holds, blank or not, stays as it is when
        ' switching from 18 to 19.
        pbx20.Tag = 0
        pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' Slot 40 is reached after 20 earlier pairs, 21 in total counting this one, which matches
        ' 40 - 19.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Sets 20 dice and blanks slots 21 to 40, which is 40 - 20 = 20 slots. Slots 18 to 20 keep
    ''' their current picture and Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        ' intDiceQty becomes 20 whatever its previous value was. No check compares the old and new
        ' values, so choosing 20 after 24 and choosing 20 after 17 run exactly the same
        ' statements.
        intDiceQty = 20
        '##REMOVE-DICE################
        pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The range here is 21 to 40. Going from 24 down to 20 blanks slots 21 to 24 along with 25
        ' to 40. Slots 25 to 40 are already blank if the 24 handler ran last and nothing has
        ' filled them since.
        pbx21.Tag = 0
        pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' The final pair leaves the 20 slots from 21 to 40 blank, and every slot at or below 20 as
        ' it was.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Sets 21 dice and blanks slots 22 to 40, which is 40 - 21 = 19 slots. Slots 18 to 21 keep
    ''' their current picture and Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        ' Apart from the start slot, the value written here is the only difference from the other
        ' handlers. The handler never reads intDiceQty, so its result does not depend on any
        ' earlier choice.
        intDiceQty = 21
        '##REMOVE-DICE################

        pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The start slot is 22 = 21 + 1. As a trace, moving from 23 down to 21 blanks slots 22 and
        ' 23, which the 23 handler left alone, and blanks 24 to 40 again.
        pbx22.Tag = 0
        pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' After this pair, the 19 slots from 22 to 40 hold Tag 0. Slot 21 and below are not
        ' written by this handler.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Sets 22 dice and blanks slots 23 to 40, which is 40 - 22 = 18 slots. Slots 18 to 22 keep
    ''' their current picture and Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' The blanked range that follows is written out slot by slot, not derived from this
        ' number. Changing the quantity without changing the start slot breaks the N + 1 to 40
        ' rule that the handlers share.
        intDiceQty = 22
        '##REMOVE-DICE################

        pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The first slot is 23. Running this handler after the 24 handler blanks slots 23 and 24
        ' in addition to 25 to 40.
        pbx23.Tag = 0
        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' Slot 40 is reached after 17 pairs, making 18 in total, as 40 - 22 gives.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Sets 23 dice and blanks slots 24 to 40, which is 40 - 23 = 17 slots. Slots 18 to 23 keep
    ''' their current picture and Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        ' Setting 23 changes only the count. This handler loads no picture into slot 23 or any
        ' slot below it.
        intDiceQty = 23
        '##REMOVE-DICE################

        pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The blanked range is 24 to 40. Only slot 24 separates this range from the 24 handler's
        ' range, which starts at 25.
        pbx24.Tag = 0
        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' After this pair, the blank picture has been loaded 17 times in this call, once for each
        ' slot from 24 to 40.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub
    ''' <summary>
    ''' Highest choice shown. It sets 24 dice and blanks slots 25 to 40, which is 40 - 24 = 16
    ''' slots. Picking the same choice twice reloads the blank picture into the same slots and sets
    ''' the same Tag values, so the visible state does not change.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' When coming down from a larger number held elsewhere, the slots above 24 are blanked
        ' here. When coming up from a smaller choice, slots between the old and new number are not
        ' refilled and stay blank until other code fills them.
        intDiceQty = 24
        '##REMOVE-DICE################

        pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The start slot 25 is the highest among these handlers. This handler therefore writes the
        ' fewest slots, 16, which is 32 statements in all.
        pbx25.Tag = 0
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' Slot 40 again ends the block. Whatever the previous choice, slots 25 to 40 now hold the
        ' blank picture and Tag 0, while slot 24 and below keep their prior state.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
        '##REMOVE-DICE################
    End Sub

End Class
