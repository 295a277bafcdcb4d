Imports System.ComponentModel.Composition
Imports oziTarget

<Export(GetType(Main.IMethod))>
<ExportMetadata("MyName", "Altitude Simulator")>
Public Class AltSimExt : Implements Main.IMethod

    ''' <summary>
    ''' Shared, so every instance reuses one window.
    ''' </summary>
    Public Shared simFrm As AltSimFrm = New AltSimFrm()

    Public Function MyMethod(input As String) As String Implements Main.IMethod.MyMethod

        ' A closed form is disposed and showing it would throw, so a new one replaces it.
        If simFrm.IsDisposed Then
            simFrm = New AltSimFrm()
        End If
        ' Form_Load sets AltSim only once; a window hidden by its Close item cleared it and is
        ' shown again here without a new load.
        Main.AltSim = True
        simFrm.Show()
        Return "Altitude Simulator"

    End Function
End Class
