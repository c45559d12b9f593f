''' <summary>
''' Checks that the main window's buttons open one each of the two dice windows, and that the About
''' dialog opens and is closed by its back-to-main menu item; teardown calls CloseAll after each
''' test.
''' </summary>
<TestFixture>
Public Class MainTests

    <TearDown>
    Public Sub CloseForms()
        CloseAll()
    End Sub

    <Test>
    Public Sub ButtonsOpenTheirWindowsAndBackToMainClosesAbout()
        Dim main As Form = Open(GetType(frmMain))
        Click(main, "btnDice1")
        Assert.That(Application.OpenForms.OfType(Of frmDice1).Count, [Is].EqualTo(1))
        Click(main, "btnDice2")
        Assert.That(Application.OpenForms.OfType(Of frmDice2).Count, [Is].EqualTo(1))

        ' About is a dialog, so a timer inside its message loop answers it.
        Dim aboutOpened As Boolean = False
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    ' Stopping first makes the handler act only once, even if the
                                    ' click takes longer than the interval.
                                    answer.Stop()
                                    Dim about As frmAbout = Application.OpenForms.OfType(Of frmAbout).FirstOrDefault()
                                    aboutOpened = about IsNot Nothing
                                    If aboutOpened Then Click(about, "BackToMainToolStripMenuItem")
                                End Sub
        answer.Start()
        Click(main, "btnAbout")
        ' False here means the tick found no About form open.
        Assert.That(aboutOpened, [Is].True)
        Assert.That(Application.OpenForms.OfType(Of frmAbout).Count, [Is].EqualTo(0))
    End Sub

End Class
