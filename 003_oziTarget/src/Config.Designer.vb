<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.settingsSaveBtn = New System.Windows.Forms.Button()
        Me.magTrue = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.speedUnitsCb = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DTGUnitsCb = New System.Windows.Forms.ComboBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.altitudeUnits = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.toFrom = New OnOFF.onOffBTN()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TaskRingUnits = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DirPrecision = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.fwRecord = New OnOFF.onOffBTN()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Units = New System.Windows.Forms.TabPage()
        Me.Saves = New System.Windows.Forms.TabPage()
        Me.Lines = New System.Windows.Forms.TabPage()
        Me.FlightWinds = New System.Windows.Forms.TabPage()
        Me.Alarms = New System.Windows.Forms.TabPage()
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.heldColour = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.TransitLC = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KeypadOption = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.NumericUpDown11 = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.OnOffBTN2 = New OnOFF.onOffBTN()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.OnOffBTN1 = New OnOFF.onOffBTN()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.trkOffset = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.mClino = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Mspd = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.AltAlarmType = New System.Windows.Forms.ComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.targetLineT = New System.Windows.Forms.ComboBox()
        Me.TargerLineW = New System.Windows.Forms.NumericUpDown()
        Me.targetLineC = New System.Windows.Forms.Label()
        Me.expBtn = New OnOFF.onOffBTN()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tracking = New System.Windows.Forms.TabPage()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.OTL_TrackingID = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.OTL_UploadRate = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.HWZrefresh = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown12 = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.datapath = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.OTL_Message3 = New System.Windows.Forms.Label()
        Me.Windreader = New System.Windows.Forms.TabPage()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CB_Alt = New System.Windows.Forms.ComboBox()
        Me.CB_spd = New System.Windows.Forms.ComboBox()
        Me.CB_agl = New System.Windows.Forms.ComboBox()
        Me.TF = New System.Windows.Forms.ComboBox()
        Me.MT = New System.Windows.Forms.ComboBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.alt_spd = New OnOFF.onOffBTN()
        Me.Arrows = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.gradientShow = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.gr1 = New System.Windows.Forms.Label()
        Me.gr2 = New System.Windows.Forms.Label()
        Me.gr3 = New System.Windows.Forms.Label()
        Me.gr4 = New System.Windows.Forms.Label()
        Me.gr5 = New System.Windows.Forms.Label()
        Me.gr6 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.OnOffBTN3 = New OnOFF.onOffBTN()
        Me.ArrowSize = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.FWselected = New System.Windows.Forms.Label()
        Me.FWCurrent = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.WRselected = New System.Windows.Forms.Label()
        Me.OTL_Notes_Lbl = New System.Windows.Forms.Label()
        Me.OTL_Message1 = New System.Windows.Forms.Label()
        Me.OTL_Upload = New OnOFF.onOffBTN()
        Me.OTL_PilotCrew = New OnOFF.onOffBTN()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.OTL_Message2 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.OTL_SecKey = New System.Windows.Forms.TextBox()
        Me.gridDisplay = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.ColumnOrder = New System.Windows.Forms.ComboBox()
        Me.PilotCrew_CB = New System.Windows.Forms.ComboBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.KeypadOptions = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Autosave = New OnOFF.onOffBTN()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.AutoSaveP = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Autoload = New OnOFF.onOffBTN()
        Me.PPtlp = New System.Windows.Forms.TableLayoutPanel()
        Me.OnOffBTN4 = New OnOFF.onOffBTN()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.ppNote = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.OnOffBTN5 = New OnOFF.onOffBTN()
        Me.OnOffBTN6 = New OnOFF.onOffBTN()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Units: the units and formats that Main and the tools show. Labels 3, 11, 12, 16, 26 and 33
        'have no text; OnOffBTN1 has no setting and is hidden.
        '
        Me.Units.Text = "Units"
        Me.Units.Controls.Add(Me.KeypadOption)
        Me.Units.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label3, Me.Label11, Me.Label12, Me.Label16, Me.Label26, Me.Label33, Me.OnOffBTN1})
        Me.OnOffBTN1.Visible = False
        Me.KeypadOption.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KeypadOption.ColumnCount = 3
        Me.KeypadOption.RowCount = 12
        Me.KeypadOption.Controls.Add(Me.Label2, 0, 0)
        Me.KeypadOption.Controls.Add(Me.magTrue, 1, 0)
        Me.KeypadOption.Controls.Add(Me.Label24, 0, 1)
        Me.KeypadOption.Controls.Add(Me.NumericUpDown1, 1, 1)
        Me.KeypadOption.Controls.Add(Me.Button1, 2, 1)
        Me.KeypadOption.Controls.Add(Me.Label19, 0, 2)
        Me.KeypadOption.Controls.Add(Me.altitudeUnits, 1, 2)
        Me.KeypadOption.Controls.Add(Me.Label23, 0, 3)
        Me.KeypadOption.Controls.Add(Me.ComboBox1, 1, 3)
        Me.KeypadOption.Controls.Add(Me.Label17, 0, 4)
        Me.KeypadOption.Controls.Add(Me.speedUnitsCb, 1, 4)
        Me.KeypadOption.Controls.Add(Me.Label18, 0, 5)
        Me.KeypadOption.Controls.Add(Me.DTGUnitsCb, 1, 5)
        Me.KeypadOption.Controls.Add(Me.Label21, 0, 6)
        Me.KeypadOption.Controls.Add(Me.TaskRingUnits, 1, 6)
        Me.KeypadOption.Controls.Add(Me.Label22, 0, 7)
        Me.KeypadOption.Controls.Add(Me.DirPrecision, 1, 7)
        Me.KeypadOption.Controls.Add(Me.Label43, 0, 8)
        Me.KeypadOption.Controls.Add(Me.gridDisplay, 1, 8)
        Me.KeypadOption.Controls.Add(Me.Label85, 0, 9)
        Me.KeypadOption.Controls.Add(Me.KeypadOptions, 1, 9)
        Me.KeypadOption.Controls.Add(Me.Label4, 0, 10)
        Me.KeypadOption.Controls.Add(Me.Button4, 1, 10)
        Me.KeypadOption.Controls.Add(Me.TableLayoutPanel7, 0, 11)
        Me.KeypadOption.SetColumnSpan(Me.TableLayoutPanel7, 3)
        Me.Label2.Text = "Directions"
        Me.magTrue.Items.AddRange(New Object() {"Magnetic", "True"})
        Me.magTrue.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "magtrue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label24.Text = "Mag. variation"
        Me.NumericUpDown1.DecimalPlaces = 1
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "magVar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button1.Text = "From map"
        Me.Label19.Text = "Altitude"
        Me.altitudeUnits.Items.AddRange(New Object() {"Feet", "Meters"})
        Me.altitudeUnits.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AltitudeUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label23.Text = "Height (AGL)"
        Me.ComboBox1.Items.AddRange(New Object() {"Feet", "Meters"})
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "aglUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label17.Text = "Speed"
        Me.speedUnitsCb.Items.AddRange(New Object() {"Km/h", "Knots"})
        Me.speedUnitsCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SpeedUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label18.Text = "Distance"
        Me.DTGUnitsCb.Items.AddRange(New Object() {"Km", "Nm"})
        Me.DTGUnitsCb.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DTGUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label21.Text = "Task rings"
        Me.TaskRingUnits.Items.AddRange(New Object() {"M", "Km", "Nm"})
        Me.TaskRingUnits.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "taskUnits", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label22.Text = "Dir. precision"
        Me.DirPrecision.Items.AddRange(New Object() {"0", "0.0"})
        Me.DirPrecision.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "DirPrecision", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label43.Text = "Grid figures"
        Me.gridDisplay.Items.AddRange(New Object() {"3/3", "4/4", "5/5"})
        Me.gridDisplay.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "gridDisplay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label85.Text = "Keypad"
        Me.KeypadOptions.Items.AddRange(New Object() {"Original", "Windows"})
        Me.KeypadOptions.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Keypad", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label4.Text = "Main layout"
        Me.Button4.Text = "Edit"
        Me.TableLayoutPanel7.AutoSize = True
        Me.TableLayoutPanel7.ColumnCount = 3
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel7.Controls.Add(Me.Label13, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.mClino, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Label14, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Mspd, 1, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label20, 2, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Label15, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.trkOffset, 1, 2)
        Me.Label13.Text = "Drop clinometer"
        Me.mClino.Items.AddRange(New Object() {"90 Down", "0 Down"})
        Me.mClino.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "mClino", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label14.Text = "Marker speed"
        Me.Mspd.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.Mspd.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Mspd.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "mSpeed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label20.Text = "ft/min"
        Me.Label15.Text = "Track offset"
        Me.trkOffset.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.trkOffset.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "trackOffset", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Saves: the data folder, autosave, and resetting or exporting all settings. Labels 6, 9, 41
        'and 52 have no text; TextBox1, NumericUpDown12 and CheckBox2 have no setting and are hidden.
        '
        Me.Saves.Text = "Saves"
        Me.Saves.Controls.Add(Me.TableLayoutPanel11)
        Me.Saves.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.Label9, Me.Label41, Me.Label52, Me.TextBox1, Me.NumericUpDown12, Me.CheckBox2})
        Me.TextBox1.Visible = False
        Me.NumericUpDown12.Visible = False
        Me.CheckBox2.Visible = False
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.ColumnCount = 3
        Me.TableLayoutPanel11.RowCount = 6
        Me.TableLayoutPanel11.Controls.Add(Me.Label36, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.datapath, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Button5, 2, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label51, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Autosave, 1, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Label55, 0, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.AutoSaveP, 1, 2)
        Me.TableLayoutPanel11.Controls.Add(Me.Label82, 0, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Autoload, 1, 3)
        Me.TableLayoutPanel11.Controls.Add(Me.Label53, 0, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Button2, 1, 4)
        Me.TableLayoutPanel11.Controls.Add(Me.Label54, 0, 5)
        Me.TableLayoutPanel11.Controls.Add(Me.Button3, 1, 5)
        Me.Label36.Text = "Data folder"
        Me.datapath.Size = New System.Drawing.Size(200, 20)
        Me.datapath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "SaveFolder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Button5.Text = "Browse"
        Me.Label51.Text = "Autosave"
        Me.Autosave.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Autosave", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label55.Text = "Autosave period"
        Me.AutoSaveP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.AutoSaveP.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.AutoSaveP.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AutosaveP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label82.Text = "Load last save"
        Me.Autoload.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Autoload", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label53.Text = "All settings"
        Me.Button2.Text = "Reset"
        Me.Label54.Text = "Settings file"
        Me.Button3.Text = "Export"
        '
        'Lines: the colours and widths of the lines drawn on the map, and the ID circle scales.
        'expBtn keeps its setting but nothing reads it, so it is hidden; NumericUpDown8, 9 and 10
        'have no setting and are hidden.
        '
        Me.Lines.Text = "Lines"
        Me.Lines.Controls.Add(Me.TableLayoutPanel3)
        Me.Lines.Controls.AddRange(New System.Windows.Forms.Control() {Me.expBtn, Me.NumericUpDown8, Me.NumericUpDown9, Me.NumericUpDown10})
        Me.expBtn.Visible = False
        Me.expBtn.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "expBtn", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown8.Visible = False
        Me.NumericUpDown9.Visible = False
        Me.NumericUpDown10.Visible = False
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.RowCount = 8
        Me.TableLayoutPanel3.Controls.Add(Me.Label10, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.heldColour, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.TransitLC, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.NumericUpDown2, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label28, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.targetLineT, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.targetLineC, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Label27, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.TargerLineW, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Label34, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.NumericUpDown5, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Label35, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.NumericUpDown6, 1, 7)
        Me.Label10.Text = "Held line colour"
        Me.heldColour.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "heldColour", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label7.Text = "Transit colour"
        Me.TransitLC.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "transitLC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1.Text = "Transit width"
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "transitLW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label28.Text = "Target line"
        Me.targetLineT.Items.AddRange(New Object() {"ID Only", "Line Only", "Line & ID"})
        Me.targetLineT.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "targetLineT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label5.Text = "Target colour"
        Me.targetLineC.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "targetLineC", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label27.Text = "Target width"
        Me.TargerLineW.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.TargerLineW.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TargerLineW.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "targetLineW", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label34.Text = "WPT ID scale"
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown5.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "wptIdScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label35.Text = "HWZ ID scale"
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown6.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "hwzIdScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'FlightWinds: recording the flight winds and the colours of their grid rows. Label31 has no
        'text; OnOffBTN2 has no setting and is hidden.
        '
        Me.FlightWinds.Text = "Flight Winds"
        Me.FlightWinds.Controls.Add(Me.TableLayoutPanel6)
        Me.FlightWinds.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label31, Me.OnOffBTN2})
        Me.OnOffBTN2.Visible = False
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.Controls.Add(Me.Label25, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.fwRecord, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label32, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.toFrom, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Label40, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.FWCurrent, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.Label42, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.FWselected, 1, 3)
        Me.Label25.Text = "Record winds"
        Me.fwRecord.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "fwRecording", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label32.Text = "Directions"
        Me.toFrom.CheckTextON = "From"
        Me.toFrom.CheckTextOFF = "To"
        Me.toFrom.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "fWindTF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label40.Text = "Current row"
        Me.FWCurrent.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FWcurrentrow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label42.Text = "Selected row"
        Me.FWselected.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "FWselected", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Alarms: the altitude alarm that the warning window shows. Label30 has no text.
        '
        Me.Alarms.Text = "Alarms"
        Me.Alarms.Controls.Add(Me.TableLayoutPanel5)
        Me.Alarms.Controls.Add(Me.Label30)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.Controls.Add(Me.Label29, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.AltAlarmType, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label38, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.NumericUpDown3, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label37, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.NumericUpDown4, 1, 2)
        Me.Label29.Text = "Altitude alarm"
        Me.AltAlarmType.Items.AddRange(New Object() {"None", "Visual only", "Visual and sound"})
        Me.AltAlarmType.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "AltWtype", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label38.Text = "Warning at"
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown3.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown3.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AltW1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label37.Text = "Alarm at"
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown4.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown4.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AltW2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Tracking: the live-tracking status, which checkTracking and updateTrackingTab keep up to
        'date. Labels 8, 39, 44, 45, 49 and 50 have no text; PilotCrew_CB keeps its setting but repeats
        'OTL_PilotCrew, so it is hidden; HWZrefresh and NumericUpDown11 have no setting and are hidden.
        '
        Me.Tracking.Text = "Tracking"
        Me.Tracking.Controls.Add(Me.TableLayoutPanel10)
        Me.Tracking.Controls.Add(Me.OTL_Notes_Lbl)
        Me.Tracking.Controls.Add(Me.OTL_Message3)
        Me.Tracking.Controls.Add(Me.OTL_Message2)
        Me.Tracking.Controls.Add(Me.OTL_Message1)
        Me.Tracking.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label8, Me.Label39, Me.Label44, Me.Label45, Me.Label49, Me.Label50, Me.PilotCrew_CB, Me.HWZrefresh, Me.NumericUpDown11})
        Me.OTL_Message1.Dock = System.Windows.Forms.DockStyle.Top
        Me.OTL_Message2.Dock = System.Windows.Forms.DockStyle.Top
        Me.OTL_Message3.Dock = System.Windows.Forms.DockStyle.Top
        Me.OTL_Notes_Lbl.Dock = System.Windows.Forms.DockStyle.Top
        Me.PilotCrew_CB.Visible = False
        Me.PilotCrew_CB.Items.AddRange(New Object() {"Pilot", "Crew"})
        Me.PilotCrew_CB.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "OTL_PilotCrew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HWZrefresh.Visible = False
        Me.NumericUpDown11.Visible = False
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.RowCount = 6
        Me.TableLayoutPanel10.Controls.Add(Me.Label46, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.OTL_TrackingID, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label83, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.OTL_SecKey, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label47, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.OTL_Upload, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label48, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.OTL_UploadRate, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.Label84, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.OTL_PilotCrew, 1, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.PPtlp, 0, 5)
        Me.TableLayoutPanel10.SetColumnSpan(Me.PPtlp, 2)
        Me.Label46.Text = "Tracking ID"
        Me.OTL_TrackingID.ReadOnly = True
        Me.Label83.Text = "Security key"
        Me.Label47.Text = "Upload position"
        Me.OTL_Upload.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "ULdata", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label48.Text = "Upload rate"
        Me.OTL_UploadRate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.OTL_UploadRate.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.OTL_UploadRate.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ULrate", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label84.Text = "Pilot or crew"
        Me.OTL_PilotCrew.CheckTextON = "Crew"
        Me.OTL_PilotCrew.CheckTextOFF = "Pilot"
        Me.OTL_PilotCrew.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PilotCrew", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PPtlp.AutoSize = True
        Me.PPtlp.ColumnCount = 2
        Me.PPtlp.RowCount = 4
        Me.PPtlp.Controls.Add(Me.Label86, 0, 0)
        Me.PPtlp.Controls.Add(Me.OnOffBTN4, 1, 0)
        Me.PPtlp.Controls.Add(Me.Label87, 0, 1)
        Me.PPtlp.Controls.Add(Me.OnOffBTN5, 1, 1)
        Me.PPtlp.Controls.Add(Me.Label88, 0, 2)
        Me.PPtlp.Controls.Add(Me.OnOffBTN6, 1, 2)
        Me.PPtlp.Controls.Add(Me.ppNote, 0, 3)
        Me.PPtlp.SetColumnSpan(Me.ppNote, 2)
        Me.Label86.Text = "Task Rings Pro"
        Me.OnOffBTN4.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "TaskRingsPP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label87.Text = "WPT Tools Pro"
        Me.OnOffBTN5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WPTtoolPP", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label88.Text = "WPT metres"
        Me.OnOffBTN6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "WPTmeters", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ppNote.AutoSize = True
        Me.ppNote.Text = "The Pro tools need a tracking subscription."
        '
        'Windreader: the units a new wind reading starts with, and the colour of its selected row.
        'Label61 has no text; alt_spd has no setting and is hidden.
        '
        Me.Windreader.Text = "Windreader"
        Me.Windreader.Controls.Add(Me.TableLayoutPanel12)
        Me.Windreader.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label61, Me.alt_spd})
        Me.alt_spd.Visible = False
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.RowCount = 7
        Me.TableLayoutPanel12.Controls.Add(Me.Label56, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.CB_Alt, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label57, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.CB_spd, 1, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Label58, 0, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.CB_agl, 1, 2)
        Me.TableLayoutPanel12.Controls.Add(Me.Label59, 0, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.TF, 1, 3)
        Me.TableLayoutPanel12.Controls.Add(Me.Label60, 0, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.MT, 1, 4)
        Me.TableLayoutPanel12.Controls.Add(Me.Label62, 0, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.ColumnOrder, 1, 5)
        Me.TableLayoutPanel12.Controls.Add(Me.Label63, 0, 6)
        Me.TableLayoutPanel12.Controls.Add(Me.WRselected, 1, 6)
        Me.Label56.Text = "Altitude"
        Me.CB_Alt.Items.AddRange(New Object() {"Feet", "Meters"})
        Me.CB_Alt.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Winds_D_Alt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label57.Text = "Speed"
        Me.CB_spd.Items.AddRange(New Object() {"Km/h", "Kts", "M/S"})
        Me.CB_spd.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Winds_D_Spd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label58.Text = "Height"
        Me.CB_agl.Items.AddRange(New Object() {"AGL", "AMSL"})
        Me.CB_agl.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Winds_D_Agl", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label59.Text = "Directions"
        Me.TF.Items.AddRange(New Object() {"To", "From"})
        Me.TF.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Winds_D_TF", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label60.Text = "North"
        Me.MT.Items.AddRange(New Object() {"Magnetic", "True"})
        Me.MT.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "Winds_D_MT", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label62.Text = "Column order"
        Me.ColumnOrder.Items.AddRange(New Object() {"ALT-DIR-SPD", "ALT-SPD-DIR"})
        Me.ColumnOrder.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "WindColumnOrder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label63.Text = "Selected row"
        Me.WRselected.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "WRselected", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        '
        'Arrows: the wind arrows and the altitude colour scale (gradientShow, marked by gr1 to gr6)
        'that Maths.colourAltitude spreads between arrowAMin and arrowAMax. Labels 64-66, 69, 71 and
        '73-81 have no text; OnOffBTN3 has no setting (see Config.vb).
        '
        Me.Arrows.Text = "Arrows"
        Me.Arrows.Controls.Add(Me.TableLayoutPanel13)
        Me.Arrows.Controls.Add(Me.TableLayoutPanel14)
        Me.Arrows.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label64, Me.Label65, Me.Label66, Me.Label69, Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.Label77, Me.Label78, Me.Label79, Me.Label80, Me.Label81})
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.RowCount = 5
        Me.TableLayoutPanel13.Controls.Add(Me.Label67, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.ArrowSize, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label68, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown13, 1, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Label72, 0, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown7, 1, 2)
        Me.TableLayoutPanel13.Controls.Add(Me.Label70, 0, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.NumericUpDown14, 1, 3)
        Me.TableLayoutPanel13.Controls.Add(Me.Label71, 0, 4)
        Me.TableLayoutPanel13.Controls.Add(Me.OnOffBTN3, 1, 4)
        Me.Label67.Text = "Arrow size"
        Me.ArrowSize.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.ArrowSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "WindArrowSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label68.Text = "Top altitude"
        Me.NumericUpDown13.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown13.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "arrowAMax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label72.Text = "Bottom altitude"
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {30000, 0, 0, 0})
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown7.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "arrowAMin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label70.Text = "Top speed"
        Me.NumericUpDown14.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "arrowSpdMax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(480, 60)
        Me.TableLayoutPanel14.ColumnCount = 6
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.AutoSize))
        Me.TableLayoutPanel14.Controls.Add(Me.gradientShow, 0, 0)
        Me.TableLayoutPanel14.SetColumnSpan(Me.gradientShow, 5)
        Me.TableLayoutPanel14.Controls.Add(Me.gr1, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.gr2, 1, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.gr3, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.gr4, 3, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.gr5, 4, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.gr6, 5, 1)
        Me.gradientShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gr6.AutoSize = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Units)
        Me.TabControl1.Controls.Add(Me.Saves)
        Me.TabControl1.Controls.Add(Me.Lines)
        Me.TabControl1.Controls.Add(Me.FlightWinds)
        Me.TabControl1.Controls.Add(Me.Alarms)
        Me.TabControl1.Controls.Add(Me.Tracking)
        Me.TabControl1.Controls.Add(Me.Windreader)
        Me.TabControl1.Controls.Add(Me.Arrows)
        Me.TabControl1.Size = New System.Drawing.Size(500, 470)
        '
        'settingsSaveBtn
        '
        Me.settingsSaveBtn.Location = New System.Drawing.Point(415, 477)
        Me.settingsSaveBtn.Text = "Save"
        '
        'Config
        '
        Me.ClientSize = New System.Drawing.Size(500, 508)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.settingsSaveBtn)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "LP_config", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Name = "Config"
        Me.Text = "Settings"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents settingsSaveBtn As System.Windows.Forms.Button
    Friend WithEvents magTrue As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents speedUnitsCb As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DTGUnitsCb As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents altitudeUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents toFrom As OnOFF.onOffBTN
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TaskRingUnits As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents DirPrecision As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents fwRecord As OnOFF.onOffBTN
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Units As System.Windows.Forms.TabPage
    Friend WithEvents Saves As System.Windows.Forms.TabPage
    Friend WithEvents Lines As System.Windows.Forms.TabPage
    Friend WithEvents FlightWinds As System.Windows.Forms.TabPage
    Friend WithEvents Alarms As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents heldColour As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TransitLC As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents KeypadOption As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents OnOffBTN2 As OnOFF.onOffBTN
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents OnOffBTN1 As OnOFF.onOffBTN
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents trkOffset As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents mClino As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Mspd As System.Windows.Forms.NumericUpDown
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents AltAlarmType As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents targetLineT As System.Windows.Forms.ComboBox
    Friend WithEvents TargerLineW As System.Windows.Forms.NumericUpDown
    Friend WithEvents targetLineC As System.Windows.Forms.Label
    Friend WithEvents expBtn As OnOFF.onOffBTN
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tracking As System.Windows.Forms.TabPage
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents OTL_TrackingID As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents OTL_UploadRate As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents HWZrefresh As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents datapath As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents OTL_Message3 As System.Windows.Forms.Label
    Friend WithEvents Windreader As System.Windows.Forms.TabPage
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents CB_Alt As System.Windows.Forms.ComboBox
    Friend WithEvents CB_spd As System.Windows.Forms.ComboBox
    Friend WithEvents CB_agl As System.Windows.Forms.ComboBox
    Friend WithEvents TF As System.Windows.Forms.ComboBox
    Friend WithEvents MT As System.Windows.Forms.ComboBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents alt_spd As OnOFF.onOffBTN
    Friend WithEvents Arrows As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gradientShow As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents gr1 As System.Windows.Forms.Label
    Friend WithEvents gr2 As System.Windows.Forms.Label
    Friend WithEvents gr3 As System.Windows.Forms.Label
    Friend WithEvents gr4 As System.Windows.Forms.Label
    Friend WithEvents gr5 As System.Windows.Forms.Label
    Friend WithEvents gr6 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents OnOffBTN3 As OnOFF.onOffBTN
    Friend WithEvents ArrowSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents FWselected As System.Windows.Forms.Label
    Friend WithEvents FWCurrent As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents WRselected As System.Windows.Forms.Label
    Friend WithEvents OTL_Notes_Lbl As System.Windows.Forms.Label
    Friend WithEvents OTL_Message1 As System.Windows.Forms.Label
    Friend WithEvents OTL_Upload As OnOFF.onOffBTN
    Friend WithEvents OTL_PilotCrew As OnOFF.onOffBTN
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents OTL_Message2 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents OTL_SecKey As System.Windows.Forms.TextBox
    Friend WithEvents gridDisplay As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ColumnOrder As System.Windows.Forms.ComboBox
    Friend WithEvents PilotCrew_CB As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents KeypadOptions As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Autosave As OnOFF.onOffBTN
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents AutoSaveP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Autoload As OnOFF.onOffBTN
    Friend WithEvents PPtlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OnOffBTN4 As OnOFF.onOffBTN
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents ppNote As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents OnOffBTN5 As OnOFF.onOffBTN
    Friend WithEvents OnOffBTN6 As OnOFF.onOffBTN
    Friend WithEvents Label88 As System.Windows.Forms.Label
End Class
