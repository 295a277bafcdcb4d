Imports System.Reflection

''' <summary>
''' Raises a control's event as a user's action would, through its protected On... method, so the
''' program's own Handles clauses run.
''' </summary>
Module UI
    Public Sub Raise(target As Object, onMethod As String, e As EventArgs)
        target.GetType().GetMethod(onMethod, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Clicks a control or menu item.
    ''' </summary>
    Public Sub Click(target As Object)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Closes a shown Main and the About window its unregistered Load opened; mode is True only
    ''' while About closes, so closing it doesn't end the test process.
    ''' </summary>
    Public Sub CloseMain(f As oziTarget.Main)
        oziTarget.Main.mode = True
        Application.OpenForms("About")?.Close()
        f.Close()
        oziTarget.Main.mode = False
    End Sub
End Module
