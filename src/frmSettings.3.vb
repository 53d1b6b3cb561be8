Imports System.Windows.Forms

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only when disposing is True, meaning a caller rather than the finalizer, is the component
    ''' container released; a finalizer must not touch other managed objects.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when the form holds no non-visual components, so it is
        ' checked before use.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call always runs, so the form's own window handle and child controls are
        ' released even without a container.
        MyBase.Dispose(disposing)
    End Sub

End Class
