Option Explicit On

Partial Public Class frmDice2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-rolls in two passes over the forty slots pbx1 to pbx40, then clears cbx1 to cbx6. Tag
    ''' carries each slot's state: 0 means out of play, anything else is the face now shown. The
    ''' blanking pass must come first, because the rolling pass selects dice by Tag alone and never
    ''' looks at Visible. Without it, a hidden slot still holding an old face would be rolled and
    ''' given a coloured image.
    ''' </summary>
    Private Sub btnRollAgain_Click(sender As System.Object, e As System.EventArgs) Handles btnRollAgain.Click

        ' Only hidden slots are reset here. Visible slots keep their Tag and image, so a visible
        ' slot whose Tag is already 0 stays blank and is skipped by the rolling pass.
        If pbx1.Visible = False Then

            ' Image.FromFile throws if the file is missing. A failure anywhere in this pass leaves
            ' earlier hidden slots reset, no die rolled and the checkboxes unchanged.
            pbx1.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            ' Integer 0 is the out-of-play marker that every rolling block below tests against.
            pbx1.Tag = 0

        End If

        ' The same reset repeats for each remaining slot. Each block is independent, so the order
        ' among them does not matter, only that all of them finish before the rolling pass.
        If pbx2.Visible = False Then

            ' pbx2's Tag becomes the boxed Integer 0 while its Visible stays False. This handler
            ' never changes Visible, so a slot that was hidden before the press is still hidden
            ' after it, and it shows the blank image only if something later makes it visible.
            pbx2.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx2.Tag = 0

        End If

        If pbx3.Visible = False Then

            ' Each FromFile call reads the file again and builds a new Image object, even though
            ' every hidden slot gets the same blank file. The disk is therefore read once per
            ' hidden slot: ten hidden slots mean ten reads.
            pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx3.Tag = 0

        End If

        If pbx4.Visible = False Then

            pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx4.Tag = 0

        End If

        If pbx5.Visible = False Then

            ' Example: pbx5 hidden with Tag "3" from an earlier roll ends this pass with Tag 0 and
            ' the blank image, so the rolling pass skips it. Had it been visible with Tag "3",
            ' this block would do nothing and the rolling pass would give it a new face.
            pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx5.Tag = 0

        End If

        If pbx6.Visible = False Then

            pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx6.Tag = 0

        End If

        If pbx7.Visible = False Then

            pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx7.Tag = 0

        End If

        If pbx8.Visible = False Then

            ' Only the slot's Visible value before the press decides what happens here, whatever
            ' its Tag. A hidden slot whose Tag is already 0 or Nothing is still reloaded with the
            ' blank image and set to the Integer 0.
            pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx8.Tag = 0

        End If

        If pbx9.Visible = False Then

            pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx9.Tag = 0

        End If

        If pbx10.Visible = False Then

            pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx10.Tag = 0


        End If

        If pbx11.Visible = False Then

            ' The blanking pass reads neither strDiceColor nor RandomClass. It gives the same
            ' result for any colour and uses up no random draws, so the sequence of faces below
            ' depends only on which slots are in play.
            pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx11.Tag = 0


        End If

        If pbx12.Visible = False Then

            pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx12.Tag = 0


        End If

        If pbx13.Visible = False Then

            pbx13.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx13.Tag = 0
        End If

        If pbx14.Visible = False Then

            ' Slots are independent of one another. Hiding pbx14 has no effect on pbx13 or pbx15,
            ' and any mix of hidden and visible slots is handled one slot at a time.
            pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx14.Tag = 0

        End If

        If pbx15.Visible = False Then

            pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx15.Tag = 0

        End If

        If pbx16.Visible = False Then

            pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx16.Tag = 0

        End If

        If pbx17.Visible = False Then

            pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx17.Tag = 0

        End If

        If pbx18.Visible = False Then

            pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx18.Tag = 0

        End If

        If pbx19.Visible = False Then

            pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx19.Tag = 0


        End If

        If pbx20.Visible = False Then

            pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx20.Tag = 0

        End If

        If pbx21.Visible = False Then

            pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx21.Tag = 0

        End If

        If pbx22.Visible = False Then

            ' Image is assigned before Tag. If the load throws, this slot's Tag keeps whatever it
            ' held before the press.
            pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx22.Tag = 0

        End If

        If pbx23.Visible = False Then

            pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx23.Tag = 0

        End If

        If pbx24.Visible = False Then

            pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx24.Tag = 0
        End If

        If pbx25.Visible = False Then

            pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx25.Tag = 0
        End If

        If pbx26.Visible = False Then

            pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx26.Tag = 0
        End If

        If pbx27.Visible = False Then

            pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx27.Tag = 0

        End If

        If pbx28.Visible = False Then

            pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx28.Tag = 0

        End If

        If pbx29.Visible = False Then

            pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx29.Tag = 0

        End If

        If pbx30.Visible = False Then

            pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx30.Tag = 0

        End If

        If pbx31.Visible = False Then

            pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx31.Tag = 0

        End If

        If pbx32.Visible = False Then

            pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx32.Tag = 0
        End If

        If pbx33.Visible = False Then

            ' By the end of this pass every hidden slot has Tag 0. The only slots left with a
            ' nonzero Tag are visible ones carrying a face from an earlier roll.
            pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx33.Tag = 0
        End If

        If pbx34.Visible = False Then

            pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx34.Tag = 0
        End If

        If pbx35.Visible = False Then

            pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx35.Tag = 0

        End If

        If pbx36.Visible = False Then

            pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx36.Tag = 0

        End If

        If pbx37.Visible = False Then

            pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx37.Tag = 0

        End If

        If pbx38.Visible = False Then

            pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx38.Tag = 0

        End If

        If pbx39.Visible = False Then

            pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx39.Tag = 0

        End If

        If pbx40.Visible = False Then

            ' After pbx40 the blanking pass is complete. No rolling block has run yet, so no
            ' random draw has been taken in this press.
            pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx40.Tag = 0


        End If


        ' One variable is shared by all forty rolling blocks. Each block assigns it before use, so
        ' no face carries over from one die to the next.
        Dim strDiceNumber As String

        ' Tag is an Object, so this comparison is late-bound. A face stored as the String "1" to
        ' "6" compares as its number and counts as nonzero. A die once rolled is therefore rolled
        ' again on every press until the blanking pass sets its Tag back to 0.
        If pbx1.Tag <> 0 Then
            Do
                ' The upper bound of Next is exclusive, so Next(1, 7) gives 1 through 6 and the
                ' Until test holds on the first pass. Each die takes exactly one draw. The draws
                ' come from RandomClass in slot order, pbx1 first.
                intRandomNumber = RandomClass.Next(1, 7)
            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6

            ' The face becomes text, e.g. 4 becomes "4". That one string serves both as the file
            ' name part and as the stored Tag.
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The file name is the colour, an underscore, then the face: a roll of 4 loads
            ' "<strDiceColor>_4.png" from the dice image folder. The colour is read at roll time,
            ' so changing it and re-rolling recolours every die in play. If the file is missing,
            ' FromFile throws. Dice before this one already show new faces, dice after it keep
            ' their old ones, and the checkboxes stay as they were.
            pbx1.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' Tag now holds a String, while the blanking pass stores an Integer. Any code reading
            ' Tag must handle both types.
            pbx1.Tag = strDiceNumber
        End If

        ' The same roll repeats for pbx2 to pbx40. A change to the face range, the file name
        ' pattern or the Tag format has to be made in all forty blocks, or the slots will drift
        ' apart.
        If pbx2.Tag <> 0 Then
            Do
                ' A draw is taken only for a slot that passes its Tag test, so the face a slot
                ' gets depends on how many earlier slots were in play. With pbx1 out of play, pbx2
                ' takes the first draw of the press instead of the second.
                intRandomNumber = RandomClass.Next(1, 7)
            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6

            ' For an Integer from 1 to 6, Convert.ToString gives the single digit "1" to "6" with
            ' no sign or padding. The file name suffix and the stored Tag therefore always have
            ' one of six values.
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx2.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx2.Tag = strDiceNumber
        End If

        ' Tag must hold Nothing, a number or a numeric string for this late-bound test to work. A
        ' non-numeric string would make the conversion throw InvalidCastException before this die
        ' is rolled.
        If pbx3.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' Tag is assigned after the load. If this image is missing, pbx3 keeps its old face on
            ' screen and its old Tag, so the visible face and the stored Tag still agree.
            pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx3.Tag = strDiceNumber
        End If

        If pbx4.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' Example: with strDiceColor holding a colour c and a draw of 2, strDiceNumber is "2",
            ' this line loads c_2.png from the dice folder, and Tag becomes "2". On the next press
            ' "2" <> 0 holds, so pbx4 is rolled again.
            pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx4.Tag = strDiceNumber
        End If

        If pbx5.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx5.Tag = strDiceNumber
        End If

        If pbx6.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' Nothing checks whether the new face differs from the old one. A die showing 6 has
            ' the same one-in-six chance of showing 6 again.
            pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx6.Tag = strDiceNumber
        End If

        If pbx7.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx7.Tag = strDiceNumber
        End If

        If pbx8.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx8.Tag = strDiceNumber
        End If

        If pbx9.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' strDiceColor is joined into the path exactly as it stands. Image files must exist
            ' under that colour prefix for every face from 1 to 6, or some rolls will throw while
            ' others succeed.
            pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx9.Tag = strDiceNumber
        End If

        If pbx10.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx10.Tag = strDiceNumber
        End If

        If pbx11.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6

            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' Tag is the only record of each die's face in this handler. Nothing here sums or
            ' counts the faces, so a total has to be read back from the forty Tags.
            pbx11.Tag = strDiceNumber
        End If

        If pbx12.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx12.Tag = strDiceNumber
        End If

        If pbx13.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)


            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6

            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx13.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx13.Tag = strDiceNumber
        End If

        If pbx14.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx14.Tag = strDiceNumber
        End If

        If pbx15.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)


            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx15.Tag = strDiceNumber
        End If

        If pbx16.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx16.Tag = strDiceNumber
        End If

        ' Example press: pbx16 visible with Tag "4", pbx17 hidden with Tag "1", pbx18 visible with
        ' Tag 0. The blanking pass has set pbx17 to 0, so only pbx16 took a draw. pbx17 and pbx18
        ' are skipped and keep the blank image.
        If pbx17.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx17.Tag = strDiceNumber
        End If

        If pbx18.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx18.Tag = strDiceNumber
        End If

        If pbx19.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)


            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6

            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx19.Tag = strDiceNumber
        End If

        If pbx20.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' intRandomNumber is a field, not a local. After the handler it holds the face of the
            ' highest-numbered slot that was rolled, or its value from before the press if no slot
            ' was in play.
            pbx20.Tag = strDiceNumber
        End If

        ' A comparison between an Object and an Integer, like this one, compiles only with Option
        ' Strict off. With it on, all forty tests would be rejected.
        If pbx21.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx21.Tag = strDiceNumber
        End If

        If pbx22.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)


            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx22.Tag = strDiceNumber
        End If

        If pbx23.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' Assigning Image swaps the picture the PictureBox shows, and the control repaints
            ' with the new face without any further call here.
            pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx23.Tag = strDiceNumber
        End If


        If pbx24.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx24.Tag = strDiceNumber
        End If

        If pbx25.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' Faces are drawn one die at a time and never checked against each other, so any
            ' number of dice can show the same face in one press.
            pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx25.Tag = strDiceNumber
        End If

        If pbx26.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx26.Tag = strDiceNumber
        End If

        If pbx27.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx27.Tag = strDiceNumber
        End If

        If pbx28.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx28.Tag = strDiceNumber
        End If

        If pbx29.Tag <> 0 Then
            Do
                ' And in the Until test evaluates both comparisons. Neither has side effects, so
                ' the result is the same as it would be with AndAlso.
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx29.Tag = strDiceNumber
        End If

        If pbx30.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx30.Tag = strDiceNumber
        End If

        If pbx31.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx31.Tag = strDiceNumber
        End If

        If pbx32.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The Loop Until condition is checked after the first draw, so a Do loop like this one
            ' always runs its body at least once for each die in play.
            pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx32.Tag = strDiceNumber
        End If

        If pbx33.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx33.Tag = strDiceNumber
        End If

        If pbx34.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The number of draws per press equals the number of slots that pass their Tag test,
            ' anywhere from zero to forty. A skipped slot takes no draw.
            pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx34.Tag = strDiceNumber
        End If

        If pbx35.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx35.Tag = strDiceNumber
        End If

        If pbx36.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The image folder is a fixed absolute path, so the dice images have to be there no
            ' matter which directory the program is started from.
            pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx36.Tag = strDiceNumber
        End If

        If pbx37.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx37.Tag = strDiceNumber
        End If

        If pbx38.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            ' Here too, the image is loaded before Tag is set, matching every other slot, so one
            ' failed load cannot leave a slot whose Tag no longer matches its picture.
            pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx38.Tag = strDiceNumber
        End If

        If pbx39.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)

            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6


            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx39.Tag = strDiceNumber
        End If

        ' This is the last die, so if every earlier image loaded, all forty slots are settled once
        ' this block is done.
        If pbx40.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop Until intRandomNumber >= 1 And intRandomNumber <= 6
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The file name is built again for each die instead of once per press. Nothing in this
            ' handler changes strDiceColor, so every die rolled in one press gets the same colour.
            pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx40.Tag = strDiceNumber
        End If

        ' The checkboxes are cleared only after every die image has loaded. This happens on every
        ' press, even when no slot was in play and nothing was rolled.
        cbx1.Checked = False
        ' cbx2 to cbx6 are cleared the same way as cbx1. Setting Checked to False raises
        ' CheckedChanged only on a box that was checked, so any handler on that event runs at this
        ' point, after every new face is in place.
        cbx2.Checked = False
        cbx3.Checked = False
        cbx4.Checked = False
        cbx5.Checked = False
        cbx6.Checked = False

    End Sub



End Class
