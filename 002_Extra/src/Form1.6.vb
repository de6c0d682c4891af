Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB arrays are declared by upper bound, not by length, so (5) gives indices 0 through 5,
    ''' six slots in all. Every slot starts as Nothing until a control is stored in it, so any
    ''' loop over the full array must skip Nothing entries.
    ''' </summary>
    Private pictureBoxRotaryPointers(5) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Upper bound 2 gives three slots, indices 0 to 2. Slots never assigned stay Nothing.
    ''' </summary>
    Private pictureBoxCrossBases(2) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Upper bound 4 gives five slots, indices 0 to 4. A lookup by a tens digit must stay
    ''' within that range or it throws IndexOutOfRangeException.
    ''' </summary>
    Private pictureBoxWatchDay10s(4) As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Upper bound 10 gives eleven slots, indices 0 to 10. A units digit from 0 to 9 always
    ''' falls inside the bounds.
    ''' </summary>
    Private pictureBoxWatchDay1s(10) As System.Windows.Forms.PictureBox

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
