' Shared helpers cast a passed object to Button or Control, then click it or hide it.
Partial Public Class fanjie
    Inherits System.Windows.Forms.Form

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub ClickButton(ByVal e As Object)
        ' CType throws InvalidCastException unless e is a Button or derives from one.
        CType(e, Button).PerformClick()
    End Sub

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Friend Shared Sub HideControl(ByVal e As Object)
        CType(e, Control).Hide()
    End Sub
End Class
