<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the modal forms (MsgBox included) that a test's call brings up: each new modal form on
''' top gets the next action, and one beyond them is cancelled so that no test hangs. Dispose the
''' returned timer when the call is over.
''' </summary>
Module Dialogs
    Function Answer(ParamArray actions() As Action(Of Form)) As Timer
        Dim pending As New Queue(Of Action(Of Form))(actions)
        Dim last As Form = Nothing
        Dim tick As New Timer With {.Interval = 100}
        AddHandler tick.Tick,
            Sub()
                Dim forms As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                Dim top As Form = forms.LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If top Is Nothing OrElse top Is last Then Return
                last = top
                ' Run from the form's message loop, not in the tick: Mono fires no tick while a tick
                ' handler runs, and the action may bring up another modal form.
                top.BeginInvoke(If(pending.Count = 0, AddressOf Cancel, pending.Dequeue()), top)
            End Sub
        tick.Start()
        Return tick
    End Function

    Sub Ok(ByVal f As Form)
        f.DialogResult = DialogResult.OK
    End Sub

    Sub Cancel(ByVal f As Form)
        f.DialogResult = DialogResult.Cancel
    End Sub
End Module
