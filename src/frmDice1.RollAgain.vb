Partial Public Class frmDice1
    Inherits System.Windows.Forms.Form

#Region "Click handler for Roll Again button"

    ''' <summary>
    ''' Re-rolls the forty die slots pbx1 to pbx40 in two passes, then resets the result checkboxes.
    ''' The first pass must finish before the second starts. It is the only place a hidden slot gets
    ''' Tag 0, and Tag 0 is what makes the second pass skip a slot. If the passes were swapped,
    ''' hidden dice would be rolled once more before being blanked. They would take draws from the
    ''' generator and change the values the visible dice receive.
    ''' </summary>
    Private Sub btnRollAgain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRollAgain.Click

        ' Visibility is the only test here, and a slot that is already blank is blanked again on
        ' every click. Making a slot visible again does not bring it back into the roll. Its Tag
        ' stays 0, and this handler never gives a nonzero Tag to a slot that currently holds 0.
        If pbx1.Visible = False Then
            ' The image path is absolute, so this folder must exist on every machine the program
            ' runs on. Image.FromFile throws if the file is absent, and that stops the handler at
            ' this slot. Later slots keep their old state, and the checkboxes are not cleared. The
            ' loaded file also stays locked while the image is in use.
            pbx1.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            ' Tag 0 marks the slot as empty, and the second pass reads this value rather than
            ' Visible.
            pbx1.Tag = 0
        End If

        ' Visibility alone decides whether a slot enters this branch. The slot's current Tag, face
        ' and colour are not looked at, so a hidden die is blanked whatever it last showed.
        If pbx2.Visible = False Then
            ' Visible on a Windows Forms control reads False whenever a control that contains it
            ' is hidden. If the slots sit inside a hidden container, every one of them takes this
            ' branch and is blanked, even when its own Visible was set to True.
            pbx2.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            ' As in every block of this pass, the Image is assigned before the Tag. If the blank
            ' image fails to load, this slot keeps its earlier Tag, and its picture and Tag still
            ' agree with each other.
            pbx2.Tag = 0
        End If

        ' Worked case: slots 1, 2 and 4 are visible and live, and slot 3 is hidden. This block
        ' gives slot 3 Tag 0, so in the second pass the draw that follows slot 2 goes straight to
        ' slot 4 instead of slot 3.
        If pbx3.Visible = False Then
            pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            ' The marker is stored as a boxed Integer. Any other code that reads a slot's Tag must
            ' be ready for either this Integer or the string faces that the second pass writes.
            pbx3.Tag = 0
        End If

        If pbx4.Visible = False Then
            pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx4.Tag = 0
        End If

        ' A hidden slot that held a face such as "5" loses it here. After the click, neither its
        ' Tag nor its picture keeps any record of that last roll.
        If pbx5.Visible = False Then
            pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx5.Tag = 0
        End If

        ' This pass makes no draws from the generator. Hiding slots therefore does not alter the
        ' random sequence itself, only which visible slots its values land on.
        If pbx6.Visible = False Then
            pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx6.Tag = 0
        End If

        If pbx7.Visible = False Then
            ' Each blank load reads the file again and gives this slot an Image object of its own.
            ' With all forty slots hidden, one click reads the same file forty times.
            pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx7.Tag = 0
        End If

        If pbx8.Visible = False Then
            pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx8.Tag = 0
        End If

        If pbx9.Visible = False Then
            pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx9.Tag = 0
        End If

        ' If the blank image fails to load for slot 10, hidden slots among 1 to 9 are already
        ' blank with Tag 0 and stay that way, because nothing rolls those changes back.
        If pbx10.Visible = False Then
            pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx10.Tag = 0
        End If

        If pbx11.Visible = False Then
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
            pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx14.Tag = 0
        End If

        ' Blanking a slot never affects the slots before it. With slot 15 hidden, slots 1 to 14
        ' get exactly the draws they would otherwise get, and each later live slot takes the draw
        ' one position earlier in the sequence.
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

        ' Example: slot 20 is hidden with Tag "6" from the last roll. This block replaces its face
        ' with the blank image and sets Tag 0. The second pass then makes one draw fewer, and the
        ' draw slot 20 would have taken goes to the next live slot after it.
        If pbx20.Visible = False Then
            pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx20.Tag = 0
        End If

        If pbx21.Visible = False Then
            pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx21.Tag = 0
        End If

        If pbx22.Visible = False Then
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

        ' Setting Image on a hidden PictureBox changes nothing on screen now. The blank picture is
        ' what appears if the slot is shown again before other code replaces it.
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
            pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx33.Tag = 0
        End If

        If pbx34.Visible = False Then
            pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx34.Tag = 0
        End If

        ' The test reads only the Visible property. A slot that is visible but covered by another
        ' control, or scrolled out of view, still counts as shown and is not blanked.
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

        ' Once this last check finishes, every hidden slot among the forty holds Tag 0, which is
        ' the state the second pass relies on.
        If pbx40.Visible = False Then
            ' If this final blank load throws, slots 1 to 39 have already been processed, but the
            ' second pass and the checkbox reset never run. The visible dice then keep their faces
            ' from the previous click.
            pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\null.png")
            pbx40.Tag = 0
        End If

        ' Holds the rolled face as text, because the same value is used both in the image file
        ' name and as the stored Tag.
        Dim strDiceNumber As String

        ' Tag is an Object compared with an Integer, so the comparison is late-bound. A Tag of "4"
        ' from an earlier roll is converted to the number 4 and counts as live, while the 0 set in
        ' the first pass counts as empty. Slots are processed in order from 1 to 40, so successive
        ' draws go to the live slots in ascending order.
        If pbx1.Tag <> 0 Then
            ' The loop repeats until the draw lies from 1 to 6, so only faces that have a matching
            ' image reach the file name. If the die size changes, the arguments to Next and this
            ' range test must change together.
            Do
                ' intRandomNumber is overwritten for each die, so after the handler it holds only
                ' the value of the last slot rolled.
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            ' A roll of 4 with strDiceColor set to "Red" builds the name "Red_4.png" in the dice
            ' folder. The colour string must match the prefix of the image files. If no file
            ' matches, Image.FromFile throws and the remaining slots are not rolled.
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The Image is assigned before the Tag. A failed load therefore leaves this slot's
            ' picture and Tag from the previous roll, still matching each other.
            pbx1.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' The face is stored as a string, so anything reading Tag gets "1" to "6". A rolled
            ' slot returns to Tag 0 only if it is hidden before the next click. Every visible die
            ' that has been rolled once is therefore rolled again on each click.
            pbx1.Tag = strDiceNumber
        End If
        ' Every slot repeats the block above with only the control name changed. A change to the
        ' Tag marker, the path or the file name pattern has to be made in all forty blocks of both
        ' passes. Otherwise some slots will behave differently from the rest.
        If pbx2.Tag <> 0 Then
            ' One generator, RandomClass, serves every slot. The face a slot gets depends on how
            ' many live slots come before it in this pass, as well as on the generator's state.
            Do
                ' Random.Next excludes its upper bound, so the arguments 1 and 7 give a value from
                ' 1 to 6 and the loop test passes on the first draw. Each live slot therefore uses
                ' exactly one draw per click.
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            ' For values 1 to 6, Convert.ToString gives a single digit. The file names used after
            ' the colour prefix therefore run only from _1.png to _6.png.
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' strDiceColor is read afresh for every slot. A colour change made between clicks
            ' recolours every live die on the next roll, because each one's picture is reloaded.
            pbx2.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' After this assignment the slot's Tag is a String, which the next click's test
            ' converts to a number. Any text that is not numeric, placed in Tag by other code,
            ' would make that test throw InvalidCastException.
            pbx2.Tag = strDiceNumber
        End If
        ' A slot whose Tag was never set holds Nothing. In the late-bound comparison Nothing is
        ' taken as 0, so such a slot counts as empty and is skipped until some other code gives it
        ' a nonzero Tag.
        If pbx3.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx3.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx3.Tag = strDiceNumber
        End If
        ' Worked trace: live slots 2, 4 and 7, with all others at Tag 0, give three draws per
        ' click. Slot 2 takes the first draw, slot 4 the second and slot 7 the third.
        If pbx4.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx4.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx4.Tag = strDiceNumber
        End If
        ' The number of draws per click equals the number of live slots, anywhere from none to
        ' forty. With every slot at Tag 0, this pass draws nothing and changes no picture.
        If pbx5.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx5.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx5.Tag = strDiceNumber
        End If
        ' This pass never tests Visible. A visible slot reaches a block like this only if its Tag
        ' is nonzero, and a hidden slot never does on the same click, because the first pass has
        ' already set its Tag to 0.
        If pbx6.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx6.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx6.Tag = strDiceNumber
        End If
        If pbx7.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' If only one face file is missing for the current colour, for example the one ending
            ' _5.png, the load throws only when a 5 is drawn. The failure then appears at random
            ' and at a random slot, not on every click.
            pbx7.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx7.Tag = strDiceNumber
        End If
        If pbx8.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx8.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx8.Tag = strDiceNumber
        End If
        If pbx9.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' If this load throws, slots 1 to 8 already show new faces, slot 9 keeps its previous
            ' picture and Tag, and slots 10 to 40 are untouched. The board then mixes results from
            ' this click and the last one.
            pbx9.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx9.Tag = strDiceNumber
        End If
        If pbx10.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx10.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx10.Tag = strDiceNumber
        End If
        If pbx11.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx11.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx11.Tag = strDiceNumber
        End If
        If pbx12.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx12.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx12.Tag = strDiceNumber
        End If
        If pbx13.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx13.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx13.Tag = strDiceNumber
        End If
        If pbx14.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx14.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx14.Tag = strDiceNumber
        End If
        If pbx15.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx15.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx15.Tag = strDiceNumber
        End If
        If pbx16.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx16.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx16.Tag = strDiceNumber
        End If
        ' Example: live slots 17 and 18 hold Tags "1" and "6". The next two draws replace both
        ' faces, so no face from a live slot survives a click unless the generator happens to
        ' return it again.
        If pbx17.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx17.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx17.Tag = strDiceNumber
        End If
        If pbx18.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx18.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx18.Tag = strDiceNumber
        End If
        If pbx19.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx19.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx19.Tag = strDiceNumber
        End If
        If pbx20.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx20.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx20.Tag = strDiceNumber
        End If
        If pbx21.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx21.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx21.Tag = strDiceNumber
        End If
        If pbx22.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            ' The file name is built only from strDiceColor and the face digit. The slot number
            ' plays no part, so every slot of the same colour uses the same six image files.
            pbx22.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx22.Tag = strDiceNumber
        End If
        If pbx23.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx23.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx23.Tag = strDiceNumber
        End If
        If pbx24.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx24.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx24.Tag = strDiceNumber
        End If
        If pbx25.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx25.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx25.Tag = strDiceNumber
        End If
        If pbx26.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx26.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx26.Tag = strDiceNumber
        End If
        If pbx27.Tag <> 0 Then
            Do
                ' The draw is made before the file is loaded. A load that throws still leaves that
                ' draw consumed from the generator.
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx27.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx27.Tag = strDiceNumber
        End If
        If pbx28.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx28.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx28.Tag = strDiceNumber
        End If
        If pbx29.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx29.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx29.Tag = strDiceNumber
        End If
        If pbx30.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx30.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx30.Tag = strDiceNumber
        End If
        If pbx31.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx31.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx31.Tag = strDiceNumber
        End If
        If pbx32.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx32.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx32.Tag = strDiceNumber
        End If
        If pbx33.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx33.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx33.Tag = strDiceNumber
        End If
        If pbx34.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx34.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx34.Tag = strDiceNumber
        End If
        If pbx35.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx35.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' Tag holds text, not a number, so code that adds up the dice must convert each Tag
            ' first. Joining "5" and "6" with & gives "56", not 11.
            pbx35.Tag = strDiceNumber
        End If
        If pbx36.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx36.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx36.Tag = strDiceNumber
        End If
        If pbx37.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx37.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx37.Tag = strDiceNumber
        End If
        If pbx38.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx38.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx38.Tag = strDiceNumber
        End If
        If pbx39.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx39.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            pbx39.Tag = strDiceNumber
        End If
        If pbx40.Tag <> 0 Then
            Do
                intRandomNumber = RandomClass.Next(1, 7)
            Loop While Not (intRandomNumber >= 1 And intRandomNumber <= 6)
            strDiceNumber = Convert.ToString(intRandomNumber)
            pbx40.Image = Image.FromFile("C:\Warhammer 40k Dice Simulator 2012\images\dice\" & strDiceColor & "_" & strDiceNumber & ".png")
            ' Once this block finishes, every rolled slot shows a face in the current strDiceColor
            ' and holds that face as text in Tag. Slots with Tag 0 are left as they were, apart
            ' from the blank image given to hidden ones.
            pbx40.Tag = strDiceNumber
        End If

        ' The six result checkboxes are cleared only after every die has been rolled. An image
        ' load that throws above leaves them as they were before the click. Only cbx1 to cbx6 are
        ' reset here, however many dice were rolled.
        cbx1.Checked = False
        ' Setting Checked to False raises CheckedChanged only on a box that was checked. Any
        ' handlers on those boxes run here, in order from cbx1 to cbx6, after all dice have their
        ' new faces.
        cbx2.Checked = False
        cbx3.Checked = False
        ' These boxes are cleared whether or not any die was rolled. A click with every slot at
        ' Tag 0 still unchecks all six.
        cbx4.Checked = False
        cbx5.Checked = False
        ' The handler returns with each live slot's Tag holding its new face as text and all six
        ' boxes unchecked.
        cbx6.Checked = False

    End Sub

#End Region

End Class
