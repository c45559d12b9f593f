' Handles the dice form's roll button and menu items. A roll draws one face from 1 to 6 for each
' of the first intDiceQty dice, then shows the picture for that colour and face in the matching
' PictureBox. The colour menu items only set strDiceColor, which is the colour part of those
' picture file names, and a further menu item blanks dice 2 to 40 and sets the quantity back to 1.
' The handlers share state through the form fields intDiceQty, strDiceColor, intRandomNumber and
' RandomClass. A colour choice shows up only on the next roll, because pictures already on screen
' are not reloaded. Each rolled die keeps its face as text in its PictureBox Tag.
Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per click of the roll button. The For loop reads intDiceQty once, at its start, so
    ''' the quantity set before the click decides how many dice are filled. With a quantity of 0 or
    ''' less the body never runs, but the button changes after the loop still happen. Dice past the
    ''' quantity keep whatever image and Tag they had from earlier rolls.
    ''' </summary>
    Private Sub btnDiceRoll_Click(sender As System.Object, e As System.EventArgs) Handles btnDiceRoll.Click

        'Dice Rolling Repeat Loop. Counts up 1 at a time until reaching the Dice Quantity set by the user.
        For intDiceNumber As Integer = 1 To intDiceQty
            'Generates a random number between 1 and 6 inclusive.
            Do
                ' Random.Next treats 7 as an exclusive upper bound, so the result is 1 through 6
                ' with equal chance. The value is stored in the form field intRandomNumber rather
                ' than a local, so after the loop it still holds the face of the last die rolled.
                intRandomNumber = RandomClass.Next(1, 7)
                'Is the Random Number between 1 and 6? If it fails to match the criteria then the result will be discarded and reprocessed since the loop starts over from the beginning.
            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6

            'Number Counter Select Case, this will assign the Random Number generated in the RandomClass to a String called strRandomResults. 
            'The Select Case as well assigns the results of the Random Number generated to the PictureBox that corresponds to the number in the loop.
            'Both the PictureBox .Image and .Tag Properties will be assigned the random number generated.
            Dim strRandomResults As String = Convert.ToString(intRandomNumber)
            ' The die position chooses which of the forty PictureBoxes gets the face. For example,
            ' with intDiceQty at 3 and draws of 5, 2 and 6, pbx1 shows the colour's 5 picture with
            ' Tag "5", pbx2 shows 2 with Tag "2", and pbx3 shows 6 with Tag "6", while pbx4 onward
            ' stay as they were. A position above 40 matches no Case, so a number is drawn for it
            ' but nothing is shown.
            Select Case intDiceNumber
                Case 1
                    ' The file name is the colour, an underscore and the face. A red die showing 4
                    ' loads "red_4.png" from the dice folder. Until a colour is picked,
                    ' strDiceColor is "snot". Image.FromFile throws if the file is missing. That
                    ' ends the sub, leaving the earlier dice updated and skipping the button
                    ' changes after the loop.
                    pbx1.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    ' The Tag keeps the face as a String, such as "4", so the result can be read
                    ' back from the control without looking at the picture.
                    pbx1.Tag = strRandomResults
                ' Cases 2 to 40 repeat Case 1 for the next PictureBox in order. A change to the
                ' folder, the file name pattern or the Tag value has to be made in every case, or
                ' dice at different positions will behave differently.
                Case 2
                    pbx2.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx2.Tag = strRandomResults
                Case 3
                    pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx3.Tag = strRandomResults
                Case 4
                    pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx4.Tag = strRandomResults
                Case 5
                    pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx5.Tag = strRandomResults
                Case 6
                    pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx6.Tag = strRandomResults
                ' Positions keep their numbers, so die 7 always lands in pbx7, whatever colour or
                ' face it shows.
                Case 7
                    pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx7.Tag = strRandomResults
                Case 8
                    pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx8.Tag = strRandomResults
                Case 9
                    pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx9.Tag = strRandomResults
                Case 10
                    pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx10.Tag = strRandomResults
                Case 11
                    pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx11.Tag = strRandomResults
                Case 12
                    pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx12.Tag = strRandomResults
                Case 13
                    pbx13.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx13.Tag = strRandomResults
                Case 14
                    pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx14.Tag = strRandomResults
                Case 15
                    pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx15.Tag = strRandomResults
                Case 16
                    pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx16.Tag = strRandomResults
                Case 17
                    pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx17.Tag = strRandomResults
                Case 18
                    pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx18.Tag = strRandomResults
                Case 19
                    pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx19.Tag = strRandomResults
                Case 20
                    pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx20.Tag = strRandomResults
                Case 21
                    pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx21.Tag = strRandomResults
                Case 22
                    pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx22.Tag = strRandomResults
                Case 23
                    pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx23.Tag = strRandomResults
                Case 24
                    pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx24.Tag = strRandomResults
                Case 25
                    pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx25.Tag = strRandomResults
                Case 26
                    pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx26.Tag = strRandomResults
                Case 27
                    pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx27.Tag = strRandomResults
                Case 28
                    pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx28.Tag = strRandomResults
                Case 29
                    pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx29.Tag = strRandomResults
                Case 30
                    pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx30.Tag = strRandomResults
                Case 31
                    pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx31.Tag = strRandomResults
                Case 32
                    pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx32.Tag = strRandomResults
                Case 33
                    pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx33.Tag = strRandomResults
                Case 34
                    pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx34.Tag = strRandomResults
                Case 35
                    pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx35.Tag = strRandomResults
                Case 36
                    pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx36.Tag = strRandomResults
                Case 37
                    pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx37.Tag = strRandomResults
                Case 38
                    pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx38.Tag = strRandomResults
                Case 39
                    pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx39.Tag = strRandomResults
                Case 40
                    ' Case 40 is the highest position handled, so forty is the most dice one roll
                    ' can show.
                    pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strRandomResults & ".png")
                    pbx40.Tag = strRandomResults
            End Select

        Next 'Repeat Loop

        'Disable the Roll Button and enable the filter, Roll Again and Reset controls.
        btnDiceRoll.Enabled = False
        ' btnDiceRoll is disabled on the line above, so another click cannot run this handler
        ' until something enables that button again. The filter group, Roll Again and Reset become
        ' usable only once a roll has finished and every filled die has its Tag set.
        gbxFilterDice.Enabled = True
        btnRollAgain.Enabled = True
        ' Enabling Reset last means it is available only once all the roll's pictures have loaded.
        btnResetForm.Enabled = True


    End Sub


    ''' <summary>
    ''' Me.Close closes this form and raises its FormClosing and FormClosed events as it does so.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'This Exits the Program.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each colour item only stores the lowercase word that forms the first part of the dice file
    ''' name. For example, after Black the next roll loads files such as black_3.png. Dice already
    ''' on screen keep their old colour until they are rolled again.
    ''' </summary>
    Private Sub BlackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlackToolStripMenuItem.Click
        strDiceColor = "black"
    End Sub

    ''' <summary>
    ''' Follows the same pattern as Black. The word is joined straight into the path, so it must
    ''' match the file names in the dice folder exactly, including case wherever the file system
    ''' cares about it.
    ''' </summary>
    Private Sub BlueToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BlueToolStripMenuItem.Click
        strDiceColor = "blue"
    End Sub

    ''' <summary>
    ''' Nothing here checks the word against the folder. If a colour has no matching pictures, the
    ''' next roll throws when Image.FromFile cannot find the first file.
    ''' </summary>
    Private Sub ChaosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ChaosToolStripMenuItem.Click
        strDiceColor = "chaos"
    End Sub

    ''' <summary>
    ''' Only the field changes, so a colour can be picked any number of times between rolls and only
    ''' the last choice counts.
    ''' </summary>
    Private Sub FireToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FireToolStripMenuItem.Click
        strDiceColor = "fire"
    End Sub

    ''' <summary>
    ''' Picking the colour already in use leaves strDiceColor unchanged and has no visible effect.
    ''' </summary>
    Private Sub GreenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GreenToolStripMenuItem.Click
        strDiceColor = "green"
    End Sub

    ''' <summary>
    ''' Red gives file names such as red_1.png through red_6.png for the six faces.
    ''' </summary>
    Private Sub RedToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RedToolStripMenuItem.Click
        strDiceColor = "red"
    End Sub

    ''' <summary>
    ''' Sets the same field as the other items, so Snot pictures appear only after the next roll.
    ''' </summary>
    Private Sub SnotToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SnotToolStripMenuItem.Click
        strDiceColor = "snot"
    End Sub

    ''' <summary>
    ''' Yellow needs yellow_1.png through yellow_6.png in the dice folder for every face to load.
    ''' </summary>
    Private Sub YellowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles YellowToolStripMenuItem.Click
        strDiceColor = "yellow"
    End Sub


    ''' <summary>
    ''' Sets the dice count to 1 and blanks every die except the first. pbx1 keeps its image and
    ''' Tag, so the last face shown on die 1 stays visible. The roll button, filter group and other
    ''' buttons are left as they are, so this handler does not enable btnDiceRoll again.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        'This will reset the Dice Quantity back to 1.
        'All Dice Image PictureBoxes after the first get the blank image and their Tag is cleared to 0.
        intDiceQty = 1
        ' Each blank die loads null.png from the same dice folder. If that file is missing,
        ' Image.FromFile throws, the remaining dice are not blanked, and intDiceQty has already
        ' become 1.
        pbx2.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        ' The Tag becomes the Integer 0 here, while a roll stores the face as a String, so code
        ' reading a Tag can meet either type.
        pbx2.Tag = 0
        pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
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
        ' The dice are blanked one by one in position order, so an exception partway through
        ' leaves the lower positions blank and the higher ones still showing old faces.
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
        ' pbx40 is the last PictureBox the roll handler can fill, so blanking up to here covers
        ' every die other than the first that a roll can change.
        pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
        pbx40.Tag = 0

    End Sub

End Class
