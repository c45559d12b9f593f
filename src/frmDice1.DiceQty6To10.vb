' Five menu handlers let the user pick a dice quantity from six to ten. Each one stores the chosen
' number in the form-wide intDiceQty field and then blanks every picture box numbered above that
' quantity, up to pbx40. Blanking a box means loading null.png from a fixed absolute path into its
' Image and setting its Tag to the Integer 0, one box at a time in ascending order. Boxes from
' pbx1 up to the chosen quantity are not touched, so their current images and tags survive the
' change. The handlers share only intDiceQty and the pbx controls, and none of them needs another
' to have run first.
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the quantity to six and clears pbx7 through pbx40, 34 boxes in all. pbx1 to pbx6 keep
    ''' whatever image and Tag they already had, so dropping from ten to six hides dice 7 to 10
    ''' while dice 1 to 6 stay as shown.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        ' The count is stored before any image is loaded. If Image.FromFile throws partway down
        ' the list, intDiceQty already reads 6, while the boxes after the failing one still show
        ' their old images and tags.
        intDiceQty = 6

        ' Image.FromFile reads the file from disk on every call and gives each box its own Image
        ' object. A missing file raises FileNotFoundException and a file that is not a valid image
        ' raises OutOfMemoryException; either one ends the handler at that point.
        pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Tag is set to the Integer 0 rather than cleared to Nothing. Code that reads Tag back as
        ' a number therefore gets 0 for this box instead of a value left over from an earlier
        ' state.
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
        ' Each box takes two lines, image first and then Tag. A failed load on this line would
        ' skip this box's Tag reset and every box after it.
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
        ' pbx40 is the highest box any of these handlers touches, so 40 is the top index cleared
        ' whatever quantity is picked.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Same pattern for seven: intDiceQty becomes 7 and pbx8 through pbx40 are blanked, 33 boxes.
    ''' That is one fewer than the six-dice handler, because pbx7 now lies inside the chosen count
    ''' and keeps its state.
    ''' </summary>
    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' This handler does not reload pbx7. Switching from six to seven therefore leaves pbx7
        ' with the null.png image and Tag 0 that the six-dice handler gave it.
        intDiceQty = 7

        ' The clearing list starts one index above the new quantity. Starting lower would wipe a
        ' die inside the selected count, and starting higher would leave a die outside it still
        ' showing.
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
        ' In every handler here the list ends at pbx40 regardless of quantity, so the number of
        ' boxes cleared is 40 minus the chosen count: 40 − 7 = 33 for seven.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Eight dice: intDiceQty is set to 8 and pbx9 to pbx40 are blanked, 32 boxes. For example,
    ''' moving from ten down to eight blanks pbx9 and pbx10, which the ten-dice handler had left
    ''' alone.
    ''' </summary>
    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        ' Setting the field does not redraw pbx1 to pbx8; whatever images they show now stay as
        ' they are.
        intDiceQty = 8

        ' Each assignment creates a new Image from disk and replaces the box's previous Image
        ' reference. Image.FromFile keeps its source file locked until the Image it returns is
        ' disposed.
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
        ' Blanking runs strictly in ascending order. If a load fails here, pbx9 to pbx22 are
        ' already blanked while pbx23 upward keep their previous contents.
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
    ''' Nine dice: intDiceQty becomes 9 and the 31 boxes pbx10 to pbx40 are blanked. Going from six
    ''' up to nine clears nothing among pbx7 to pbx9, so they keep what they held.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        ' The current count is not compared with the new one first. Picking nine while intDiceQty
        ' already holds 9 still reloads null.png into all 31 boxes.
        intDiceQty = 9

        ' pbx10 is the first box cleared here, one past the nine dice that are kept.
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
        ' This is the last of the 31 boxes. After it, every box from pbx10 upward shows null.png
        ' with Tag 0.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Ten dice is the largest quantity these handlers offer: intDiceQty becomes 10 and pbx11 to
    ''' pbx40, 30 boxes, are blanked. That is the fewest boxes cleared by any of the five handlers.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' With ten selected, pbx1 to pbx10 are left exactly as they were. If a lower-count handler
        ' ran before, the newly included boxes above its count still show the null.png image it
        ' loaded into them.
        intDiceQty = 10

        ' pbx11 is the first box cleared, one past the ten dice kept; the rest follow in the same
        ' image-then-Tag pairs.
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
        ' Every load in these handlers uses the same literal path, so moving or renaming null.png
        ' affects all five handlers at once. The path is absolute, not relative to the program's
        ' folder.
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
        ' This is the final box. Once it runs, pbx11 to pbx40 all show null.png and hold Tag 0,
        ' and the handler returns without touching any other control.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0
    End Sub

End Class
