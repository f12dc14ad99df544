''' <summary>
''' A ContextMenuStrip subtype adding no members; all behavior comes from the base class.
''' </summary>
Public Class MenuSystem
    Inherits ContextMenuStrip
End Class
