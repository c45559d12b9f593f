Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets 11 dice and blanks positions 12 to 40, which is 29 boxes, the most of any choice. Boxes
    ''' 1 to 11 are not touched, so they keep whatever image and Tag they already had. Choosing 11
    ''' and then 16 does not bring 12 to 16 back: they stay blank with Tag 0 until other code sets
    ''' them.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem11.Click
        ' The count is stored before any file is read. If a load below throws, the count already
        ' holds the new value, but every box from the failing one onward keeps its old picture and
        ' Tag.
        intDiceQty = 11

        ' Image.FromFile reads the absolute path once per box, so this handler makes 29 separate
        ' loads of the same file. It throws FileNotFoundException when the file is absent and
        ' OutOfMemoryException when the file is not a readable image. GDI+ keeps the file open for
        ' as long as each loaded Image exists.
        pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Tag 0 is the inactive mark. Tag is typed Object, so this stores a boxed Integer 0, not a
        ' string, and any test of it should compare it as a number. On each box the image is set
        ' before the Tag. So if a load throws, that box keeps its old Tag as well as its old
        ' picture.
        pbx12.Tag = 0
        ' pbx13 gets its own Image object from a fresh FromFile call, separate from the one just
        ' given to pbx12. Later code that replaces or changes one box's image leaves every other
        ' blank box as it is.
        pbx13.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx13.Tag = 0
        pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx14.Tag = 0
        pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx15.Tag = 0
        ' Box 16 is the highest position that any handler here can leave untouched. Every handler
        ' in this set blanks 17 to 40, so after any successful choice from 11 to 16 those 24 boxes
        ' show the blank image with Tag 0.
        pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx16.Tag = 0
        ' The handler runs on the UI thread, so the form takes no input and does not repaint until
        ' all 29 loads have finished. Each Image assignment only marks its box for redrawing.
        pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx17.Tag = 0
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx18.Tag = 0
        pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx19.Tag = 0
        ' The path is absolute, so the program reads the same location whatever its working
        ' directory or install folder. Across the six handlers it appears 159 times (29 + 28 + 27
        ' + 26 + 25 + 24), and moving the file means changing every one of them.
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
        ' PictureBox.Image does not dispose the image it replaces, and nothing here disposes it
        ' either. The earlier picture, and the file behind it if it came from FromFile, stay in
        ' use until that object is collected.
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
        ' Every handler ends at position 40, so the blanked range always runs to the last box
        ' whatever the chosen count.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Once this last Tag write runs without an exception, every position above the count, here
        ' 12 to 40, holds the blank image and Tag 0. Later code can rely on that state for a count
        ' of 11.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Same steps for 12 dice: positions 13 to 40 are blanked, which is 28 boxes. Box 12 is left as
    ''' it was, including a blank image and Tag 0 from an earlier choice of 11. Nothing checks the
    ''' previous count, so choosing the same item twice reloads the file for every box again.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem12.Click
        ' sender and e are never read, so the handler behaves the same however Click is raised,
        ' including a call to PerformClick on the menu item.
        intDiceQty = 12

        ' If the file is missing or unreadable on this first load, the handler stops at pbx13.
        ' intDiceQty is already 12 and no box has changed at all.
        pbx13.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx13.Tag = 0
        pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx14.Tag = 0
        pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx15.Tag = 0
        pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx16.Tag = 0
        pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx17.Tag = 0
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx18.Tag = 0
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
        ' After choosing 11 and then 12, this handler writes a new Image into 13 to 40 even though
        ' those boxes were already blank. The images from the earlier choice are replaced, not
        ' reused.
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
        ' pbx40 closes the range again. With 12 dice that makes 28 loads, one fewer than the
        ' handler for 11, because each step up in count moves the first blanked box up by one
        ' while the last stays fixed at 40.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Same steps for 13 dice: positions 14 to 40, 27 boxes. Example: if the load for pbx20 throws,
    ''' intDiceQty is already 13. Boxes pbx14 to pbx19 are blank with Tag 0, and pbx20 to pbx40 are
    ''' unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem13.Click
        ' Going down after going up: after choosing 16, choosing 13 blanks 14 to 40. Boxes 14, 15
        ' and 16, which the 16 handler left untouched, now become blank with Tag 0 as well.
        intDiceQty = 13

        ' The handler never reads intDiceQty back, because the range is fixed in the code. The
        ' stored count and the blanked boxes agree only because this handler writes 13 and starts
        ' at 14. Changing one without the other breaks that match.
        pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx14.Tag = 0
        pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx15.Tag = 0
        pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx16.Tag = 0
        pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx17.Tag = 0
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx18.Tag = 0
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
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Same steps for 14 dice: positions 15 to 40, 26 boxes, the count being 40 minus 14. Boxes 1
    ''' to 14 keep their state.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem14.Click
        ' All six handlers write the same field, so whichever item was clicked last sets
        ' intDiceQty, whatever boxes earlier clicks blanked.
        intDiceQty = 14

        ' Choosing 16 and then 14 blanks 15 to 40, so boxes 15 and 16, which the 16 handler had
        ' left alone, become blank too. No handler here can set them back.
        pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx15.Tag = 0
        pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx16.Tag = 0
        pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx17.Tag = 0
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx18.Tag = 0
        pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx19.Tag = 0
        pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx20.Tag = 0
        pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx21.Tag = 0
        pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx22.Tag = 0
        ' Every box from 15 up gets the same Tag value 0, and no box here gets a distinct marker.
        ' Code that must tell blank boxes apart has to use the control itself rather than its Tag.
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
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Same steps for 15 dice: positions 16 to 40, 25 boxes. Boxes 1 to 15 keep their state, so box
    ''' 16 stays blank only until a later choice of 16 leaves it as it is.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem15.Click
        ' Each step from 11 to 16 removes one load, so with 15 dice only 25 loads run. The time
        ' the UI thread is busy shrinks by the same step.
        intDiceQty = 15

        ' Box 16 is the only position that this handler blanks and the 16 handler leaves alone. It
        ' is written first, so it is also the only box changed if the load for pbx17 then fails.
        pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx16.Tag = 0
        pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx17.Tag = 0
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx18.Tag = 0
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
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Same steps for 16 dice, the largest count: positions 17 to 40, 24 boxes, the fewest of any
    ''' choice. Boxes 1 to 16 are not touched, so any of 12 to 16 blanked by an earlier, smaller
    ''' choice stay blank with Tag 0 here.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem16.Click
        ' Each handler here writes a literal count from 11 to 16, so these handlers never put any
        ' other value into intDiceQty.
        intDiceQty = 16

        ' pbx17 to pbx40 are written by all six handlers, so the 24 pairs of lines from here down
        ' are common to every choice. A change to how a box is blanked has to be made in each
        ' handler to keep them alike.
        pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx17.Tag = 0
        pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx18.Tag = 0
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
        ' This is the last Image write. If it fails, the 23 boxes from 17 to 39 are already blank
        ' and only pbx40 keeps its old picture and Tag.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Once this Tag is set the handler returns normally. The form redraws the 24 changed boxes
        ' when the UI thread next handles its paint messages.
        pbx40.Tag = 0
    End Sub
End Class
