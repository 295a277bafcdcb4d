' Exports a plugin named "Descent" through MEF under the Main.IMethod contract; each call shows
' one shared MainFrm, making a new one only after the old one was disposed.
Imports System.ComponentModel.Composition
Imports oziTarget

<Export(GetType(Main.IMethod))>
<ExportMetadata("MyName", "Descent")>
Public Class DescentExt : Implements Main.IMethod

    Public Shared descFrm As MainFrm = New MainFrm()

    Public Function MyMethod(input As String) As String Implements Main.IMethod.MyMethod

        ' A form shown with Show is disposed when closed, so reopening needs a new instance.
        If descFrm.IsDisposed Then
            descFrm = New MainFrm()
        End If
        descFrm.Show()
        Return "Descent"

    End Function
End Class
