Imports System.Reflection

''' <summary>
''' Raises a control's event as a user's action would, through its protected On... method, so the
''' program's own Handles clauses run.
''' </summary>
Module UI
    Public Sub Raise(target As Object, onMethod As String, e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub
End Module
