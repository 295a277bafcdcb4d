' MEF-exported Stopwatch method that shows one shared stopwatch form and returns the text
' Stopwatch.
Imports System.ComponentModel.Composition
Imports System.Windows.Forms
Imports oziTarget.Main

<Export(GetType(IMethod))>
<ExportMetadata("MyName", "Stopwatch")>
Public Class StopwatchExt : Implements IMethod

    Public Shared swFrm As StopwatchFrm = New StopwatchFrm()

    Public Function MyMethod(input As String) As String Implements IMethod.MyMethod

        ' Closing the form disposes it, so a fresh one replaces it before Show.
        If swFrm.IsDisposed Then
            swFrm = New StopwatchFrm()
        End If
        swFrm.Show()
        Return "Stopwatch"

    End Function
End Class
