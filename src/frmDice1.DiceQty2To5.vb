' Handles the menu items that choose two, three, four or five dice. Each handler first stores the
' chosen count in intDiceQty, a field shared with the rest of the partial class. It then blanks
' every picture box from one past that count up to pbx40 by loading null.png into it and setting
' its Tag to 0. Boxes pbx1 through the chosen count are never touched here, so their image and Tag
' stay as they were. The four handlers differ only in the count they store and the first box they
' clear, and none of them needs another to have run first.
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Chosen for two dice: stores 2 and clears pbx3 through pbx40, which is 38 boxes. Because pbx1
    ''' and pbx2 are skipped, dropping from five dice to two keeps the first two faces on screen and
    ''' hides the other three. Rising from two to five does not bring pbx3 to pbx5 back, because
    ''' this handler and its siblings only ever clear. Those boxes stay blank with Tag 0 until some
    ''' other code sets them.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' The count is stored before any image is loaded. If a later Image.FromFile call throws,
        ' intDiceQty already holds 2 even though only the boxes before the failing one have been
        ' cleared.
        intDiceQty = 2
        ' Image.FromFile reads this absolute path from disk on every call. It throws
        ' FileNotFoundException when the file is absent and OutOfMemoryException when the file is
        ' not an image format it can decode. In this handler the same file is decoded 38 times,
        ' and each box receives its own new Image instance rather than a shared one.
        pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Setting Tag to 0 stores a boxed Integer. Code that reads a cleared box's Tag afterwards
        ' therefore sees Integer 0 rather than the value the box held before the clear. Each box
        ' is handled the same way: image first, then Tag.
        pbx3.Tag = 0
        pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx4.Tag = 0
        pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx5.Tag = 0
        pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx6.Tag = 0
        pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx7.Tag = 0
        pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx8.Tag = 0
        pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx9.Tag = 0
        pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx10.Tag = 0
        pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx11.Tag = 0
        pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx12.Tag = 0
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

        ' The run of image-and-Tag pairs continues unchanged from pbx32. It ends at pbx40 in all
        ' four handlers, so a box numbered above 40 would need a matching pair added to each
        ' handler separately.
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
        ' pbx40 is the last box cleared. When this handler returns, only pbx1 and pbx2 can still
        ' show something other than null.png.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Chosen for three dice: stores 3 and clears pbx4 through pbx40, which is 37 boxes. The list
    ''' is the two-dice list minus its first pair, since pbx3 now counts as a die in use. Each
    ''' handler writes out its full range instead of sharing a loop, so a change to one box's
    ''' clearing has to be repeated in all four lists to keep them in step.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' Stored first, as in the other handlers. A load failure further down leaves the count at
        ' 3 with only part of the range blanked.
        intDiceQty = 3
        ' The first box cleared is one past the count: 3 + 1 = 4. pbx1 to pbx3 keep their current
        ' image and Tag.
        pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx4.Tag = 0
        pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx5.Tag = 0
        pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx6.Tag = 0
        pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx7.Tag = 0
        pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx8.Tag = 0
        pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx9.Tag = 0
        pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx10.Tag = 0
        pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx11.Tag = 0
        pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx12.Tag = 0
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

        ' This tail, pbx32 through pbx40, is identical in every handler. It is always cleared
        ' because no handler here stores a count higher than 5.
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
        ' After this pair, exactly three boxes, pbx1 to pbx3, may still hold an earlier image or
        ' Tag. Boxes 4 to 40 all show null.png with Tag 0.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Chosen for four dice: stores 4 and clears pbx5 through pbx40, which is 36 boxes. pbx1 to
    ''' pbx4 are left exactly as they were, whether or not they were blank before.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        ' Stored before the loads, so the count is 4 even if one of the file reads below fails
        ' partway through the range.
        intDiceQty = 4
        ' The first box cleared is 4 + 1 = 5. pbx4, the highest box counted as in use, is not
        ' touched by this handler.
        pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx5.Tag = 0
        pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx6.Tag = 0
        pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx7.Tag = 0
        pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx8.Tag = 0
        pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx9.Tag = 0
        pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx10.Tag = 0
        pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx11.Tag = 0
        pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx12.Tag = 0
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

        ' The same nine-box tail follows as in the other handlers, cleared with the same image
        ' path and the same Tag value.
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
        ' When this handler returns, every box from 5 to 40 shows null.png with Tag 0, and pbx1 to
        ' pbx4 are unchanged.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Chosen for five dice: stores 5 and clears pbx6 through pbx40, which is 35 boxes, the
    ''' smallest range of the four. The rule is the same across all four handlers: for a count N,
    ''' boxes N+1 to 40 are cleared, which is 40 − N boxes. That gives 38, 37, 36 and 35 for counts
    ''' 2, 3, 4 and 5.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        ' As in the other handlers, the count changes first. A failing Image.FromFile below leaves
        ' intDiceQty at 5 while boxes from the failing one upward keep their previous image and
        ' Tag.
        intDiceQty = 5
        ' The first box cleared is 5 + 1 = 6. pbx1 to pbx5 keep whatever image and Tag they
        ' currently hold.
        pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx6.Tag = 0
        pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx7.Tag = 0
        pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx8.Tag = 0
        pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx9.Tag = 0
        pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx10.Tag = 0
        pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx11.Tag = 0
        pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx12.Tag = 0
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

        ' The shared tail again: pbx32 to pbx40 are blanked here exactly as in the two-, three-
        ' and four-dice handlers.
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
        ' This is the final pair in the file. Once it runs, pbx6 through pbx40 all show null.png
        ' with Tag 0, and only pbx1 to pbx5 may still carry an earlier image or Tag.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub
End Class
