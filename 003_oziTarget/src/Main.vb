Imports System.Net.Mail
Imports System.Threading
Imports System.IO
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.ComponentModel.Composition
Imports System.ComponentModel.Composition.Hosting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Global constants and variables"

    Dim loadFinished As Boolean 'flag to state when reading in file is completed.
    Friend WithEvents mruList As BrariLio.MRUMenu
    Public dev As Boolean
#End Region

#Region "Variable Declarations"

    ''' <summary>
    ''' Redirection is switched per thread and only affects a 32-bit process on 64-bit Windows. The
    ''' value returned through oldvalue is what restores it, so the restore has to run on the same
    ''' thread and get that same value back.
    ''' </summary>
    Public Declare Function Wow64DisableWow64FsRedirection Lib "kernel32" (ByRef oldvalue As Int64) As Boolean
    Public Declare Function Wow64EnableWow64FsRedirection Lib "kernel32" (ByRef oldvalue As Int64) As Boolean

    ''' <summary>
    ''' In VB.NET every name before an As takes that type, so taNumPv, trNumPV, cLat and cLon are
    ''' all Double. Long here is 64-bit, not the 32-bit Long of older Basic.
    ''' </summary>
    Dim taNumPv, trNumPV, cLat, cLon As Double, hwnd As Long, HWND_TOPMOST As Long, SWP_SHOWWINDOW As Long
    'OTX visible controls if T_ allows

    Public Shared T03, T04, T05, T06, T07, T08, T09, T10, T11, T12, T13, T14, T15, T16, T17, T18, T19, T20, T23, T35, T36, T37, T38, T39, T40, T41, T42, T43, T44, T45, T46, T47, T48, T49, T50 As Short

    Public Shared calPosition As Double
    ''' <summary>
    ''' Short holds at most 32767, which is enough for pixel sizes.
    ''' </summary>
    Dim h1, h2, w1, w3 As Short 'used to store screen and button sizes to control form resize
    Dim test As Double
    ''' <summary>
    ''' Shared fields have one copy for the whole process, so every form and worker reads and writes
    ''' the same position, bearing, track and wind values. A Double that has never been assigned
    ''' reads as 0, which is indistinguishable from a real zero bearing or altitude.
    ''' </summary>
    Public Shared windDir, _Dist, _Bearing, _BearingM, _Track, _TrackM, _turnVal, _Altitude, _Speed, _Lat, _Lon, _held, _MagVar, _latScale, _lonScale, _wgsLat, _wgsLon, _simAlt, _userMagVar As Double
    ''' <summary>
    ''' These strings start as Nothing. VB's = operator treats Nothing as equal to "", but calling a
    ''' member such as Length or Trim on one throws.
    ''' </summary>
    Public Shared _Wpt, _Turn, _wptMatch, _fName, lastSave, _magTrue, _windreaderMagTrue, _windColumnorder As String
    ''' <summary>
    ''' One shared copy, so every form and worker sees the same window size.
    ''' </summary>
    Public Shared winW, winH, fWindWrite As Integer
    ''' <summary>
    ''' VB checks integer overflow by default, so a counter that runs past Integer.MaxValue throws
    ''' instead of wrapping.
    ''' </summary>
    Public Shared timer1Count As Integer
    Public Shared lastOpen As System.Drawing.Rectangle
    ''' <summary>
    ''' All four are Boolean and start False.
    ''' </summary>
    Public Shared keypadOpen, AltSim, _Nav, flash As Boolean
    Private Shared f1Colour As Color
    Public Shared altAlarmLevel As Integer
    Public Shared user As String

    '5.8.17 waypointManager()
    Public _TRLat, _TRLon As Double
    ''' <summary>
    ''' The As clauses split this line: _WptName, _WptDesc and _WptZone are String, and _wptLat
    ''' through _WptNorthing are Double.
    ''' </summary>
    Public Shared _WptName, _WptDesc, _WptZone As String, _wptLat, _wptLon, _WptEasting, _WptNorthing As Double
    Public Shared _AltUnits, _SpeedUnits, _DTGUnits As String
    Public Shared _fW1, _fW2, _fW3 As Object
    ''' <summary>
    ''' Starts as TimeSpan.Zero until an ETE is calculated.
    ''' </summary>
    Public Shared _ete As TimeSpan
    Public Shared _Zone As String
    Public Shared _Easting As Double
    Public Shared _Northing As Double

    ' 5.8.18 Script to set variables for these
    Public Shared cHeldLineScale, cWptIDscale As Double, cWptIdPts, cRingPoints, cHeldColour, cTransitLW, cTransitLC, cfWindS, cfWindB, cfWindScroll, cfwindLast As Integer

    ' 5.8.27 
    Public Shared lat0 As Double
    Public Shared lon0 As Double
    Public Shared lat1 As Double
    Public Shared lat2 As Double
    Public Shared X0 As Double
    Public Shared Y0 As Double
    Public Shared K0 As Double

    Public Shared sAltitudeMode As String
    Public Shared sAltitude As Double

    ' from OTF
    Dim CompTime As Integer

    '5.9.7
    Public Shared _datapath As String
    Public Shared _datapath2 As String

    '5.10.27
    Public Shared _modifyMe As Object

    '5.10.29
    Private indexNo As Control

    '5.12.6
    Private slide As Boolean = False
    Private dragcursor As Cursor
    Private dragtype As Type

    '5.12.11
    Public Shared Elevation, _WptElev As Double

    '5.12.25
    Public Shared eFilename, eResolution As IntPtr
    ''' <summary>
    ''' Starts at 0 until extensions are counted.
    ''' </summary>
    Private extensionCount As Integer

    '5.13.3
    Public Shared vario As Integer
    Dim v1, v2, v3, v4, v5, v6 As Double
    Dim eRing As Object


    Dim data, last As String
    Public Shared winHandle As IntPtr

    'mefwork
    Private _container As CompositionContainer

    Public Shared logPath, logName As String
    Private logL As Integer
    ''' <summary>
    ''' StreamWriter buffers its output, so text written here can be lost unless it is flushed or
    ''' the writer is closed before the form goes away.
    ''' </summary>
    Private logFile As IO.StreamWriter
    ''' <summary>
    ''' These tables are Shared and reachable from the background workers. A DataTable only
    ''' tolerates concurrent reads, so writes from more than one thread need to be serialised.
    ''' </summary>
    Public Shared flightwindsData As DataTable
    Public Shared allData As DataTable
    Private fLog As fWinds.FlightreportDataTable

    'paths for use on different computers
    Public Shared appData, saveData, logData As String

    '6.4.5
    Public BV As Control
    ''' <summary>
    ''' cornerLat and cornerLon are String arrays and stay Nothing until allocated, so index or
    ''' Length access before that throws. dataLength and cornerCount are Integer.
    ''' </summary>
    Public Shared cornerLat(), cornerLon() As String, dataLength, cornerCount As Integer
    ''' <summary>
    ''' An unassigned Shared Integer is 0, so the grid system counts as GDA94 until something sets
    ''' it.
    ''' </summary>
    Public Shared _gridSystem As Integer '0=GDA94;1=WGS84
    ''' <summary>
    ''' Defaults to False until a map has been identified.
    ''' </summary>
    Public Shared mapKnown As Boolean
    Public Shared mapOtype, mapZone, mapNS, mapEW As String
    Public Shared mapEasting, mapNorthing, mapLat, mapLon, mapX, mapY As Double
    Public Shared mapID As String
    Public Shared OTL_days As Integer
    Public Shared FWalt, FWdir, FWspd As String
    Public Shared OT_user, OT_Reg As String
    Public Shared OTL_Id, OTL_Exp, OTL_Reg As String
    Public Shared _ArrowAMax, _ArrowAMin As Double

    'mefwork
    Private _extensions As IEnumerable(Of Lazy(Of IMethod, IMetaName))

    Public Shared OEfound, mode, ext2, VCdone, datumcheck As Boolean
    Public Shared mapdatum, mapName, ext2Status, OTL_Key, osk As String
    Public Shared hsh As New Hashtable
    Public Shared wr As New windreader.wRDataTable
    Public Shared wrs As New windreader.wRsDataTable

