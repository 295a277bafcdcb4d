Imports System.Data.SqlClient
Imports System.Windows.Forms.CheckBox
Imports System.Drawing.Drawing2D
Imports OnOFF



<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Winds
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared, so every Winds form reads and writes this one value, and it outlives any single
    ''' form.
    ''' </summary>
    Public Shared cWR As Integer = 1
    ''' <summary>
    ''' One WrSettings instance shared by all Winds forms, created the first time the class is used.
    ''' </summary>
    Public Shared windSet As WrSettings = New WrSettings
    ''' <summary>
    ''' Read once when the form is built, so a later change to Main.T18 is not seen by this form.
    ''' </summary>
    Dim Trk1 As Integer = Main.T18
    Dim Trk2 As Integer = Main.T23
    Public Shared last As String
    Public Shared data As String
    ''' <summary>
    ''' Shared reference to a control, so the TextBox it points to stays reachable after its form is
    ''' disposed.
    ''' </summary>
    Public Shared eData As TextBox
    Public Shared eLine As Object
    Public Shared vData As Integer
    Public Shared objTarget As Object
    Public Shared eRing As Object
    Public idRing As Boolean = False
    Private dgvCount As Integer
    Private dgvCell As Integer
    Private dgvRow As Integer
    Private dgvCol As Integer
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so a test for Nothing never treats it as
    ''' unset.
    ''' </summary>
    Public loadPath As String = ""
    Private lastWindsDrawing As String
    Private lastwindslat As Double
    Private lastWindslon As Double
    Public drawn As Integer
    Private loadingDone As Boolean = False
    ''' <summary>
    ''' These Doubles all start at 0.0, and 0,0 is a real coordinate, so zero cannot mark a position
    ''' as unset.
    ''' </summary>
    Private lat As Double
    Private lon As Double
    Private easting As Double
    Private northing As Double
    Private wgsLat As Double
    Private wgsLon As Double
    Private lrLength As Double
    Private cAlt As Double
    Private tAlt As Double
    Private wpathLat As Double
    Private wpathLon As Double
    Private utmZone As String
    Private sName As String
    Private northSouth As String
    'calculate values from datagridview on formclosing 
    Private calDone As Boolean = False
    ''' <summary>
    ''' Add throws on a key that is already present, while assigning through the indexer overwrites
    ''' it.
    ''' </summary>
    Private drawing As New Dictionary(Of Integer, String)
    Private addLines As Boolean = False

    ''' <summary>
    ''' Field initializers such as the drawing dictionary and Trk1/Trk2 run before
    ''' InitializeComponent, so they exist but no control does until that call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even when components.Dispose throws.
        Try
            ' When disposing is False the call comes from the finalizer, and managed objects must
            ' not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents WindP_Add As OnOFF.onOffBTN
    ''' <summary>
    ''' Value is a Decimal, and setting it outside Minimum..Maximum throws.
    ''' </summary>
    Friend WithEvents WindP_Vspd As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents WindP_TrkWidth As System.Windows.Forms.TrackBar
    Friend WithEvents WindP_TrkColour As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen.
    ''' </summary>
    Friend WithEvents WindP_DrawCB As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Load3 As System.Windows.Forms.Button
    Friend WithEvents Winds_id_Lbl As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents wp4_btn As System.Windows.Forms.Button
    Friend WithEvents wp3_btn As System.Windows.Forms.Button
    Friend WithEvents wp2_btn As System.Windows.Forms.Button
    Friend WithEvents wp1_btn As System.Windows.Forms.Button
    Friend WithEvents BTN_GetFW As System.Windows.Forms.Button

End Class
