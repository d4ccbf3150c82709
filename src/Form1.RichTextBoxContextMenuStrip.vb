Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Declared WithEvents so Handles clauses attach to whichever menu instance is assigned.
    ''' </summary>
    Friend WithEvents RichTextBoxContextMenuStrip As System.Windows.Forms.ContextMenuStrip

End Class
