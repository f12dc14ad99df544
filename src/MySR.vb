''' <summary>
''' Renders tool strips in the professional style but draws no strip borders and no menu item
''' backgrounds.
''' </summary>
Public Class MySR
    Inherits ToolStripProfessionalRenderer

    Protected Overrides Sub OnRenderToolStripBorder(ByVal e As ToolStripRenderEventArgs)

    End Sub

    Protected Overrides Sub OnRenderMenuItemBackground(ByVal e As ToolStripItemRenderEventArgs)

    End Sub

End Class