#End Region

    Private components As System.ComponentModel.IContainer

    Friend WithEvents T_DTG As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_BRG As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_TRN As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_ETE As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_SPD As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_VSI As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_WPT As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_HDG As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_HOLD As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents T_TRANSIT As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BackupLayout As System.Windows.Forms.Button
    Friend WithEvents T_Logger As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents logBtn As System.Windows.Forms.Button
    Friend WithEvents FlightReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents T_CPA As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents f13 As System.Windows.Forms.Label
    Friend WithEvents f13L As System.Windows.Forms.Label
    ''' <summary>
    ''' Same threading rule as BackgroundWorker1: any UI update belongs in the progress or completed
    ''' handlers, not in DoWork.
    ''' </summary>
    Friend WithEvents BWSendData As System.ComponentModel.BackgroundWorker
    Friend WithEvents T_light As System.Windows.Forms.Label
    Friend WithEvents ftpBW As System.ComponentModel.BackgroundWorker
    Friend WithEvents T_TRF As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As Button
    Friend WithEvents CustPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cPicker As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CtrOnScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuRings2 As ToolStripMenuItem

    ''' <summary>
    ''' Opens and closes the layout editing panel and the drop zone for hidden fields.
    ''' </summary>
    Public Sub customiseOpen()
        My.Settings.mainEdit = True
        CustPanel2.Visible = True
        removedFLP.Visible = True
    End Sub
    Public Sub customiseClose()
        My.Settings.mainEdit = False
        SlideCheck.Checked = False
        CustPanel2.Visible = False
        removedFLP.Visible = False
    End Sub
    ''' <summary>
    ''' Switch the host's moving-map position feed off and on, around bulk waypoint changes.
    ''' </summary>
    Public Shared Sub pauseMM()
        oziPositionFeedOFF()
    End Sub
    Public Shared Sub resumeMM()
        oziPositionFeedON()
    End Sub

End Class
