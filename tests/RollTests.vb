<TestFixture>
Public Class RollTests

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    <Test>
    Public Sub RollThreeShowsThreeFacesAndFlipsTheButtons()
        Dim f As Form = Open(GetType(frmDice2))
        ChooseQty(f, 3)
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 3
            Assert.That(Pbx(f, n).Image, [Is].Not.Null)
            Assert.That(Pbx(f, n).Tag, [Is].AnyOf(Faces))
        Next
        Assert.That(Colour(Pbx(f, 4)), [Is].EqualTo(NullGrey.ToArgb()))
        Assert.That(Pbx(f, 4).Tag, [Is].EqualTo(0))
        Assert.That(Find(f, "btnDiceRoll").Enabled, [Is].False)
        Assert.That(Find(f, "gbxFilterDice").Enabled, [Is].True)
        Assert.That(Find(f, "btnRollAgain").Enabled, [Is].True)
        Assert.That(Find(f, "btnResetForm").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub RollWithNoQuantityOnlyFlipsTheButtons()
        Dim f As Form = Open(GetType(frmDice2))
        Click(f, "btnDiceRoll")
        For n As Integer = 1 To 40
            Assert.That(Pbx(f, n).Tag, [Is].Null)
        Next
        Assert.That(Find(f, "btnDiceRoll").Enabled, [Is].False)
        Assert.That(Find(f, "gbxFilterDice").Enabled, [Is].True)
        Assert.That(Find(f, "btnRollAgain").Enabled, [Is].True)
        Assert.That(Find(f, "btnResetForm").Enabled, [Is].True)
    End Sub

    <Test>
    Public Sub EveryQuantityRollsThatManyDice(<Range(1, 40)> qty As Integer)
        Dim f As Form = Open(GetType(frmDice2))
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

End Class
