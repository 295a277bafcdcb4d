Imports OTGeo
Imports Microsoft.VisualBasic.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class WPreposition
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents wptElev3 As System.Windows.Forms.TextBox
    Friend WithEvents CtrOnNew As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents bColour As Label
    Friend WithEvents fontSize As NumericUpDown
    Friend WithEvents DisplayDefault As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents gridDispNote As TextBox
    Friend WithEvents btnMakeWpt As Button
    Friend WithEvents Box1 As TableLayoutPanel
    Friend WithEvents clickwarning_lbl As Label
    Friend WithEvents Box3A As Panel
    Friend WithEvents Box3B As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents W_Btn As Button
    Friend WithEvents E_Btn As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents N_Btn As Button
    Friend WithEvents S_Btn As Button
    Friend WithEvents BtnMoveReset As Button
    Friend WithEvents BtnMove10m As Button
    Friend WithEvents BtnMove100m As Button
    Friend WithEvents BtnMove1km As Button
    Friend WithEvents BtnRound_10m As RadioButton
    Friend WithEvents BtnRound_100m As RadioButton
    Friend WithEvents BtnRound_500m As RadioButton
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label3 As Label
    Friend WithEvents Box4 As TableLayoutPanel
    Friend WithEvents fontSize2 As NumericUpDown
    Friend WithEvents bColour2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents BtnPaintSelect As Button
    Friend WithEvents btnPaint As Button
    Friend WithEvents Box2b As TableLayoutPanel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents oeDefault As CheckBox
    Friend WithEvents Label8 As Label
    Friend WithEvents BtnEdit As Button
    Friend WithEvents Box2 As TableLayoutPanel
    Friend WithEvents wpElev As TextBox
    Friend WithEvents northMeters As Label
    Friend WithEvents eastMeters As Label

    '**********************************************************************************
    ' Store these locally so that external variables do not change
    Private lat As Double
    ''' <summary>
    ''' Like lat above, these are private copies. The form works from them, so changes to outside
    ''' values do not move the working position while it is open.
    ''' </summary>
    Private lon As Double
    Private east As Double
    Private north As Double
    Private utmZone As String
    Private sName As String
    Private zoneOrig As String
    Private gridZone As String
    Private newWptName As String
    Private eastOrig As Double      ' used to record original WPT location
    Private northOrig As Double
    Private latOrig As Double
    Private lonOrig As Double
    Private eastGrid As Double      ' used to record grid (used for distance calcs - but not stored)
    Private northGrid As Double
    Private buttonsOn As Boolean    ' used to record whethere the Nudge Buttons have been enabled/disabled
    Private fHeight1 As Integer    ' used to record original form height
    Private fHeight2 As Integer    ' used to record altered form height
    ''' <summary>
    ''' The step is an Integer, so nudges are whole metres, and every newly created form starts at
    ''' 10.
    ''' </summary>
    Private moveStep As Integer = 10  ' 10m step is the default
    ''' <summary>
    ''' This is an instance field, so it is False in every new form, unlike the Shared fields below.
    ''' </summary>
    Private WptMoved As Boolean = False   ' reset to false when form is opened

    ''' <summary>
    ''' These Shared fields belong to the class, not to one window. They keep their values after the
    ''' form is closed and disposed, and every open instance reads and writes the same copy.
    ''' </summary>
    Public Shared mode As String   ' returning selection
    Public Shared last As String   ' the text of the keypad's field (eRing), which its figures extend
    Public Shared data As String
    ''' <summary>
    ''' The single As clause gives both eData and eLine the type Object.
    ''' </summary>
    Public Shared eData, eLine As Object    ' so can be used from both map functions and referenced from M_Main
    Public Shared vData As Integer
    ''' <summary>
    ''' Both names are Integer, so edited eastings and northings are held in whole units and
    ''' fractions cannot be stored.
    ''' </summary>
    Public Shared eastingTrim, northingTrim As Integer   ' holds edited eastings and northings
    Public Shared objTarget, eRing As Object ' variable used from button (to identify which target is clicked)
    Public Shared taNo As Integer
    Private eGridL As Integer
    Private nGridL As Integer
    Private elev As Double  ' holds temporary elevation information

    'Selecting, creating and editing waypoints
    Private wptList As New List(Of String)
    ''' <summary>
    ''' Each form instance builds its own WPTdata objects here, so they are never Nothing when the
    ''' form first shows, and a new window does not inherit the previous window's selection.
    ''' </summary>
    Private wpSelected As New WPTdata      ' the selected existing waypoint
    Private wpMoved As New WPTdata         ' to keep original WPT unmoved

    ' Paintting Waypoints
    Private wpPaint As New fullWPT
    Private wpPaint2 As New fullWPT

    ' Control of form
    Private toolMode As String  ' controls which toolbox is on view
    Private wpUpdate As Boolean = False
    Private pickOnMap As Boolean = False    ' Make WPT takes the position from the next map click

    ''' <summary>
    ''' InitializeComponent must run before any control is touched; until it does, every WithEvents
    ''' field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base class cleanup run even if disposing the component list
        ' throws.
        Try
            ' components stays Nothing unless the designer created it, so it is checked first;
            ' when disposing is False, managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
