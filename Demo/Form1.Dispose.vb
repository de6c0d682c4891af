' Releases the form's component container only on explicit disposal, then always lets the base
' form release its own resources.
Namespace Demo
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form устанавливает за код очистки списка компонентов.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs even when disposing is False, so the base class cleanup is never skipped.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
End Namespace
