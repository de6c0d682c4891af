Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Acknowledges the evaluation notice as a user would: a timer presses OK on each message box that
''' opens. Also starts a program's form and reaches the parts it holds.
''' </summary>
Friend NotInheritable Class Notices
    Implements IDisposable

    Private ReadOnly timer As New System.Windows.Forms.Timer With {.Interval = 10}
    Private shown As Form
    Private onShown As Action(Of Form)

    Public Sub New()
        AddHandler timer.Tick, AddressOf OnTick
        timer.Start()
    End Sub

    Private Sub OnTick(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms
            If open.Modal AndAlso open.GetType().Name = "MessageBoxForm" Then
                open.Close()
                Return
            End If
        Next
        If onShown IsNot Nothing Then
            For Each open As Form In Application.OpenForms
                If open.Visible AndAlso open.Created Then
                    Dim check As Action(Of Form) = onShown
                    onShown = Nothing
                    check(open)
                    open.Close()
                    Return
                End If
            Next
        End If
    End Sub

    ''' <summary>Runs a program from its Main; once its window is open, checks it and closes it.</summary>
    Public Sub Start(ByVal main As Action, ByVal check As Action(Of Form))
        onShown = check
        main()
        Assert.Null(onShown)
    End Sub

    ''' <summary>Shows a form as its program does.</summary>
    Public Function Show(ByVal form As Form) As Form
        shown = form
        form.Show()
        Return form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        If shown IsNot Nothing Then shown.Dispose()
    End Sub

    ''' <summary>A control or component of a form, by its name in the designer code.</summary>
    Public Shared Function Part(ByVal form As Object, ByVal name As String) As Object
        Return form.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(form, Nothing)
    End Function

    ''' <summary>Calls a protected event method, as the window system would.</summary>
    Public Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

    ''' <summary>Ticks a timer of the form within one second of the clock, and returns that time.</summary>
    Public Shared Function Tick(ByVal timer As Object) As DateTime
        Dim before As DateTime
        Do
            before = DateTime.Now
            Raise(timer, "OnTick", EventArgs.Empty)
        Loop Until DateTime.Now.Second = before.Second
        Return before
    End Function
End Class
