' Stand-in for the VB6 compatibility library's file-system list controls, which can't be had here.
' Each is the Windows Forms control it stands for, with nothing added; no member of theirs is called.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class DriveListBox
        Inherits System.Windows.Forms.ComboBox
    End Class

    Public Class DirListBox
        Inherits System.Windows.Forms.ListBox
    End Class

    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox
    End Class

End Namespace
