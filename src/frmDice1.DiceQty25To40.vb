' Sets how many dice are in play, from 25 to 40, with one menu click handler for each count. Each
' handler stores the chosen count in the form's shared intDiceQty field. It then goes through the
' picture boxes numbered above that count, up to pbx40, giving each a newly loaded blank die image
' and a Tag of 0. Boxes numbered at or below the count are not touched, so these handlers neither
' roll nor redraw the dice in play. The field is set before any image is loaded, so if a load
' fails, the new count is still stored and only the boxes before the failing one are blanked.
Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects 25 dice, the lowest count handled here. It blanks pbx26 through pbx40, which is 40 -
    ''' 25 = 15 boxes, the longest run in this group. Boxes 1 to 25 keep whatever image and Tag they
    ''' already had.
    ''' </summary>
    Private Sub ToolStripMenuItem25_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem25.Click
        ' The count is stored before any image is loaded. Code that reads intDiceQty later sees 25
        ' even if one of the loads below throws partway through the run.
        intDiceQty = 25

        'clear all other dice
        pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx26.Tag = 0
        ' Each clear line holds two statements split by a colon and runs left to right. The image
        ' is assigned first, then the Tag. Image.FromFile reads the file from disk on every line.
        ' If the file is missing or is not a valid image, the call throws before the Tag is set,
        ' and every box after this one stays as it was.
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0

    End Sub
    ''' <summary>
    ''' Selects 26 dice and blanks pbx27 to pbx40, which is 40 - 26 = 14 boxes. Coming down from a
    ''' larger count, such as 32, blanks boxes 27 to 32 that were in play, along with 33 to 40,
    ''' which may already be blank.
    ''' </summary>
    Private Sub ToolStripMenuItem26_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem26.Click
        ' Only this field records the new count. The boxes above it are blanked by the lines that
        ' follow, so the field and the visible boxes agree only once every line has run.
        intDiceQty = 26

        'clear all other dice
        pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx27.Tag = 0
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 27 dice and blanks pbx28 to pbx40, which is 13 boxes. Each box gets its own
    ''' Image.FromFile call, so each box holds a separate Image object loaded from the same file.
    ''' </summary>
    Private Sub ToolStripMenuItem27_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem27.Click
        intDiceQty = 27

        'clear all other dice
        pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx28.Tag = 0
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 28 dice and blanks pbx29 to pbx40, which is 12 boxes. Going up from 25 to 28 does
    ''' not refill boxes 26 to 28. They keep the blank image and Tag 0 left by the earlier clear
    ''' until other code sets them.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem28.Click
        intDiceQty = 28

        'clear all other dice
        pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx29.Tag = 0
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 29 dice and blanks pbx30 to pbx40, which is 11 boxes. The first box cleared is
    ''' always the count plus one, here 29 + 1 = 30, and the last is always pbx40.
    ''' </summary>
    Private Sub ToolStripMenuItem29_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem29.Click
        intDiceQty = 29

        'clear all other dice
        pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx30.Tag = 0
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 30 dice and blanks pbx31 to pbx40, which is 40 - 30 = 10 boxes. Boxes 1 to 30 are
    ''' left alone.
    ''' </summary>
    Private Sub ToolStripMenuItem30_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem30.Click
        intDiceQty = 30

        'clear all other dice
        pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx31.Tag = 0
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 31 dice and blanks pbx32 to pbx40, which is 9 boxes. The first step sets pbx32's Tag
    ''' on its own line, ahead of the image load on the next line.
    ''' </summary>
    Private Sub ToolStripMenuItem31_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem31.Click
        ' Stored before the clears, as in every handler here. A throw during the clears leaves 31
        ' in the field.
        intDiceQty = 31

        'clear all other dice
        pbx32.Tag = 0
        ' If this load throws, pbx32 keeps the Tag of 0 from the line above but also keeps its old
        ' image.
        pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx32.Tag = 0
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 32 dice and blanks pbx33 to pbx40, which is 8 boxes. The clear lines differ between
    ''' handlers only in where the run starts. Each later handler starts one box higher and clears
    ''' one box fewer.
    ''' </summary>
    Private Sub ToolStripMenuItem32_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem32.Click
        intDiceQty = 32

        'clear all other dice
        pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx33.Tag = 0
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 33 dice and blanks pbx34 to pbx40, which is 7 boxes. Moving from 33 straight to 40
    ''' leaves boxes 34 to 40 blank with Tag 0, because the 40 handler clears nothing.
    ''' </summary>
    Private Sub ToolStripMenuItem33_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem33.Click
        intDiceQty = 33

        'clear all other dice
        pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx34.Tag = 0
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 34 dice and blanks pbx35 to pbx40, which is 40 - 34 = 6 boxes.
    ''' </summary>
    Private Sub ToolStripMenuItem34_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem34.Click
        intDiceQty = 34

        'clear all other dice
        pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx35.Tag = 0
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 35 dice and blanks pbx36 to pbx40, which is 5 boxes. Picking the same count twice in
    ''' a row reloads the blank image into the same five boxes and sets their Tags to 0 again.
    ''' Nothing else changes.
    ''' </summary>
    Private Sub ToolStripMenuItem35_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem35.Click
        intDiceQty = 35

        'clear all other dice
        pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx36.Tag = 0
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 36 dice and blanks pbx37 to pbx40, which is 4 boxes.
    ''' </summary>
    Private Sub ToolStripMenuItem36_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem36.Click
        intDiceQty = 36

        'clear all other dice
        pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx37.Tag = 0
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 37 dice and blanks pbx38, pbx39 and pbx40, which is 3 boxes.
    ''' </summary>
    Private Sub ToolStripMenuItem37_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem37.Click
        intDiceQty = 37

        'clear all other dice
        pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx38.Tag = 0
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 38 dice and blanks pbx39 and pbx40, which is 40 - 38 = 2 boxes.
    ''' </summary>
    Private Sub ToolStripMenuItem38_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem38.Click
        intDiceQty = 38

        'clear all other dice
        pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx39.Tag = 0
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 39 dice. Only pbx40 lies above the count, so it is the only box blanked.
    ''' </summary>
    Private Sub ToolStripMenuItem39_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem39.Click
        intDiceQty = 39

        'clear all other dice
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png") : pbx40.Tag = 0
    End Sub
    ''' <summary>
    ''' Selects 40 dice, the highest box number these handlers reach. No box lies above the count,
    ''' so the handler only stores the number.
    ''' </summary>
    Private Sub ToolStripMenuItem40_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem40.Click
        ' Nothing is blanked after this assignment. Every box from 1 to 40 keeps its current image
        ' and Tag, including boxes left blank with Tag 0 by a smaller count chosen earlier.
        intDiceQty = 40
    End Sub

End Class
