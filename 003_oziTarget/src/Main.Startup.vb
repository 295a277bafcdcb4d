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
    ''' <summary>
    ''' TrackingTimer ticks counted towards the next upload, which is due every ULrate seconds.
    ''' </summary>
    Private ulTicks As Integer
#End Region

    ''' <summary>
    ''' Start-up, in the order the rest of the code relies on. Unregistered, checkRego leaves Main
    ''' invisible (Opacity 0) and About is shown; closing About then ends the program.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "." is the decimal separator in every number the program reads, shows and writes.
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("En", True)
        ' File names are joined straight onto appData, so it ends with a separator.
        appData = Application.UserAppDataPath & "\"
        ' The on-screen keyboard the keypad buttons start when the Keypad setting is not "Original"
        ' (they turn WOW64 redirection off, so this is the system's own System32).
        osk = Environment.SystemDirectory & "\osk.exe"
        updateVars()
        OEfound = (oziFindOzi() = 0)
        checkRego()
        If Not mode Then About.Show()
        versionCheck()
        changeTracks()
        mapDetails()

        ' The designer binds Location to a throwaway settings object, so LP_Main is applied here.
        Me.Location = My.Settings.LP_Main
        Layout_Order()
        Layout_Move_setup()
        checkScreenPosition()
        customiseClose()

        loadExtensions()
        mruList = New BrariLio.MRUMenu(RecentToolStripMenuItem, appData & "MRU.txt")

        resumeMM()
        Timer1.Start()
        Timer2.Interval = CInt(My.Settings.AutosaveP * 1000)
        Timer2.Start()

        logName = "Log " & Now.ToString("yyyy-MM-dd HHmmss") & ".csv"
        logPath = logData & logName
        logFile = New IO.StreamWriter(logPath, True)

        If My.Settings.Autoload Then Autoload()

        ' The tool windows that were open when the program last closed (Main.hsh, by form name).
        ' An extension's window, such as DescentP, is no form of My.Forms and is not reopened.
        If IO.File.Exists(appData & "OpenTools.txt") Then
            For Each tool As String In IO.File.ReadAllLines(appData & "OpenTools.txt")
                If My.Forms.GetType().GetProperty(tool) IsNot Nothing Then CallByName(My.Forms, tool, CallType.Get).Show()
            Next
        End If
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Layout_Save_Positions()
        My.Settings.LP_Main = Me.Location
        IO.File.WriteAllLines(appData & "OpenTools.txt", hsh.Keys.Cast(Of String))
        pauseMM()
        logFile.Close()
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' MEF: every extension in the Extensions folder beside the exe gets a Tools menu item, named
    ''' by its MyName, between ToolStripSeparator1 and ToolStripSeparator2. A click runs it.
    ''' </summary>
    Private Sub loadExtensions()
        _container = New CompositionContainer(New DirectoryCatalog(Application.StartupPath & "\Extensions"))
        _extensions = _container.GetExports(Of IMethod, IMetaName)()
        extensionCount = _extensions.Count
        For Each extension As Lazy(Of IMethod, IMetaName) In _extensions
            Dim item As New ToolStripMenuItem(extension.Metadata.MyName)
            AddHandler item.Click, Sub() extension.Value.MyMethod("")
            DataToolStripMenuItem.DropDownItems.Insert(DataToolStripMenuItem.DropDownItems.IndexOf(ToolStripSeparator2), item)
        Next
    End Sub

    ''' <summary>
    ''' Live tracking, while the tracking subscription is valid (ext2) and ULdata is on: every
    ''' ULrate seconds the position goes to OTL_url. T_light shows the state: grey off, orange
    ''' sending, green sent, red failed.
    ''' </summary>
    Private Sub TrackingTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackingTimer.Tick
        If Not (ext2 And My.Settings.ULdata) Then
            T_light.BackColor = Color.Gainsboro
            Exit Sub
        End If
        ulTicks += 1
        If ulTicks < My.Settings.ULrate Or BWSendData.IsBusy Then Exit Sub
        ulTicks = 0
        ' The snapshot is taken here, on the UI thread; the values are URL-encoded into the request.
        Dim values As New Dictionary(Of String, String) From {
            {"id", EncodeID(OTL_Id)}, {"key", OTL_Key}, {"session", My.Settings.SessionID},
            {"lat", _Lat}, {"lon", _Lon}, {"alt", _Altitude}, {"speed", _Speed}, {"track", _Track},
            {"time", Now.ToUniversalTime.ToString("yyyy-MM-dd'T'HH:mm:ss'Z'")}}
        T_light.BackColor = Color.Orange
        BWSendData.RunWorkerAsync(My.Settings.OTL_url & "?" & String.Join("&", values.Select(Function(v) v.Key & "=" & HttpUtility.UrlEncode(v.Value))))
    End Sub

    ''' <summary>
    ''' Sends one request (e.Argument). It touches no control; a failure reaches
    ''' RunWorkerCompleted as e.Error.
    ''' </summary>
    Private Sub BWSendData_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWSendData.DoWork
        Using client As New Net.WebClient
            e.Result = client.DownloadString(CStr(e.Argument))
        End Using
    End Sub

    Private Sub BWSendData_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWSendData.RunWorkerCompleted
        T_light.BackColor = If(e.Error Is Nothing, Color.LimeGreen, Color.Red)
    End Sub


End Class
