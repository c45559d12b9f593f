' Handles the dice-count menu choices from eleven to sixteen. Each click stores the chosen count
' in intDiceQty, then blanks every picture box numbered above that count, up to pbx40. A box is
' blanked by loading the null.png image from a fixed absolute path and setting its Tag to the
' Integer 0. Boxes numbered at or below the chosen count are not touched, so they keep whatever
' image and Tag they had. The six handlers share no locals and can fire in any order; only
' intDiceQty and the picture boxes carry state between them.
Option Explicit On
Option Strict On

Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

#Region "Menu Navigation"

    ''' <summary>
    ''' Selecting eleven dice sets the count, then blanks pbx12 through pbx40. That is 29 boxes, so
    ''' this click makes 29 separate Image.FromFile reads of the same file. The whole range is reset
    ''' on every click, so for boxes above 11 the result does not depend on which count was chosen
    ''' before. For example, coming from 16 clears boxes 12 to 16 here along with the rest.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click

        ' The count is written before any image is loaded. If a later Image.FromFile call throws,
        ' for example because the file is absent, intDiceQty already holds 11 while only the boxes
        ' handled before the failure have been reset.
        intDiceQty = 11

        ' Image.FromFile builds a new Image object on each call, so every box gets its own
        ' instance rather than a shared one. Because the path is absolute, the blank image is
        ' found only when that exact folder exists on the running machine.
        pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' Tag is an Object property. Under Option Strict the Integer 0 still widens to Object
        ' implicitly, so it is stored as a boxed Integer, not as a string.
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
        ' A blank line separates pbx31's image load from its Tag assignment, but the two still
        ' form one reset pair like every other box. Keep them together when editing.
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
        ' pbx40 is the highest box this handler resets, so a box numbered beyond it would keep its
        ' old image and Tag after this selection.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Selecting twelve dice follows the same pattern shifted by one: pbx13 through pbx40 are
    ''' blanked, 28 boxes, and pbx12 is left as it was. Switching from 11 to 12 leaves pbx12 showing
    ''' the blank image the eleven-dice handler gave it, because nothing here loads a die face into
    ''' it.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' The count is the only value that depends on the menu item. In every handler here, the
        ' first box reset is the count plus one, so here 12 + 1 = 13.
        intDiceQty = 12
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
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' pbx40 is also the last box reset in each of the other five handlers, so all six leave
        ' the same top box blank.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Selecting thirteen dice blanks pbx14 through pbx40, 27 boxes. Going from 16 to 13, for
    ''' example, clears pbx14, pbx15 and pbx16, which were inside the old range. It also clears
    ''' pbx17 onward again, which the sixteen-dice handler had already blanked.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        ' intDiceQty is only written in these handlers, never read, so nothing here checks or
        ' depends on the previous count.
        intDiceQty = 13

        ' pbx14 is the first box past the chosen count, so boxes numbered 13 and lower keep their
        ' current image and Tag.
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
    ''' Selecting fourteen dice blanks pbx15 through pbx40, 26 boxes. These handlers only ever clear
    ''' boxes, so raising the count from 11 to 14 does not restore pbx12 to pbx14. Those boxes keep
    ''' the blank image and Tag 0 they were given earlier until other code changes them.
    ''' </summary>
    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click

        intDiceQty = 14
        ' All six handlers load this same blank-image file. Moving or renaming it means changing
        ' the path in every Image.FromFile call in this region.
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
        ' The assignments run strictly top to bottom with no error handling. If an earlier load in
        ' this handler throws, this last box keeps its previous image and Tag.
        pbx40.Tag = 0
    End Sub

    ''' <summary>
    ''' Selecting fifteen dice blanks pbx16 through pbx40, 25 boxes. Each click therefore performs
    ''' 25 file reads and 50 property assignments before the handler returns, all on the UI thread
    ''' that raised the Click event.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        ' The handler is bound through its Handles clause, so it runs once per click of
        ' ToolStripMenuItem15 and always stores the literal 15.
        intDiceQty = 15

        ' pbx16 is the lowest box reset here; a count of 15 leaves boxes numbered 15 and lower as
        ' they were.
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
    ''' Sixteen is the largest count in this region, so this handler clears the fewest boxes: pbx17
    ''' through pbx40, 24 of them. Going from 11 up to 16 blanks nothing new, because pbx17 onward
    ''' was already inside the eleven-dice reset. pbx12 to pbx16 also stay blank from that earlier
    ''' click.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        ' The handler reads neither sender nor e. The clicked item is fixed by the Handles clause,
        ' and the count is a literal.
        intDiceQty = 16

        ' The reset range starts right after the count, 16 + 1 = 17, following the same rule as
        ' the other five handlers.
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
        ' Once this line runs, every box from 17 to 40 shows the blank image with Tag 0, and this
        ' click has changed no box numbered 16 or lower.
        pbx40.Tag = 0
    End Sub

#End Region

End Class
