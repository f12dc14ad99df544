' A short example: one window whose context menu is a MenuSystem drawn by MySR.
Module Program

    Sub Main()
        Dim form As New Form With {.Text = "WDT example"}
        Dim picked As New Label With {.AutoSize = True, .Text = "Right-click the window and pick an item."}
        Dim menu As New WDT.MenuSystem With {.Renderer = New WDT.MySR()}
        For Each name In {"First", "Second", "Third"}
            menu.Items.Add(name, Nothing, Sub(sender, e) picked.Text = "Picked: " & sender.Text)
        Next
        form.Controls.Add(picked)
        form.ContextMenuStrip = menu
        Application.Run(form)
    End Sub

End Module
