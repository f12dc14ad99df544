Imports System.Diagnostics
Imports System.Drawing
Imports Xunit

Public Class LibraryTests

    <Fact>
    Public Sub MenuSystemOpensAndRunsOnlyTheClickedItemsHandler()
        ' Using disposes the form and the menu even when an assertion fails.
        Using form As New Form(), menu As New Global.WDT.MenuSystem()
            Dim clicked As New List(Of String)
            For Each name In {"First", "Second", "Third"}
                menu.Items.Add(name, Nothing, Sub(sender, e) clicked.Add(sender.Text))
            Next
            form.ContextMenuStrip = menu
            form.Show()
            menu.Show(form, New Point(10, 10))
            ' DoEvents handles pending window messages, so the menu is on screen before Visible is
            ' checked.
            Application.DoEvents()
            Assert.True(menu.Visible)
            ' Only the item at index 1 is clicked, so the list holding just "Second" shows the
            ' other handlers stayed silent.
            menu.Items(1).PerformClick()
            Assert.Equal({"Second"}, clicked)
        End Using
    End Sub

    ' Draws the menu's border or its selected item's background onto a blank bitmap and tells whether any pixel was painted.
    Private Shared Function Paints(renderer As ToolStripRenderer, border As Boolean) As Boolean
        ' A new bitmap starts fully transparent, so any pixel with nonzero alpha means the
        ' renderer painted something.
        Using menu As New Global.WDT.MenuSystem(), bitmap As New Bitmap(200, 100), g As Graphics = Graphics.FromImage(bitmap)
            menu.Items.Add("Item")
            menu.Show(New Point(0, 0))
            ' Selecting the item gives it the selected state that a highlight is drawn for.
            menu.Items(0).Select()
            If border Then
                renderer.DrawToolStripBorder(New ToolStripRenderEventArgs(g, menu))
            Else
                renderer.DrawMenuItemBackground(New ToolStripItemRenderEventArgs(g, menu.Items(0)))
            End If
            ' Scans all 200 x 100 pixels and stops at the first painted one.
            For x = 0 To bitmap.Width - 1
                For y = 0 To bitmap.Height - 1
                    If bitmap.GetPixel(x, y).A <> 0 Then Return True
                Next
            Next
            Return False
        End Using
    End Function

    <Fact>
    Public Sub MySRDrawsNoBorderAndNoItemHighlight()
        ' The professional renderer does paint both parts, which shows that Paints detects drawing
        ' and that MySR's False results are meaningful.
        Assert.True(Paints(New ToolStripProfessionalRenderer(), True))
        Assert.True(Paints(New ToolStripProfessionalRenderer(), False))
        Assert.False(Paints(New Global.WDT.MySR(), True))
        Assert.False(Paints(New Global.WDT.MySR(), False))
    End Sub

    <Fact>
    Public Sub WaitMSecsWaitsWhileHandlingEvents()
        Dim ticks = 0
        Using timer As New Timer With {.Interval = 10}
            AddHandler timer.Tick, Sub() ticks += 1
            timer.Start()
            Dim watch = Stopwatch.StartNew()
            Global.WDT.Module1.WaitMSecs(200)
            Assert.True(watch.ElapsedMilliseconds >= 200)
            ' A count above zero shows that timer events ran during the wait.
            Assert.True(ticks > 0)
            watch.Restart()
            Global.WDT.Module1.WaitMSecs(0)
            ' A zero wait returns almost at once, well under 50 ms.
            Assert.True(watch.ElapsedMilliseconds < 50)
        End Using
    End Sub

    <Fact>
    Public Sub ResourcesHoldTheImagesAndTheIcon()
        Assert.IsType(Of Bitmap)(Global.WDT.My.Resources.wallpaper)
        Assert.IsType(Of Icon)(Global.WDT.My.Resources.wd_icon)
    End Sub

End Class
