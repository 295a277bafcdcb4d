Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Feet")>  _
        Public Property aglUnits() As String
            Get
                Return CType(Me("aglUnits"),String)
            End Get
            Set
                Me("aglUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Feet")>  _
        Public Property AltitudeUnits() As String
            Get
                Return CType(Me("AltitudeUnits"),String)
            End Get
            Set
                Me("AltitudeUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9300")>  _
        Public Property AltW1() As Decimal
            Get
                Return CType(Me("AltW1"),Decimal)
            End Get
            Set
                Me("AltW1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9500")>  _
        Public Property AltW2() As Decimal
            Get
                Return CType(Me("AltW2"),Decimal)
            End Get
            Set
                Me("AltW2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property AltW3() As Decimal
            Get
                Return CType(Me("AltW3"),Decimal)
            End Get
            Set
                Me("AltW3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property AltWtype() As String
            Get
                Return CType(Me("AltWtype"),String)
            End Get
            Set
                Me("AltWtype") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5000")>  _
        Public Property arrowAMax() As Decimal
            Get
                Return CType(Me("arrowAMax"),Decimal)
            End Get
            Set
                Me("arrowAMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property arrowAMin() As Decimal
            Get
                Return CType(Me("arrowAMin"),Decimal)
            End Get
            Set
                Me("arrowAMin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("40")>  _
        Public Property arrowSpdMax() As Decimal
            Get
                Return CType(Me("arrowSpdMax"),Decimal)
            End Get
            Set
                Me("arrowSpdMax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Autoload() As Boolean
            Get
                Return CType(Me("Autoload"),Boolean)
            End Get
            Set
                Me("Autoload") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property Autosave() As Boolean
            Get
                Return CType(Me("Autosave"),Boolean)
            End Get
            Set
                Me("Autosave") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("60")>  _
        Public Property AutosaveP() As Decimal
            Get
                Return CType(Me("AutosaveP"),Decimal)
            End Get
            Set
                Me("AutosaveP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property BigNumbers() As Boolean
            Get
                Return CType(Me("BigNumbers"),Boolean)
            End Get
            Set
                Me("BigNumbers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 72pt, style=Bold")>  _
        Public Property BigNumbers_Font() As Global.System.Drawing.Font
            Get
                Return CType(Me("BigNumbers_Font"),Global.System.Drawing.Font)
            End Get
            Set
                Me("BigNumbers_Font") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.8")>  _
        Public Property BigNumbers_Opacity() As Double
            Get
                Return CType(Me("BigNumbers_Opacity"),Double)
            End Get
            Set
                Me("BigNumbers_Opacity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0")>  _
        Public Property CalLat() As Double
            Get
                Return CType(Me("CalLat"),Double)
            End Get
            Set
                Me("CalLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0")>  _
        Public Property CalLatScale() As Double
            Get
                Return CType(Me("CalLatScale"),Double)
            End Get
            Set
                Me("CalLatScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0")>  _
        Public Property CalLon() As Double
            Get
                Return CType(Me("CalLon"),Double)
            End Get
            Set
                Me("CalLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0")>  _
        Public Property CalLonScale() As Double
            Get
                Return CType(Me("CalLonScale"),Double)
            End Get
            Set
                Me("CalLonScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property DirPrecision() As String
            Get
                Return CType(Me("DirPrecision"),String)
            End Get
            Set
                Me("DirPrecision") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property dLog() As Boolean
            Get
                Return CType(Me("dLog"),Boolean)
            End Get
            Set
                Me("dLog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Km")>  _
        Public Property DTGUnits() As String
            Get
                Return CType(Me("DTGUnits"),String)
            End Get
            Set
                Me("DTGUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property EWcolour() As Global.System.Drawing.Color
            Get
                Return CType(Me("EWcolour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("EWcolour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5000")>  _
        Public Property EWvalue() As String
            Get
                Return CType(Me("EWvalue"),String)
            End Get
            Set
                Me("EWvalue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property EWwidth() As Integer
            Get
                Return CType(Me("EWwidth"),Integer)
            End Get
            Set
                Me("EWwidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property expBtn() As Boolean
            Get
                Return CType(Me("expBtn"),Boolean)
            End Get
            Set
                Me("expBtn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ext1() As String
            Get
                Return CType(Me("ext1"),String)
            End Get
            Set
                Me("ext1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ext2() As String
            Get
                Return CType(Me("ext2"),String)
            End Get
            Set
                Me("ext2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ext3() As String
            Get
                Return CType(Me("ext3"),String)
            End Get
            Set
                Me("ext3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property ext4() As String
            Get
                Return CType(Me("ext4"),String)
            End Get
            Set
                Me("ext4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property flightLogMarker() As Boolean
            Get
                Return CType(Me("flightLogMarker"),Boolean)
            End Get
            Set
                Me("flightLogMarker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property formOrder() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("formOrder"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("formOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property formWidth() As Integer
            Get
                Return CType(Me("formWidth"),Integer)
            End Get
            Set
                Me("formWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property FWadd() As Boolean
            Get
                Return CType(Me("FWadd"),Boolean)
            End Get
            Set
                Me("FWadd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("GreenYellow")>  _
        Public Property FWcurrentrow() As Global.System.Drawing.Color
            Get
                Return CType(Me("FWcurrentrow"),Global.System.Drawing.Color)
            End Get
            Set
                Me("FWcurrentrow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property fwDrawColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("fwDrawColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("fwDrawColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property fwDrawColourChoice() As Boolean
            Get
                Return CType(Me("fwDrawColourChoice"),Boolean)
            End Get
            Set
                Me("fwDrawColourChoice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property fwExportTime() As Decimal
            Get
                Return CType(Me("fwExportTime"),Decimal)
            End Get
            Set
                Me("fwExportTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property FWfilePre() As String
            Get
                Return CType(Me("FWfilePre"),String)
            End Get
            Set
                Me("FWfilePre") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fWindAS() As Boolean
            Get
                Return CType(Me("fWindAS"),Boolean)
            End Get
            Set
                Me("fWindAS") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property fwindBuffer() As Decimal
            Get
                Return CType(Me("fwindBuffer"),Decimal)
            End Get
            Set
                Me("fwindBuffer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property fWindColour1() As Global.System.Drawing.Color
            Get
                Return CType(Me("fWindColour1"),Global.System.Drawing.Color)
            End Get
            Set
                Me("fWindColour1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property fWindColour2() As Global.System.Drawing.Color
            Get
                Return CType(Me("fWindColour2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("fWindColour2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0, 192, 0")>  _
        Public Property fwindColour3() As Global.System.Drawing.Color
            Get
                Return CType(Me("fwindColour3"),Global.System.Drawing.Color)
            End Get
            Set
                Me("fwindColour3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 11.25pt")>  _
        Public Property FWindDefaultFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("FWindDefaultFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("FWindDefaultFont") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fWindDir1() As String
            Get
                Return CType(Me("fWindDir1"),String)
            End Get
            Set
                Me("fWindDir1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property fWindDir2() As String
            Get
                Return CType(Me("fWindDir2"),String)
            End Get
            Set
                Me("fWindDir2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property fwindFontSize() As Decimal
            Get
                Return CType(Me("fwindFontSize"),Decimal)
            End Get
            Set
                Me("fwindFontSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property fWindFsize() As Integer
            Get
                Return CType(Me("fWindFsize"),Integer)
            End Get
            Set
                Me("fWindFsize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property fWindScale() As Decimal
            Get
                Return CType(Me("fWindScale"),Decimal)
            End Get
            Set
                Me("fWindScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property fwindSteps() As Decimal
            Get
                Return CType(Me("fwindSteps"),Decimal)
            End Get
            Set
                Me("fwindSteps") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("To")>  _
        Public Property fWindsToFrom() As String
            Get
                Return CType(Me("fWindsToFrom"),String)
            End Get
            Set
                Me("fWindsToFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fWindTF() As Boolean
            Get
                Return CType(Me("fWindTF"),Boolean)
            End Get
            Set
                Me("fWindTF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("To")>  _
        Public Property fWindToFrom() As String
            Get
                Return CType(Me("fWindToFrom"),String)
            End Get
            Set
                Me("fWindToFrom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property fWindWidth() As Integer
            Get
                Return CType(Me("fWindWidth"),Integer)
            End Get
            Set
                Me("fWindWidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property fwRecording() As Boolean
            Get
                Return CType(Me("fwRecording"),Boolean)
            End Get
            Set
                Me("fwRecording") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NavajoWhite")>  _
        Public Property FWselected() As Global.System.Drawing.Color
            Get
                Return CType(Me("FWselected"),Global.System.Drawing.Color)
            End Get
            Set
                Me("FWselected") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("300")>  _
        Public Property FWsize() As Integer
            Get
                Return CType(Me("FWsize"),Integer)
            End Get
            Set
                Me("FWsize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property fwToOnly() As Boolean
            Get
                Return CType(Me("fwToOnly"),Boolean)
            End Get
            Set
                Me("fwToOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4/4")>  _
        Public Property gridDisplay() As String
            Get
                Return CType(Me("gridDisplay"),String)
            End Get
            Set
                Me("gridDisplay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property gridSystem() As Integer
            Get
                Return CType(Me("gridSystem"),Integer)
            End Get
            Set
                Me("gridSystem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property heldColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("heldColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("heldColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property heldScale() As Decimal
            Get
                Return CType(Me("heldScale"),Decimal)
            End Get
            Set
                Me("heldScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property hwz1() As Integer
            Get
                Return CType(Me("hwz1"),Integer)
            End Get
            Set
                Me("hwz1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property hwz2() As Integer
            Get
                Return CType(Me("hwz2"),Integer)
            End Get
            Set
                Me("hwz2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property hwzIdScale() As Decimal
            Get
                Return CType(Me("hwzIdScale"),Decimal)
            End Get
            Set
                Me("hwzIdScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property hwzLat1() As Double
            Get
                Return CType(Me("hwzLat1"),Double)
            End Get
            Set
                Me("hwzLat1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property hwzLat2() As Double
            Get
                Return CType(Me("hwzLat2"),Double)
            End Get
            Set
                Me("hwzLat2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property hwzLon1() As String
            Get
                Return CType(Me("hwzLon1"),String)
            End Get
            Set
                Me("hwzLon1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property hwzLon2() As Double
            Get
                Return CType(Me("hwzLon2"),Double)
            End Get
            Set
                Me("hwzLon2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property hwzN1() As String
            Get
                Return CType(Me("hwzN1"),String)
            End Get
            Set
                Me("hwzN1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property hwzN2() As String
            Get
                Return CType(Me("hwzN2"),String)
            End Get
            Set
                Me("hwzN2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HwzOpen() As Boolean
            Get
                Return CType(Me("HwzOpen"),Boolean)
            End Get
            Set
                Me("HwzOpen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Original")>  _
        Public Property Keypad() As String
            Get
                Return CType(Me("Keypad"),String)
            End Get
            Set
                Me("Keypad") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property lastSaved() As String
            Get
                Return CType(Me("lastSaved"),String)
            End Get
            Set
                Me("lastSaved") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0.0.0")>  _
        Public Property Lastver() As String
            Get
                Return CType(Me("Lastver"),String)
            End Get
            Set
                Me("Lastver") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property Lcn_wptTool() As Global.System.Drawing.Point
            Get
                Return CType(Me("Lcn_wptTool"),Global.System.Drawing.Point)
            End Get
            Set
                Me("Lcn_wptTool") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property Livelog() As Integer
            Get
                Return CType(Me("Livelog"),Integer)
            End Get
            Set
                Me("Livelog") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Logs")>  _
        Public Property logsSub() As String
            Get
                Return CType(Me("logsSub"),String)
            End Get
            Set
                Me("logsSub") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200, 200")>  _
        Public Property LP_BigNumbers() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_BigNumbers"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_BigNumbers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_config() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_config"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_config") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_FlightReport() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_FlightReport"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_FlightReport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_fwinds() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_fwinds"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_fwinds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_hwz() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_hwz"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_hwz") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100, 200")>  _
        Public Property LP_Main() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_Main"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_Main") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_sa() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_sa"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_sa") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_tasks() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_tasks"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_tasks") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_winds() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_winds"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_winds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_Winds2() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_Winds2"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_Winds2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 200")>  _
        Public Property LP_wpttools() As Global.System.Drawing.Point
            Get
                Return CType(Me("LP_wpttools"),Global.System.Drawing.Point)
            End Get
            Set
                Me("LP_wpttools") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Magnetic")>  _
        Public Property magtrue() As String
            Get
                Return CType(Me("magtrue"),String)
            End Get
            Set
                Me("magtrue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property magV() As Decimal
            Get
                Return CType(Me("magV"),Decimal)
            End Get
            Set
                Me("magV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")>  _
        Public Property magVar() As Decimal
            Get
                Return CType(Me("magVar"),Decimal)
            End Get
            Set
                Me("magVar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mainEdit() As Boolean
            Get
                Return CType(Me("mainEdit"),Boolean)
            End Get
            Set
                Me("mainEdit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Small")>  _
        Public Property mainScale() As String
            Get
                Return CType(Me("mainScale"),String)
            End Get
            Set
                Me("mainScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property mapGridSystem() As String
            Get
                Return CType(Me("mapGridSystem"),String)
            End Get
            Set
                Me("mapGridSystem") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90 Down")>  _
        Public Property mClino() As String
            Get
                Return CType(Me("mClino"),String)
            End Get
            Set
                Me("mClino") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2100")>  _
        Public Property mSpeed() As Decimal
            Get
                Return CType(Me("mSpeed"),Decimal)
            End Get
            Set
                Me("mSpeed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property newWPeast() As String
            Get
                Return CType(Me("newWPeast"),String)
            End Get
            Set
                Me("newWPeast") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property newWPnorth() As String
            Get
                Return CType(Me("newWPnorth"),String)
            End Get
            Set
                Me("newWPnorth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property NSColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("NSColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("NSColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5000")>  _
        Public Property NSvalue() As String
            Get
                Return CType(Me("NSvalue"),String)
            End Get
            Set
                Me("NSvalue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property NSwidth() As Integer
            Get
                Return CType(Me("NSwidth"),Integer)
            End Get
            Set
                Me("NSwidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Open_fWinds() As Boolean
            Get
                Return CType(Me("Open_fWinds"),Boolean)
            End Get
            Set
                Me("Open_fWinds") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Open_hwz() As Boolean
            Get
                Return CType(Me("Open_hwz"),Boolean)
            End Get
            Set
                Me("Open_hwz") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Open_tasks() As Boolean
            Get
                Return CType(Me("Open_tasks"),Boolean)
            End Get
            Set
                Me("Open_tasks") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property Open_windreader() As Boolean
            Get
                Return CType(Me("Open_windreader"),Boolean)
            End Get
            Set
                Me("Open_windreader") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Not Set")>  _
        Public Property OT_Reg() As String
            Get
                Return CType(Me("OT_Reg"),String)
            End Get
            Set
                Me("OT_Reg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OT_User() As String
            Get
                Return CType(Me("OT_User"),String)
            End Get
            Set
                Me("OT_User") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OTL_Exp() As String
            Get
                Return CType(Me("OTL_Exp"),String)
            End Get
            Set
                Me("OTL_Exp") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OTL_Id() As String
            Get
                Return CType(Me("OTL_Id"),String)
            End Get
            Set
                Me("OTL_Id") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1234")>  _
        Public Property OTL_Key() As String
            Get
                Return CType(Me("OTL_Key"),String)
            End Get
            Set
                Me("OTL_Key") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Pilot")>  _
        Public Property OTL_PilotCrew() As String
            Get
                Return CType(Me("OTL_PilotCrew"),String)
            End Get
            Set
                Me("OTL_PilotCrew") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property OTL_Reg() As String
            Get
                Return CType(Me("OTL_Reg"),String)
            End Get
            Set
                Me("OTL_Reg") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://live-tracking.example")>  _
        Public Property OTL_url() As String
            Get
                Return CType(Me("OTL_url"),String)
            End Get
            Set
                Me("OTL_url") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property PilotCrew() As Boolean
            Get
                Return CType(Me("PilotCrew"),Boolean)
            End Get
            Set
                Me("PilotCrew") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property RingsAdd() As Boolean
            Get
                Return CType(Me("RingsAdd"),Boolean)
            End Get
            Set
                Me("RingsAdd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property SA_Closed() As Boolean
            Get
                Return CType(Me("SA_Closed"),Boolean)
            End Get
            Set
                Me("SA_Closed") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SA_Snap() As Boolean
            Get
                Return CType(Me("SA_Snap"),Boolean)
            End Get
            Set
                Me("SA_Snap") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SA_Track_Overide() As Boolean
            Get
                Return CType(Me("SA_Track_Overide"),Boolean)
            End Get
            Set
                Me("SA_Track_Overide") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property SAColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("SAColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("SAColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SAfill() As Boolean
            Get
                Return CType(Me("SAfill"),Boolean)
            End Get
            Set
                Me("SAfill") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("oziTarget")>  _
        Public Property SavedLocation() As String
            Get
                Return CType(Me("SavedLocation"),String)
            End Get
            Set
                Me("SavedLocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("oziTarget_Data")>  _
        Public Property SaveFolder() As String
            Get
                Return CType(Me("SaveFolder"),String)
            End Get
            Set
                Me("SaveFolder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Saves")>  _
        Public Property savesSub() As String
            Get
                Return CType(Me("savesSub"),String)
            End Get
            Set
                Me("savesSub") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property SAwidth() As Integer
            Get
                Return CType(Me("SAwidth"),Integer)
            End Get
            Set
                Me("SAwidth") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property SessionID() As Integer
            Get
                Return CType(Me("SessionID"),Integer)
            End Get
            Set
                Me("SessionID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1500.0")>  _
        Public Property simMaxAlt() As Double
            Get
                Return CType(Me("simMaxAlt"),Double)
            End Get
            Set
                Me("simMaxAlt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property simMode() As Boolean
            Get
                Return CType(Me("simMode"),Boolean)
            End Get
            Set
                Me("simMode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200.0")>  _
        Public Property simROC() As Double
            Get
                Return CType(Me("simROC"),Double)
            End Get
            Set
                Me("simROC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property simStartAlt() As Double
            Get
                Return CType(Me("simStartAlt"),Double)
            End Get
            Set
                Me("simStartAlt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Km/h")>  _
        Public Property SpeedUnits() As String
            Get
                Return CType(Me("SpeedUnits"),String)
            End Get
            Set
                Me("SpeedUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t1Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t1Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t1Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t1Follow() As Boolean
            Get
                Return CType(Me("t1Follow"),Boolean)
            End Get
            Set
                Me("t1Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t1Marker() As Boolean
            Get
                Return CType(Me("t1Marker"),Boolean)
            End Get
            Set
                Me("t1Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t1R1() As String
            Get
                Return CType(Me("t1R1"),String)
            End Get
            Set
                Me("t1R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t1R2() As String
            Get
                Return CType(Me("t1R2"),String)
            End Get
            Set
                Me("t1R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t1R3() As String
            Get
                Return CType(Me("t1R3"),String)
            End Get
            Set
                Me("t1R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t1R4() As String
            Get
                Return CType(Me("t1R4"),String)
            End Get
            Set
                Me("t1R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t1Width() As Integer
            Get
                Return CType(Me("t1Width"),Integer)
            End Get
            Set
                Me("t1Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t1Wpt8Fig() As String
            Get
                Return CType(Me("t1Wpt8Fig"),String)
            End Get
            Set
                Me("t1Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t1WptLat() As Double
            Get
                Return CType(Me("t1WptLat"),Double)
            End Get
            Set
                Me("t1WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t1WptLon() As Double
            Get
                Return CType(Me("t1WptLon"),Double)
            End Get
            Set
                Me("t1WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t1WptName() As String
            Get
                Return CType(Me("t1WptName"),String)
            End Get
            Set
                Me("t1WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t2Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t2Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t2Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t2Follow() As Boolean
            Get
                Return CType(Me("t2Follow"),Boolean)
            End Get
            Set
                Me("t2Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t2Marker() As Boolean
            Get
                Return CType(Me("t2Marker"),Boolean)
            End Get
            Set
                Me("t2Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t2R1() As String
            Get
                Return CType(Me("t2R1"),String)
            End Get
            Set
                Me("t2R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t2R2() As String
            Get
                Return CType(Me("t2R2"),String)
            End Get
            Set
                Me("t2R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t2R3() As String
            Get
                Return CType(Me("t2R3"),String)
            End Get
            Set
                Me("t2R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t2R4() As String
            Get
                Return CType(Me("t2R4"),String)
            End Get
            Set
                Me("t2R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t2Width() As Integer
            Get
                Return CType(Me("t2Width"),Integer)
            End Get
            Set
                Me("t2Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t2Wpt8Fig() As String
            Get
                Return CType(Me("t2Wpt8Fig"),String)
            End Get
            Set
                Me("t2Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t2WptLat() As Double
            Get
                Return CType(Me("t2WptLat"),Double)
            End Get
            Set
                Me("t2WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t2WptLon() As Double
            Get
                Return CType(Me("t2WptLon"),Double)
            End Get
            Set
                Me("t2WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t2WptName() As String
            Get
                Return CType(Me("t2WptName"),String)
            End Get
            Set
                Me("t2WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t3Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t3Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t3Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t3Follow() As Boolean
            Get
                Return CType(Me("t3Follow"),Boolean)
            End Get
            Set
                Me("t3Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t3Marker() As Boolean
            Get
                Return CType(Me("t3Marker"),Boolean)
            End Get
            Set
                Me("t3Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t3R1() As String
            Get
                Return CType(Me("t3R1"),String)
            End Get
            Set
                Me("t3R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t3R2() As String
            Get
                Return CType(Me("t3R2"),String)
            End Get
            Set
                Me("t3R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t3R3() As String
            Get
                Return CType(Me("t3R3"),String)
            End Get
            Set
                Me("t3R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t3R4() As String
            Get
                Return CType(Me("t3R4"),String)
            End Get
            Set
                Me("t3R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t3Width() As Integer
            Get
                Return CType(Me("t3Width"),Integer)
            End Get
            Set
                Me("t3Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t3Wpt8Fig() As String
            Get
                Return CType(Me("t3Wpt8Fig"),String)
            End Get
            Set
                Me("t3Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t3WptLat() As Double
            Get
                Return CType(Me("t3WptLat"),Double)
            End Get
            Set
                Me("t3WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t3WptLon() As Double
            Get
                Return CType(Me("t3WptLon"),Double)
            End Get
            Set
                Me("t3WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t3WptName() As String
            Get
                Return CType(Me("t3WptName"),String)
            End Get
            Set
                Me("t3WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t4Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t4Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t4Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t4Follow() As Boolean
            Get
                Return CType(Me("t4Follow"),Boolean)
            End Get
            Set
                Me("t4Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t4Marker() As Boolean
            Get
                Return CType(Me("t4Marker"),Boolean)
            End Get
            Set
                Me("t4Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t4R1() As String
            Get
                Return CType(Me("t4R1"),String)
            End Get
            Set
                Me("t4R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t4R2() As String
            Get
                Return CType(Me("t4R2"),String)
            End Get
            Set
                Me("t4R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t4R3() As String
            Get
                Return CType(Me("t4R3"),String)
            End Get
            Set
                Me("t4R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t4R4() As String
            Get
                Return CType(Me("t4R4"),String)
            End Get
            Set
                Me("t4R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t4Width() As Integer
            Get
                Return CType(Me("t4Width"),Integer)
            End Get
            Set
                Me("t4Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("From")>  _
        Public Property t4Wpt8Fig() As String
            Get
                Return CType(Me("t4Wpt8Fig"),String)
            End Get
            Set
                Me("t4Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t4WptLat() As Double
            Get
                Return CType(Me("t4WptLat"),Double)
            End Get
            Set
                Me("t4WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t4WptLon() As Double
            Get
                Return CType(Me("t4WptLon"),Double)
            End Get
            Set
                Me("t4WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t4WptName() As String
            Get
                Return CType(Me("t4WptName"),String)
            End Get
            Set
                Me("t4WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t5Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t5Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t5Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t5Follow() As Boolean
            Get
                Return CType(Me("t5Follow"),Boolean)
            End Get
            Set
                Me("t5Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t5Marker() As Boolean
            Get
                Return CType(Me("t5Marker"),Boolean)
            End Get
            Set
                Me("t5Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t5R1() As String
            Get
                Return CType(Me("t5R1"),String)
            End Get
            Set
                Me("t5R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t5R2() As String
            Get
                Return CType(Me("t5R2"),String)
            End Get
            Set
                Me("t5R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t5R3() As String
            Get
                Return CType(Me("t5R3"),String)
            End Get
            Set
                Me("t5R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t5R4() As String
            Get
                Return CType(Me("t5R4"),String)
            End Get
            Set
                Me("t5R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t5Width() As Integer
            Get
                Return CType(Me("t5Width"),Integer)
            End Get
            Set
                Me("t5Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t5Wpt8Fig() As String
            Get
                Return CType(Me("t5Wpt8Fig"),String)
            End Get
            Set
                Me("t5Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t5WptLat() As Double
            Get
                Return CType(Me("t5WptLat"),Double)
            End Get
            Set
                Me("t5WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t5WptLon() As Double
            Get
                Return CType(Me("t5WptLon"),Double)
            End Get
            Set
                Me("t5WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t5WptName() As String
            Get
                Return CType(Me("t5WptName"),String)
            End Get
            Set
                Me("t5WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t6Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t6Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t6Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t6Follow() As Boolean
            Get
                Return CType(Me("t6Follow"),Boolean)
            End Get
            Set
                Me("t6Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t6Marker() As Boolean
            Get
                Return CType(Me("t6Marker"),Boolean)
            End Get
            Set
                Me("t6Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t6R1() As String
            Get
                Return CType(Me("t6R1"),String)
            End Get
            Set
                Me("t6R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t6R2() As String
            Get
                Return CType(Me("t6R2"),String)
            End Get
            Set
                Me("t6R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t6R3() As String
            Get
                Return CType(Me("t6R3"),String)
            End Get
            Set
                Me("t6R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t6R4() As String
            Get
                Return CType(Me("t6R4"),String)
            End Get
            Set
                Me("t6R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t6Width() As Integer
            Get
                Return CType(Me("t6Width"),Integer)
            End Get
            Set
                Me("t6Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t6Wpt8Fig() As String
            Get
                Return CType(Me("t6Wpt8Fig"),String)
            End Get
            Set
                Me("t6Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t6WptLat() As Double
            Get
                Return CType(Me("t6WptLat"),Double)
            End Get
            Set
                Me("t6WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t6WptLon() As Double
            Get
                Return CType(Me("t6WptLon"),Double)
            End Get
            Set
                Me("t6WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t6WptName() As String
            Get
                Return CType(Me("t6WptName"),String)
            End Get
            Set
                Me("t6WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t7Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t7Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t7Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t7Follow() As Boolean
            Get
                Return CType(Me("t7Follow"),Boolean)
            End Get
            Set
                Me("t7Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t7Marker() As Boolean
            Get
                Return CType(Me("t7Marker"),Boolean)
            End Get
            Set
                Me("t7Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t7R1() As String
            Get
                Return CType(Me("t7R1"),String)
            End Get
            Set
                Me("t7R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t7R2() As String
            Get
                Return CType(Me("t7R2"),String)
            End Get
            Set
                Me("t7R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t7R3() As String
            Get
                Return CType(Me("t7R3"),String)
            End Get
            Set
                Me("t7R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t7R4() As String
            Get
                Return CType(Me("t7R4"),String)
            End Get
            Set
                Me("t7R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t7Width() As Integer
            Get
                Return CType(Me("t7Width"),Integer)
            End Get
            Set
                Me("t7Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t7Wpt8Fig() As String
            Get
                Return CType(Me("t7Wpt8Fig"),String)
            End Get
            Set
                Me("t7Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t7WptLat() As Double
            Get
                Return CType(Me("t7WptLat"),Double)
            End Get
            Set
                Me("t7WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t7WptLon() As Double
            Get
                Return CType(Me("t7WptLon"),Double)
            End Get
            Set
                Me("t7WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t7WptName() As String
            Get
                Return CType(Me("t7WptName"),String)
            End Get
            Set
                Me("t7WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Red")>  _
        Public Property t8Colour() As Global.System.Drawing.Color
            Get
                Return CType(Me("t8Colour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("t8Colour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property t8Follow() As Boolean
            Get
                Return CType(Me("t8Follow"),Boolean)
            End Get
            Set
                Me("t8Follow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property t8Marker() As Boolean
            Get
                Return CType(Me("t8Marker"),Boolean)
            End Get
            Set
                Me("t8Marker") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t8R1() As String
            Get
                Return CType(Me("t8R1"),String)
            End Get
            Set
                Me("t8R1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t8R2() As String
            Get
                Return CType(Me("t8R2"),String)
            End Get
            Set
                Me("t8R2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t8R3() As String
            Get
                Return CType(Me("t8R3"),String)
            End Get
            Set
                Me("t8R3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t8R4() As String
            Get
                Return CType(Me("t8R4"),String)
            End Get
            Set
                Me("t8R4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property t8Width() As Integer
            Get
                Return CType(Me("t8Width"),Integer)
            End Get
            Set
                Me("t8Width") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t8Wpt8Fig() As String
            Get
                Return CType(Me("t8Wpt8Fig"),String)
            End Get
            Set
                Me("t8Wpt8Fig") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t8WptLat() As Double
            Get
                Return CType(Me("t8WptLat"),Double)
            End Get
            Set
                Me("t8WptLat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0.0")>  _
        Public Property t8WptLon() As Double
            Get
                Return CType(Me("t8WptLon"),Double)
            End Get
            Set
                Me("t8WptLon") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property t8WptName() As String
            Get
                Return CType(Me("t8WptName"),String)
            End Get
            Set
                Me("t8WptName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SandyBrown")>  _
        Public Property T_AGL_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_AGL_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_AGL_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14.25pt, style=Bold")>  _
        Public Property T_AGL_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_AGL_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_AGL_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property T_AGL_o() As Integer
            Get
                Return CType(Me("T_AGL_o"),Integer)
            End Get
            Set
                Me("T_AGL_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_AGL_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_AGL_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_AGL_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_AGL_v() As Boolean
            Get
                Return CType(Me("T_AGL_v"),Boolean)
            End Get
            Set
                Me("T_AGL_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SandyBrown")>  _
        Public Property T_ALT_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_ALT_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_ALT_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_ALT_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_ALT_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_ALT_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_ALT_FLP() As Boolean
            Get
                Return CType(Me("T_ALT_FLP"),Boolean)
            End Get
            Set
                Me("T_ALT_FLP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property T_ALT_o() As Integer
            Get
                Return CType(Me("T_ALT_o"),Integer)
            End Get
            Set
                Me("T_ALT_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property T_ALT_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_ALT_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_ALT_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_ALT_v() As Boolean
            Get
                Return CType(Me("T_ALT_v"),Boolean)
            End Get
            Set
                Me("T_ALT_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGreen")>  _
        Public Property T_BRG_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_BRG_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_BRG_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_BRG_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_BRG_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_BRG_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("6")>  _
        Public Property T_BRG_o() As Integer
            Get
                Return CType(Me("T_BRG_o"),Integer)
            End Get
            Set
                Me("T_BRG_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_BRG_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_BRG_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_BRG_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_BRG_v() As Boolean
            Get
                Return CType(Me("T_BRG_v"),Boolean)
            End Get
            Set
                Me("T_BRG_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SandyBrown")>  _
        Public Property T_CPA_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_CPA_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_CPA_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14.25pt, style=Bold")>  _
        Public Property T_CPA_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_CPA_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_CPA_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property T_CPA_o() As Integer
            Get
                Return CType(Me("T_CPA_o"),Integer)
            End Get
            Set
                Me("T_CPA_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_CPA_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_CPA_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_CPA_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_CPA_v() As Boolean
            Get
                Return CType(Me("T_CPA_v"),Boolean)
            End Get
            Set
                Me("T_CPA_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Violet")>  _
        Public Property T_DRP_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_DRP_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_DRP_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_DRP_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_DRP_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_DRP_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("11")>  _
        Public Property T_DRP_o() As Integer
            Get
                Return CType(Me("T_DRP_o"),Integer)
            End Get
            Set
                Me("T_DRP_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_DRP_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_DRP_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_DRP_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_DRP_v() As Boolean
            Get
                Return CType(Me("T_DRP_v"),Boolean)
            End Get
            Set
                Me("T_DRP_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NavajoWhite")>  _
        Public Property T_DTG_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_DTG_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_DTG_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_DTG_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_DTG_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_DTG_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property T_DTG_o() As Integer
            Get
                Return CType(Me("T_DTG_o"),Integer)
            End Get
            Set
                Me("T_DTG_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_DTG_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_DTG_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_DTG_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_DTG_v() As Boolean
            Get
                Return CType(Me("T_DTG_v"),Boolean)
            End Get
            Set
                Me("T_DTG_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SandyBrown")>  _
        Public Property T_ELV_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_ELV_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_ELV_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14.25pt, style=Bold")>  _
        Public Property T_ELV_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_ELV_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_ELV_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property T_ELV_o() As Integer
            Get
                Return CType(Me("T_ELV_o"),Integer)
            End Get
            Set
                Me("T_ELV_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property T_ELV_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_ELV_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_ELV_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_ELV_v() As Boolean
            Get
                Return CType(Me("T_ELV_v"),Boolean)
            End Get
            Set
                Me("T_ELV_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Thistle")>  _
        Public Property T_ETE_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_ETE_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_ETE_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_ETE_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_ETE_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_ETE_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property T_ETE_o() As Integer
            Get
                Return CType(Me("T_ETE_o"),Integer)
            End Get
            Set
                Me("T_ETE_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_ETE_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_ETE_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_ETE_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_ETE_v() As Boolean
            Get
                Return CType(Me("T_ETE_v"),Boolean)
            End Get
            Set
                Me("T_ETE_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGreen")>  _
        Public Property T_HDG_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_HDG_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_HDG_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_HDG_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_HDG_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_HDG_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("7")>  _
        Public Property T_HDG_o() As Integer
            Get
                Return CType(Me("T_HDG_o"),Integer)
            End Get
            Set
                Me("T_HDG_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_HDG_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_HDG_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_HDG_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_HDG_v() As Boolean
            Get
                Return CType(Me("T_HDG_v"),Boolean)
            End Get
            Set
                Me("T_HDG_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property T_HOLD_o() As Integer
            Get
                Return CType(Me("T_HOLD_o"),Integer)
            End Get
            Set
                Me("T_HOLD_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_HOLD_v() As Boolean
            Get
                Return CType(Me("T_HOLD_v"),Boolean)
            End Get
            Set
                Me("T_HOLD_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("13")>  _
        Public Property T_Logger_o() As Integer
            Get
                Return CType(Me("T_Logger_o"),Integer)
            End Get
            Set
                Me("T_Logger_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_Logger_v() As Boolean
            Get
                Return CType(Me("T_Logger_v"),Boolean)
            End Get
            Set
                Me("T_Logger_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NavajoWhite")>  _
        Public Property T_SPD_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_SPD_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_SPD_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_SPD_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_SPD_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_SPD_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property T_SPD_o() As Integer
            Get
                Return CType(Me("T_SPD_o"),Integer)
            End Get
            Set
                Me("T_SPD_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ControlText")>  _
        Public Property T_SPD_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_SPD_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_SPD_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_SPD_v() As Boolean
            Get
                Return CType(Me("T_SPD_v"),Boolean)
            End Get
            Set
                Me("T_SPD_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("14")>  _
        Public Property T_TRANSIT_o() As Integer
            Get
                Return CType(Me("T_TRANSIT_o"),Integer)
            End Get
            Set
                Me("T_TRANSIT_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property T_TRANSIT_v() As Boolean
            Get
                Return CType(Me("T_TRANSIT_v"),Boolean)
            End Get
            Set
                Me("T_TRANSIT_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("17")>  _
        Public Property T_TRF_o() As Integer
            Get
                Return CType(Me("T_TRF_o"),Integer)
            End Get
            Set
                Me("T_TRF_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property T_TRF_v() As Boolean
            Get
                Return CType(Me("T_TRF_v"),Boolean)
            End Get
            Set
                Me("T_TRF_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("LightGreen")>  _
        Public Property T_TRN_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_TRN_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_TRN_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_TRN_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_TRN_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_TRN_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("8")>  _
        Public Property T_TRN_o() As Integer
            Get
                Return CType(Me("T_TRN_o"),Integer)
            End Get
            Set
                Me("T_TRN_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_TRN_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_TRN_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_TRN_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_TRN_v() As Boolean
            Get
                Return CType(Me("T_TRN_v"),Boolean)
            End Get
            Set
                Me("T_TRN_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SandyBrown")>  _
        Public Property T_VSI_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_VSI_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_VSI_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14.25pt, style=Bold")>  _
        Public Property T_VSI_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_VSI_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_VSI_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16")>  _
        Public Property T_VSI_o() As Integer
            Get
                Return CType(Me("T_VSI_o"),Integer)
            End Get
            Set
                Me("T_VSI_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_VSI_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_VSI_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_VSI_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_VSI_v() As Boolean
            Get
                Return CType(Me("T_VSI_v"),Boolean)
            End Get
            Set
                Me("T_VSI_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Thistle")>  _
        Public Property T_WPT_c() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_WPT_c"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_WPT_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Microsoft Sans Serif, 14pt, style=Bold")>  _
        Public Property T_WPT_f() As Global.System.Drawing.Font
            Get
                Return CType(Me("T_WPT_f"),Global.System.Drawing.Font)
            End Get
            Set
                Me("T_WPT_f") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("9")>  _
        Public Property T_WPT_o() As Integer
            Get
                Return CType(Me("T_WPT_o"),Integer)
            End Get
            Set
                Me("T_WPT_o") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Black")>  _
        Public Property T_WPT_tc() As Global.System.Drawing.Color
            Get
                Return CType(Me("T_WPT_tc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("T_WPT_tc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property T_WPT_v() As Boolean
            Get
                Return CType(Me("T_WPT_v"),Boolean)
            End Get
            Set
                Me("T_WPT_v") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("DarkGreen")>  _
        Public Property targetLineC() As Global.System.Drawing.Color
            Get
                Return CType(Me("targetLineC"),Global.System.Drawing.Color)
            End Get
            Set
                Me("targetLineC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property targetLineR() As Decimal
            Get
                Return CType(Me("targetLineR"),Decimal)
            End Get
            Set
                Me("targetLineR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Line & ID")>  _
        Public Property targetLineT() As String
            Get
                Return CType(Me("targetLineT"),String)
            End Get
            Set
                Me("targetLineT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property targetLineW() As Decimal
            Get
                Return CType(Me("targetLineW"),Decimal)
            End Get
            Set
                Me("targetLineW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property taskArc() As Decimal
            Get
                Return CType(Me("taskArc"),Decimal)
            End Get
            Set
                Me("taskArc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property TaskRingsPP() As Boolean
            Get
                Return CType(Me("TaskRingsPP"),Boolean)
            End Get
            Set
                Me("TaskRingsPP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Km")>  _
        Public Property taskUnits() As String
            Get
                Return CType(Me("taskUnits"),String)
            End Get
            Set
                Me("taskUnits") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property test() As Global.System.Collections.Specialized.StringCollection
            Get
                Return CType(Me("test"),Global.System.Collections.Specialized.StringCollection)
            End Get
            Set
                Me("test") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property trackOffset() As Decimal
            Get
                Return CType(Me("trackOffset"),Decimal)
            End Get
            Set
                Me("trackOffset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("MediumOrchid")>  _
        Public Property transitLC() As Global.System.Drawing.Color
            Get
                Return CType(Me("transitLC"),Global.System.Drawing.Color)
            End Get
            Set
                Me("transitLC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property transitLW() As Decimal
            Get
                Return CType(Me("transitLW"),Decimal)
            End Get
            Set
                Me("transitLW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property U_k0() As String
            Get
                Return CType(Me("U_k0"),String)
            End Get
            Set
                Me("U_k0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property U_lat0() As String
            Get
                Return CType(Me("U_lat0"),String)
            End Get
            Set
                Me("U_lat0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("16.333333")>  _
        Public Property U_lon0() As String
            Get
                Return CType(Me("U_lon0"),String)
            End Get
            Set
                Me("U_lon0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("750000")>  _
        Public Property U_x0() As String
            Get
                Return CType(Me("U_x0"),String)
            End Get
            Set
                Me("U_x0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("-5000000")>  _
        Public Property U_y0() As String
            Get
                Return CType(Me("U_y0"),String)
            End Get
            Set
                Me("U_y0") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ULdata() As Boolean
            Get
                Return CType(Me("ULdata"),Boolean)
            End Get
            Set
                Me("ULdata") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property ULrate() As Decimal
            Get
                Return CType(Me("ULrate"),Decimal)
            End Get
            Set
                Me("ULrate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UnitsConv() As Boolean
            Get
                Return CType(Me("UnitsConv"),Boolean)
            End Get
            Set
                Me("UnitsConv") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property windAdjust() As Boolean
            Get
                Return CType(Me("windAdjust"),Boolean)
            End Get
            Set
                Me("windAdjust") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("None")>  _
        Public Property WindALTimport() As String
            Get
                Return CType(Me("WindALTimport"),String)
            End Get
            Set
                Me("WindALTimport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150")>  _
        Public Property WindArrowSize() As Decimal
            Get
                Return CType(Me("WindArrowSize"),Decimal)
            End Get
            Set
                Me("WindArrowSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ALT-DIR-SPD")>  _
        Public Property WindColumnOrder() As String
            Get
                Return CType(Me("WindColumnOrder"),String)
            End Get
            Set
                Me("WindColumnOrder") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property windLW() As Integer
            Get
                Return CType(Me("windLW"),Integer)
            End Get
            Set
                Me("windLW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property windMT() As Boolean
            Get
                Return CType(Me("windMT"),Boolean)
            End Get
            Set
                Me("windMT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property WindP_selection() As Integer
            Get
                Return CType(Me("WindP_selection"),Integer)
            End Get
            Set
                Me("WindP_selection") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property WindP_TrkC() As Global.System.Drawing.Color
            Get
                Return CType(Me("WindP_TrkC"),Global.System.Drawing.Color)
            End Get
            Set
                Me("WindP_TrkC") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property WindP_TrkW() As Integer
            Get
                Return CType(Me("WindP_TrkW"),Integer)
            End Get
            Set
                Me("WindP_TrkW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property WindP_Vspd() As Decimal
            Get
                Return CType(Me("WindP_Vspd"),Decimal)
            End Get
            Set
                Me("WindP_Vspd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WindPdraw() As Boolean
            Get
                Return CType(Me("WindPdraw"),Boolean)
            End Get
            Set
                Me("WindPdraw") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property windRB() As Boolean
            Get
                Return CType(Me("windRB"),Boolean)
            End Get
            Set
                Me("windRB") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Agl")>  _
        Public Property Winds_agl() As String
            Get
                Return CType(Me("Winds_agl"),String)
            End Get
            Set
                Me("Winds_agl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("AGL")>  _
        Public Property Winds_D_Agl() As String
            Get
                Return CType(Me("Winds_D_Agl"),String)
            End Get
            Set
                Me("Winds_D_Agl") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Feet")>  _
        Public Property Winds_D_Alt() As String
            Get
                Return CType(Me("Winds_D_Alt"),String)
            End Get
            Set
                Me("Winds_D_Alt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Magnetic")>  _
        Public Property Winds_D_MT() As String
            Get
                Return CType(Me("Winds_D_MT"),String)
            End Get
            Set
                Me("Winds_D_MT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Km/h")>  _
        Public Property Winds_D_Spd() As String
            Get
                Return CType(Me("Winds_D_Spd"),String)
            End Get
            Set
                Me("Winds_D_Spd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("To")>  _
        Public Property Winds_D_TF() As String
            Get
                Return CType(Me("Winds_D_TF"),String)
            End Get
            Set
                Me("Winds_D_TF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Feet")>  _
        Public Property WindsAlt() As String
            Get
                Return CType(Me("WindsAlt"),String)
            End Get
            Set
                Me("WindsAlt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Unchecked")>  _
        Public Property windsAutoSize() As Global.System.Windows.Forms.CheckState
            Get
                Return CType(Me("windsAutoSize"),Global.System.Windows.Forms.CheckState)
            End Get
            Set
                Me("windsAutoSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property windScale() As Decimal
            Get
                Return CType(Me("windScale"),Decimal)
            End Get
            Set
                Me("windScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property windsDrawn() As Integer
            Get
                Return CType(Me("windsDrawn"),Integer)
            End Get
            Set
                Me("windsDrawn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WindsElev() As String
            Get
                Return CType(Me("WindsElev"),String)
            End Get
            Set
                Me("WindsElev") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property windsLastFile() As String
            Get
                Return CType(Me("windsLastFile"),String)
            End Get
            Set
                Me("windsLastFile") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\ozitarget\")>  _
        Public Property windsLastPath() As String
            Get
                Return CType(Me("windsLastPath"),String)
            End Get
            Set
                Me("windsLastPath") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Magnetic")>  _
        Public Property WindsMT() As String
            Get
                Return CType(Me("WindsMT"),String)
            End Get
            Set
                Me("WindsMT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property WindsMV() As String
            Get
                Return CType(Me("WindsMV"),String)
            End Get
            Set
                Me("WindsMV") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Knots to KM/H")>  _
        Public Property WindSPDimport() As String
            Get
                Return CType(Me("WindSPDimport"),String)
            End Get
            Set
                Me("WindSPDimport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property windsSize() As Integer
            Get
                Return CType(Me("windsSize"),Integer)
            End Get
            Set
                Me("windsSize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Km/h")>  _
        Public Property WindsSpd() As String
            Get
                Return CType(Me("WindsSpd"),String)
            End Get
            Set
                Me("WindsSpd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("To")>  _
        Public Property WindsTF() As String
            Get
                Return CType(Me("WindsTF"),String)
            End Get
            Set
                Me("WindsTF") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1 Colour")>  _
        Public Property WP_DrawSel() As String
            Get
                Return CType(Me("WP_DrawSel"),String)
            End Get
            Set
                Me("WP_DrawSel") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property wpFollow() As Boolean
            Get
                Return CType(Me("wpFollow"),Boolean)
            End Get
            Set
                Me("wpFollow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("2")>  _
        Public Property wpFollowTime() As Decimal
            Get
                Return CType(Me("wpFollowTime"),Decimal)
            End Get
            Set
                Me("wpFollowTime") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property wptIdScale() As Decimal
            Get
                Return CType(Me("wptIdScale"),Decimal)
            End Get
            Set
                Me("wptIdScale") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WPTmeters() As Boolean
            Get
                Return CType(Me("WPTmeters"),Boolean)
            End Get
            Set
                Me("WPTmeters") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property wptMove100m() As Boolean
            Get
                Return CType(Me("wptMove100m"),Boolean)
            End Get
            Set
                Me("wptMove100m") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property wptMove10m() As Boolean
            Get
                Return CType(Me("wptMove10m"),Boolean)
            End Get
            Set
                Me("wptMove10m") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property wptMove500m() As Boolean
            Get
                Return CType(Me("wptMove500m"),Boolean)
            End Get
            Set
                Me("wptMove500m") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property wptNaming() As String
            Get
                Return CType(Me("wptNaming"),String)
            End Get
            Set
                Me("wptNaming") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1000")>  _
        Public Property wptNamingN() As Decimal
            Get
                Return CType(Me("wptNamingN"),Decimal)
            End Get
            Set
                Me("wptNamingN") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property wptNamingNpluss() As Decimal
            Get
                Return CType(Me("wptNamingNpluss"),Decimal)
            End Get
            Set
                Me("wptNamingNpluss") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("12")>  _
        Public Property WpTool_Fsize() As Decimal
            Get
                Return CType(Me("WpTool_Fsize"),Decimal)
            End Get
            Set
                Me("WpTool_Fsize") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Aqua")>  _
        Public Property WpTools_Bc() As Global.System.Drawing.Color
            Get
                Return CType(Me("WpTools_Bc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("WpTools_Bc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WPtools_DispDefault() As Boolean
            Get
                Return CType(Me("WPtools_DispDefault"),Boolean)
            End Get
            Set
                Me("WPtools_DispDefault") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Gold")>  _
        Public Property WpTools_Fc() As Global.System.Drawing.Color
            Get
                Return CType(Me("WpTools_Fc"),Global.System.Drawing.Color)
            End Get
            Set
                Me("WpTools_Fc") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property WPTtoolPP() As Boolean
            Get
                Return CType(Me("WPTtoolPP"),Boolean)
            End Get
            Set
                Me("WPTtoolPP") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property WPTtoolsCTR() As Boolean
            Get
                Return CType(Me("WPTtoolsCTR"),Boolean)
            End Get
            Set
                Me("WPTtoolsCTR") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WPTtoolsMMA() As String
            Get
                Return CType(Me("WPTtoolsMMA"),String)
            End Get
            Set
                Me("WPTtoolsMMA") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("New WPT")>  _
        Public Property WPTtoolsNewName() As String
            Get
                Return CType(Me("WPTtoolsNewName"),String)
            End Get
            Set
                Me("WPTtoolsNewName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property WRadd() As Boolean
            Get
                Return CType(Me("WRadd"),Boolean)
            End Get
            Set
                Me("WRadd") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property wrDrawColour() As Global.System.Drawing.Color
            Get
                Return CType(Me("wrDrawColour"),Global.System.Drawing.Color)
            End Get
            Set
                Me("wrDrawColour") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property wrDrawColourChoice() As Boolean
            Get
                Return CType(Me("wrDrawColourChoice"),Boolean)
            End Get
            Set
                Me("wrDrawColourChoice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property WRid() As String
            Get
                Return CType(Me("WRid"),String)
            End Get
            Set
                Me("WRid") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property wrLoadBtn() As Boolean
            Get
                Return CType(Me("wrLoadBtn"),Boolean)
            End Get
            Set
                Me("wrLoadBtn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("NavajoWhite")>  _
        Public Property WRselected() As Global.System.Drawing.Color
            Get
                Return CType(Me("WRselected"),Global.System.Drawing.Color)
            End Get
            Set
                Me("WRselected") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property wToOnly() As Boolean
            Get
                Return CType(Me("wToOnly"),Boolean)
            End Get
            Set
                Me("wToOnly") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://updates.example/oziTarget/version.txt")>  _
        Public Property UpdateURL() As String
            Get
                Return CType(Me("UpdateURL"),String)
            End Get
            Set
                Me("UpdateURL") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.oziTarget.My.MySettings
            Get
                Return Global.oziTarget.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
