Imports System.Threading
Imports System.Net.Sockets
Imports System.ComponentModel.Composition
Imports System.ComponentModel.Composition.Hosting
Imports System.Web
Imports System.Resources
Imports System.Drawing
Imports System.IO.Ports

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "DECLARES"
    ''' <summary>
    ''' Nested in Main, so implementers outside this class refer to it as Main.IMetaName.
    ''' </summary>
    Public Interface IMetaName
        ReadOnly Property MyName() As String
    End Interface
    Public Interface IMethod

        Function MyMethod(ByVal input As String) As String

    End Interface

    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so a slow Tick handler stalls the
    ''' window. Public, unlike the other fields, so it is reachable outside this assembly.
    ''' </summary>
    Public WithEvents TrackingTimer As System.Windows.Forms.Timer
#End Region


End Class
