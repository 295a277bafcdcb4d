Imports System.ComponentModel.Composition
Imports System.Windows.Forms
Imports oziTarget.Main

<Export(GetType(IMethod))>
<ExportMetadata("MyName", "Stopwatch")>
Public Class StopwatchExt : Implements IMethod

    ''' <summary>
    ''' Shared, so every instance reuses one window.
    ''' </summary>
    Public Shared lrfrm As StopwatchFrm = New StopwatchFrm()

    Public Function MyMethod(input As String) As String Implements IMethod.MyMethod

        ' A closed form is disposed and showing it would throw, so a new one replaces it.
        If lrfrm.IsDisposed Then
            lrfrm = New StopwatchFrm()
        End If
        lrfrm.Show()
        Return "Stopwatch"

    End Function
End Class
