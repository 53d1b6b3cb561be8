' Stand-in for the third-party Skybound.VisualStyles component, which no package registry serves.
' It holds only the members that the program calls: a button or label given visual style support
' takes the system's look (FlatStyle.System).

Namespace Skybound.VisualStyles
    Public Class VisualStyleProvider
        Inherits Component

        Public Sub SetVisualStyleSupport(ByVal control As Control, ByVal enabled As Boolean)
            If Not enabled Then Return
            If TypeOf control Is ButtonBase Then
                DirectCast(control, ButtonBase).FlatStyle = FlatStyle.System
            ElseIf TypeOf control Is Label Then
                DirectCast(control, Label).FlatStyle = FlatStyle.System
            End If
        End Sub
    End Class
End Namespace
