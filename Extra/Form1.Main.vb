Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The main entry point for the application.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run blocks while the message loop runs and returns once this form
        ' closes, which then ends the program.
        Application.Run(New Form1)
    End Sub

    ''' <summary>
    ''' コンストラクタ。
    ''' </summary>
    Public Sub New()
        ' The base Form must be built before InitializeComponent runs. Until then every
        ' control field above is Nothing, so no member may touch a control before that call.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 破棄処理。
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is True, the call came from Dispose and other managed objects can
        ' still be released. When it is False, the call came from the finalizer, where those
        ' objects may already be finalized and must be left alone.
        If disposing Then
            ' The components container can be Nothing when no component needed it, so it is
            ' checked before use.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base call comes last so the form's own handle and child controls are released
        ' only after the components have been disposed.
        MyBase.Dispose(disposing)
    End Sub

End Class
