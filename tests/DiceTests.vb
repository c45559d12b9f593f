''' <summary>
''' The dice window's jobs, through its real controls, in both copies where both hold the job.
''' </summary>
<TestFixture>
Public Class DiceTests

    ''' <summary>
    ''' Each test taking ValueSource("Forms") runs once for each of these window types.
    ''' </summary>
    Shared ReadOnly Forms As Type() = {GetType(frmDice1), GetType(frmDice2)}
    ''' <summary>
    ''' No colour is picked before the rolls that compare with this, so it is the pixel expected
    ''' from the default colour's images.
    ''' </summary>
    Shared ReadOnly Snot As Integer = Color.FromArgb(154, 205, 50).ToArgb()

    ''' <summary>
    ''' Closing every open form after each test keeps one test's windows from being found by the
    ''' next.
    ''' </summary>
    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    ''' <summary>
    ''' This is the state btnDiceRoll_Click leaves after a roll in which every image loaded.
    ''' </summary>
    Private Shared Sub AssertRolledButtons(f As Form)
        Assert.That(Find(f, "btnDiceRoll").Enabled, [Is].False)
        Assert.That(Find(f, "gbxFilterDice").Enabled, [Is].True)
        Assert.That(Find(f, "btnRollAgain").Enabled, [Is].True)
        Assert.That(Find(f, "btnResetForm").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub RollThreeShowsThreeSnotFacesAndFlipsTheButtons(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        ChooseQty(f, 3)
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 3
            Assert.That(Colour(Pbx(f, n)), [Is].EqualTo(Snot))
            Assert.That(Pbx(f, n).Tag, [Is].AnyOf(Faces))
        Next
        ' Die 4 lies past the chosen quantity, so it must hold the blank image and the Integer 0,
        ' not the String "0".
        Assert.That(Colour(Pbx(f, 4)), [Is].EqualTo(NullGrey.ToArgb()))
        Assert.That(Pbx(f, 4).Tag, [Is].EqualTo(0))
        AssertRolledButtons(f)
    End Sub

    <Test>
    Public Sub RollWithNoQuantityOnlyFlipsTheButtons(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        ' With no quantity chosen, the roll loop is expected not to run: every Tag stays Nothing
        ' and only the buttons change.
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 40
            Assert.That(Pbx(f, n).Tag, [Is].Null)
        Next
        AssertRolledButtons(f)
    End Sub

    <Test>
    Public Sub EveryQuantityRollsThatManyDice(<ValueSource("Forms")> form As Type, <Range(1, 40)> qty As Integer)
        Dim f As Form = Open(form)
        ChooseQty(f, qty)
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 40
            If n <= qty Then
                Assert.That(Pbx(f, n).Tag, [Is].AnyOf(Faces), "pbx" & n)
            Else
                Assert.That(Pbx(f, n).Tag, [Is].EqualTo(0), "pbx" & n)
            End If
        Next
    End Sub

    <Test>
    Public Sub ColourChoiceColoursTheRollAndTheRollAgain(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        ChooseQty(f, 3)
        Click(f, "BlueToolStripMenuItem")
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 3
            Assert.That(Colour(Pbx(f, n)), [Is].EqualTo(Color.Blue.ToArgb()))
        Next
        ' Changing the colour between rolls checks that Roll Again reads the current colour, not
        ' the one used by the first roll.
        Click(f, "RedToolStripMenuItem")
        Click(f, "btnRollAgain")
        For n As Integer = 1 To 3
            Assert.That(Colour(Pbx(f, n)), [Is].EqualTo(Color.Red.ToArgb()))
        Next
    End Sub

    <Test>
    Public Sub FilterBoxHidesExactlyItsFace(<ValueSource("Forms")> form As Type, <Range(1, 6)> face As Integer)
        Dim f As Form = Open(form)
        ChooseQty(f, 40)
        Click(f, "btnDiceRoll")
        Dim box As CheckBox = CType(Find(f, "cbx" & face), CheckBox)
        box.Checked = True
        For n As Integer = 1 To 40
            ' A die must be hidden exactly when its Tag equals the checked face. With face 3, a
            ' die tagged "3" is hidden and one tagged "5" stays visible.
            Assert.That(Pbx(f, n).Visible, [Is].EqualTo(CStr(Pbx(f, n).Tag) <> CStr(face)), "pbx" & n)
        Next
        box.Checked = False
        For n As Integer = 1 To 40
            Assert.That(Pbx(f, n).Visible, [Is].True, "pbx" & n)
        Next
    End Sub

    <Test>
    Public Sub RollAgainBlanksHiddenDiceAndRerollsTheRest(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        ChooseQty(f, 6)
        Click(f, "btnDiceRoll")
        ' Filtering on die 1's own face means at least die 1 is hidden, which the later
        ' Has.Member(1) check relies on.
        Dim face As String = CStr(Pbx(f, 1).Tag)
        Dim box As CheckBox = CType(Find(f, "cbx" & face), CheckBox)
        box.Checked = True
        Dim hidden As New List(Of Integer)
        ' The hidden dice are recorded before Roll Again runs.
        For n As Integer = 1 To 6
            If Not Pbx(f, n).Visible Then hidden.Add(n)
        Next
        Click(f, "btnRollAgain")
        For n As Integer = 1 To 6
            If hidden.Contains(n) Then
                ' Hidden dice are expected to be blanked rather than rerolled, while the visible
                ' ones get new faces in the default colour.
                Assert.That(Pbx(f, n).Tag, [Is].EqualTo(0), "pbx" & n)
                Assert.That(Colour(Pbx(f, n)), [Is].EqualTo(NullGrey.ToArgb()), "pbx" & n)
            Else
                Assert.That(Pbx(f, n).Tag, [Is].AnyOf(Faces), "pbx" & n)
                Assert.That(Colour(Pbx(f, n)), [Is].EqualTo(Snot), "pbx" & n)
            End If
        Next
        Assert.That(hidden, Has.Member(1))
        ' Roll Again is also expected to uncheck the filter box.
        Assert.That(box.Checked, [Is].False)
    End Sub

    <Test>
    Public Sub QuantityOneAfterARollBlanksTheOtherDice(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        ChooseQty(f, 5)
        Click(f, "btnDiceRoll")
        ' Choosing quantity 1 after a roll must blank the dice that were rolled beyond the first.
        ChooseQty(f, 1)
        For n As Integer = 2 To 5
            Assert.That(Pbx(f, n).Tag, [Is].EqualTo(0), "pbx" & n)
        Next
    End Sub

    <Test>
    Public Sub ResetFormClearsTheWindowAndKeepsTheQuantity(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        ChooseQty(f, 5)
        Click(f, "btnDiceRoll")
        ' Checking a box hides at least one die, so the reset has a hidden die and a checked box
        ' to undo.
        CType(Find(f, "cbx" & CStr(Pbx(f, 1).Tag)), CheckBox).Checked = True
        Click(f, "btnResetForm")
        For n As Integer = 1 To 40
            ' Unlike choosing quantity 1, the reset leaves Image and Tag as Nothing instead of the
            ' blank image and 0.
            Assert.That(Pbx(f, n).Image, [Is].Null, "pbx" & n)
            Assert.That(Pbx(f, n).Tag, [Is].Null, "pbx" & n)
            Assert.That(Pbx(f, n).Visible, [Is].True, "pbx" & n)
        Next
        For k As Integer = 1 To 6
            Assert.That(CType(Find(f, "cbx" & k), CheckBox).Checked, [Is].False)
        Next
        Assert.That(Find(f, "btnDiceRoll").Enabled, [Is].True)
        Assert.That(Find(f, "gbxFilterDice").Enabled, [Is].False)
        Assert.That(Find(f, "btnRollAgain").Enabled, [Is].False)
        Assert.That(Find(f, "btnResetForm").Enabled, [Is].False)
        ' Rolling again still rolls 5 dice because the reset keeps the quantity. pbx6 was cleared
        ' by the reset and is not rolled.
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 5
            Assert.That(Pbx(f, n).Tag, [Is].AnyOf(Faces), "pbx" & n)
        Next
        Assert.That(Pbx(f, 6).Tag, [Is].Null)
    End Sub

    <Test>
    Public Sub ExitClosesTheWindow(<ValueSource("Forms")> form As Type)
        Dim f As Form = Open(form)
        Click(f, "ExitToolStripMenuItem")
        ' The window counts as closed once it is no longer among the application's open forms.
        Assert.That(Application.OpenForms.Cast(Of Form).Contains(f), [Is].False)
    End Sub

End Class
