Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Quantity 17 blanks slots 18 through 40, which is 23 slots and 23 separate file loads. Slots
    ''' 1 to 17 keep whatever face and Tag they already had, because nothing here rolls them. Slots
    ''' that are already blank are reloaded anyway on every click.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem17.Click
        ' The quantity is stored before any file is read. If a load below throws, the new count is
        ' already in effect while some slots above it still show old faces and values.
        intDiceQty = 17
        ' Image.FromFile opens and decodes the file on every call, so each slot gets its own Image
        ' object. It throws FileNotFoundException when the absolute path is missing and
        ' OutOfMemoryException when the file is not a valid image format. GDI+ keeps the file
        ' locked while any image loaded from it is alive.
        pbx18.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Tag is cleared only after the image loads. A failed load therefore leaves this slot's
        ' old value in place as well as its old face. The 0 is stored as a boxed Integer, not
        ' Nothing, so a test for Nothing on a blanked slot is false.
        pbx18.Tag = 0
        ' Slots are reset in ascending order, so a load that throws partway leaves one unbroken
        ' blank run that starts at the quantity plus one. For example, if the call for pbx30
        ' failed in this handler, pbx18 to pbx29 (12 slots) would already be blank with Tag 0.
        ' pbx30 to pbx40 (11 slots) would keep their old faces and values, and the stored quantity
        ' would already read 17.
        pbx19.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx19.Tag = 0
        ' Setting Image makes the PictureBox invalidate itself, but the actual repaint waits for
        ' the message loop. This handler runs on the UI thread and never yields in between, so all
        ' 23 slots appear to change together when it returns, not one after another as the
        ' statements run.
        pbx20.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx20.Tag = 0
        ' The Image that the PictureBox showed before is replaced by reference and is not disposed
        ' anywhere in this handler. How long it lives then depends on any other references to it
        ' and on garbage collection.
        pbx21.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        ' Every slot receives a distinct Image object even though the file is the same. Disposing
        ' one slot's image later would leave the other slots' images drawable. Sharing a single
        ' Image across slots would instead tie all of them to one object.
        pbx22.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        ' The path is absolute, so the result does not depend on the process's current directory.
        ' It works only when the images folder sits at exactly that location on the C drive,
        ' whatever folder the program itself runs from.
        pbx23.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        ' pbx24 is blanked by every handler in this file except the one for quantity 24, which
        ' keeps it in play. Slots 18 to 24 are therefore the band whose state differs between
        ' these eight choices; everything above it ends the same way.
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        ' From pbx25 onward the slot is reset by all eight handlers here. After any menu choice
        ' from 17 to 24, slots 25 through 40 therefore show the blank face and hold Tag 0.
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        ' Code that reads a slot's value back with CInt or Convert.ToInt32 gets 0 for a blanked
        ' slot. A blanked slot and any other slot whose Tag holds 0 look the same to such code.
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        ' There is no Try block, so a failed load ends the handler at that statement. The
        ' exception leaves the Click handler and is then dealt with by whatever the application
        ' does with unhandled exceptions on the UI thread. No later pair in the list runs.
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        ' The same path literal appears once per reset pair in every handler: 23 + 22 + ... + 16 =
        ' 156 times across the eight handlers. Moving or renaming the blank image means editing
        ' all of them. Missing one makes only that handler throw, and only at that slot.
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        ' pbx40 is the last slot, so the reset range of every handler ends on this pair.
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' When this last pair completes, slots 18 to 40 all hold Tag 0. If slots 1 to 17 hold
        ' numbers, a sum of Tags over all 40 slots then equals the sum over slots 1 to 17 alone.
        pbx40.Tag = 0

    End Sub

    ''' <summary>
    ''' Same pattern as the 17 handler, one slot shorter: quantity 18 blanks slots 19 through 40,
    ''' which is 22 slots. In general, choosing N blanks 40 − N slots. Lowering the count from 24 to
    ''' 18 blanks 19 through 24 along with the rest. Raising it from 17 to 18 leaves slot 18 as the
    ''' 17 handler left it, blank with Tag 0, because no handler restores a slot.
    ''' </summary>
    Private Sub ToolStripMenuItem18_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem18.Click
        ' The assignment is unconditional and does not compare against the current quantity.
        ' Choosing 18 while the quantity is already 18 still stores 18 and reruns all 22 loads,
        ' leaving the same visible result.
        intDiceQty = 18
        ' The reset starts one above the chosen quantity. Starting at pbx18 here would blank a die
        ' that is meant to stay in play.
        pbx19.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx19.Tag = 0
        ' This list is exactly the 17 handler's list with its first pair removed. For any quantity
        ' N in this file, the list is the run pbx(N+1) to pbx40. A change to how one slot is reset
        ' has to be repeated in every handler that lists that slot, which for pbx25 and above is
        ' all eight.
        pbx20.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx20.Tag = 0
        pbx21.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0

    End Sub

    ''' <summary>
    ''' Quantity 19 blanks slots 20 through 40, which is 21 slots. Slots 1 to 19 are left as they
    ''' were.
    ''' </summary>
    Private Sub ToolStripMenuItem19_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem19.Click
        ' Each handler is bound to its menu item only through its Handles clause, so renaming the
        ' menu item means updating that clause. Neither sender nor e is read, so the handler
        ' behaves the same whatever object or event arguments are passed when it runs.
        intDiceQty = 19
        ' Both the image and the Tag are reset for each slot. Blanking only the picture would
        ' leave a hidden value on a slot that is no longer shown.
        pbx20.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Assigning Tag does not repaint the slot. Only the Image assignment above changes what
        ' the user sees, so a slot's face and its stored value can drift apart with no visible
        ' sign if one of the two statements is dropped.
        pbx20.Tag = 0
        pbx21.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Switching from 19 to 17 would blank pbx18 and pbx19 as well. Switching from 17 to 19
        ' blanks nothing new among slots 1 to 19, because this handler starts at pbx20.
        pbx23.Tag = 0
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0

    End Sub

    ''' <summary>
    ''' Quantity 20 starts the reset at pbx21, so 40 − 20 = 20 slots are blanked.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem20.Click
        ' At quantity 20 the slots split evenly: slots 1 to 20 are kept, and slots 21 to 40, also
        ' 20 slots, are blanked.
        intDiceQty = 20
        pbx21.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0

    End Sub

    ''' <summary>
    ''' Quantity 21 blanks slots 22 through 40, which is 19 slots.
    ''' </summary>
    Private Sub ToolStripMenuItem21_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem21.Click
        ' Quantity 21 keeps 21 slots and blanks 19. That is one fewer than the 20 handler, because
        ' pbx21 is no longer in the reset list.
        intDiceQty = 21
        pbx22.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        pbx23.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0

    End Sub

    ''' <summary>
    ''' Quantity 22 blanks slots 23 through 40, which is 18 slots.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem22.Click
        ' The first slot reset here is pbx23. pbx22, the highest kept slot, is untouched, so its
        ' face and Tag are whatever the last roll or earlier handler left there.
        intDiceQty = 22
        pbx23.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx23.Tag = 0
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Quantity 23 blanks slots 24 through 40, which is 17 slots.
    ''' </summary>
    Private Sub ToolStripMenuItem23_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem23.Click
        ' Going from 24 to 23 changes only pbx24 among slots 1 to 24. Slots 25 to 40 are already
        ' blank after the 24 handler and are simply reloaded with the same face and Tag.
        intDiceQty = 23
        ' pbx24 is the only slot that this handler resets and the 24 handler does not, which is
        ' why it heads this list and is absent from the next one.
        pbx24.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx24.Tag = 0
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0

    End Sub

    ''' <summary>
    ''' Quantity 24 is the highest choice in this file. It blanks slots 25 through 40, which is 16
    ''' slots, and leaves slots 1 to 24 untouched.
    ''' </summary>
    Private Sub ToolStripMenuItem24_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem24.Click
        ' This handler does the least work in the file: 16 image loads and 16 Tag resets, against
        ' 23 of each for quantity 17. On a failed load it also leaves the shortest possible mixed
        ' run.
        intDiceQty = 24
        ' With the larger quantities the list simply starts later. Each handler's first slot must
        ' be its own quantity plus one, and its last must be pbx40.
        pbx25.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx25.Tag = 0
        ' From pbx26 to the end, the pairs here match the tail of every other handler in this
        ' file, each image assignment followed by its Tag in the same ascending order.
        pbx26.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx26.Tag = 0
        pbx27.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx27.Tag = 0
        pbx28.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx28.Tag = 0
        pbx29.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx29.Tag = 0
        pbx30.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx30.Tag = 0
        pbx31.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx31.Tag = 0
        pbx32.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx32.Tag = 0
        pbx33.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx33.Tag = 0
        pbx34.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx34.Tag = 0
        pbx35.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx35.Tag = 0
        pbx36.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx36.Tag = 0
        pbx37.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx37.Tag = 0
        pbx38.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx38.Tag = 0
        pbx39.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx39.Tag = 0
        pbx40.Image = System.Drawing.Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' pbx40's pair is the final statement of every handler here. Slot 40 is reset by each of
        ' the eight choices and, when no load fails, is the last slot written before the handler
        ' returns.
        pbx40.Tag = 0

    End Sub

End Class
