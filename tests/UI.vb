''' <summary>
''' Drives forms the way a user's keys and dialogs do: protected key handlers are raised through
''' reflection, and a modal dialog or message box is answered by a timer that ticks in its loop.
''' </summary>
Public Module UI
    Public Sub PressKey(ByVal control As Control, ByVal key As Keys)
        control.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {New KeyEventArgs(key)})
        control.GetType().GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {New KeyEventArgs(key)})
    End Sub

    Public Function DialogKey(ByVal form As Form, ByVal key As Keys) As Boolean
        Return CBool(form.GetType().GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {key}))
    End Function

    ''' <summary>
    ''' Repaints the controls at once and returns the exceptions that their painting raised.
    ''' </summary>
    Public Function PaintErrors(ByVal ParamArray controls As Control()) As List(Of Exception)
        Dim errors As New List(Of Exception)
        Dim collect As Threading.ThreadExceptionEventHandler = Sub(sender, e) errors.Add(e.Exception)
        AddHandler Application.ThreadException, collect
        For Each control In controls
            control.Refresh()
        Next
        RemoveHandler Application.ThreadException, collect
        Return errors
    End Function

    ''' <summary>
    ''' Runs answer on the next visible form of type T (a message box is a Form under Mono) once it
    ''' shows, then counts it.
    ''' </summary>
    Public Function WhenShown(Of T As Form)(ByVal answer As Action(Of T)) As Func(Of Integer)
        Dim count As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible AndAlso (f.Modal OrElse f.Owner IsNot Nothing) Then
                                           timer.Stop()
                                           count += 1
                                           answer(CType(f, T))
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return Function() count
    End Function

    ''' <summary>
    ''' Answers every message box that shows while the test runs and collects their texts.
    ''' </summary>
    Public Class MessageBoxes
        Implements IDisposable
        Public ReadOnly Texts As New List(Of String)
        Private ReadOnly timer As New Timer With {.Interval = 50}

        Public Sub New()
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms
                                           If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                               Texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)))
                                               f.DialogResult = DialogResult.OK
                                               Exit For
                                           End If
                                       Next
                                   End Sub
            timer.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            timer.Dispose()
        End Sub
    End Class
End Module
