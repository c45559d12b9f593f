''' <summary>
''' Steps the tests share: open a window, click its buttons and menu items by name, read a die.
''' </summary>
Module Dice

    ''' <summary>
    ''' Tests compare a die's sampled pixel with this colour to recognise the blank image.
    ''' </summary>
    Public ReadOnly NullGrey As Color = Color.FromArgb(211, 211, 211)
    ''' <summary>
    ''' These are Strings because a roll stores the face in Tag as text, so Integer faces would
    ''' never match.
    ''' </summary>
    Public ReadOnly Faces As String() = {"1", "2", "3", "4", "5", "6"}

    Function Open(formType As Type) As Form
        Dim f As Form = CType(Activator.CreateInstance(formType), Form)
        f.Show()
        Return f
    End Function

    Function Find(f As Form, name As String) As Control
        ' This searches nested controls too, so ones inside the filter group box are found. An
        ' unknown name throws on the empty result array.
        Return f.Controls.Find(name, True)(0)
    End Function

    Function Pbx(f As Form, n As Integer) As PictureBox
        Return CType(Find(f, "pbx" & n), PictureBox)
    End Function

    ''' <summary>Under Mono, ToolStripItemCollection.Find does not search sub-menus.</summary>
    Function MenuItem(items As ToolStripItemCollection, name As String) As ToolStripMenuItem
        For Each item As ToolStripMenuItem In items
            If item.Name = name Then Return item
            Dim found As ToolStripMenuItem = MenuItem(item.DropDownItems, name)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Sub Click(f As Form, name As String)
        ' Any name that does not start with btn is looked up as a menu item.
        If name.StartsWith("btn") Then
            CType(Find(f, name), Button).PerformClick()
        Else
            MenuItem(f.MainMenuStrip.Items, name).PerformClick()
        End If
    End Sub

    Sub ChooseQty(f As Form, n As Integer)
        Click(f, "ToolStripMenuItem" & n)
    End Sub

    Function Colour(p As PictureBox) As Integer
        ' Sampling pixel (25, 25) needs an image at least 26 pixels wide and high.
        Return CType(p.Image, Bitmap).GetPixel(25, 25).ToArgb()
    End Function

    Sub CloseAll()
        ' ToList copies the forms first, because closing a form takes it out of OpenForms while
        ' the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
            f.Dispose()
        Next
    End Sub

End Module
