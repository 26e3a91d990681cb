<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DDM_SFP_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DDMReadingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.WaitingForResponseTimer = New System.Windows.Forms.Timer(Me.components)
        Me.DDMTabsImagesList = New ImageList(Me.components)
        Me.BtnImageList = New ImageList(Me.components)
        Me.SaveFileDialog = New SaveFileDialog()
        Me.components.Add(Me.SaveFileDialog)
        '
        'MenuStrip1
        '
        Me.EraseToolStripMenuItem = New ToolStripMenuItem("Erase")
        Me.SaveDDMReportToolStripMenuItem = New ToolStripMenuItem("Save DDM report")
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.CloseToolStripMenuItem = New ToolStripMenuItem("Close")
        Me.FileToolStripMenuItem = New ToolStripMenuItem("File")
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.EraseToolStripMenuItem, Me.SaveDDMReportToolStripMenuItem, Me.ToolStripSeparator2, Me.CloseToolStripMenuItem})
        Me.StartDDMReadingToolStripMenuItem = New ToolStripMenuItem("Start DDM reading")
        Me.StopDDMReadingToolStripMenuItem1 = New ToolStripMenuItem("Stop DDM reading")
        Me.ControlToolStripMenuItem1 = New ToolStripMenuItem("Control")
        Me.ControlToolStripMenuItem1.DropDownItems.AddRange(New ToolStripItem() {Me.StartDDMReadingToolStripMenuItem, Me.StopDDMReadingToolStripMenuItem1})
        Me.DocumentionToolStripMenuItem = New ToolStripMenuItem("Documentation")
        Me.TechSupportToolStripMenuItem = New ToolStripMenuItem("Tech support")
        Me.HelpToolStripMenuItem = New ToolStripMenuItem("Help")
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.DocumentionToolStripMenuItem, Me.TechSupportToolStripMenuItem})
        Me.StartToolStripMenuItem = New ToolStripMenuItem("Start")
        Me.StopDDMReadingToolStripMenuItem = New ToolStripMenuItem("Stop DDM reading")
        Me.ControlToolStripMenuItem = New ToolStripMenuItem("Control")
        Me.ControlToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.StartToolStripMenuItem, Me.StopDDMReadingToolStripMenuItem})
        Me.ToolStripMenuItem1 = New ToolStripMenuItem("ToolStripMenuItem1")
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New ToolStripItem() {Me.ControlToolStripMenuItem})
        Me.MenuStrip1 = New MenuStrip()
        Me.MenuStrip1.Items.AddRange(New ToolStripItem() {Me.FileToolStripMenuItem, Me.ControlToolStripMenuItem1, Me.HelpToolStripMenuItem, Me.ToolStripMenuItem1})
        '
        'StatusStrip1
        '
        Me.DDMStatus = New ToolStripStatusLabel("DDM status")
        Me.ToolStripStatusLabel1 = New ToolStripStatusLabel("ToolStripStatusLabel1")
        Me.CCDMIStatusLabel = New ToolStripStatusLabel("CCDMI status")
        Me.StatusStrip1 = New StatusStrip()
        Me.StatusStrip1.Items.AddRange(New ToolStripItem() {Me.DDMStatus, Me.ToolStripStatusLabel1, Me.CCDMIStatusLabel})
        '
        'Toolbar buttons
        '
        Me.DDMReadStartStopButton = New Button With {.Text = "Start/stop DDM reading", .Location = New Point(12, 30), .Size = New Size(130, 40)}
        Me.NewListButton = New Button With {.Text = "New list", .Location = New Point(148, 30), .Size = New Size(130, 40)}
        Me.SaveFileToolbarButton = New Button With {.Text = "Save file", .Location = New Point(284, 30), .Size = New Size(130, 40)}
        Me.ImportDDMThresholdsFromFile = New Button With {.Text = "Import DDM thresholds from file", .Location = New Point(420, 30), .Size = New Size(130, 40)}
        Me.ImportDDMSnapshotFromFile = New Button With {.Text = "Import DDM snapshot from file", .Location = New Point(556, 30), .Size = New Size(130, 40)}
        Me.AdjustDDMThresholds = New Button With {.Text = "Adjust DDM thresholds", .Location = New Point(692, 30), .Size = New Size(130, 40)}
        '
        'GroupBox1: each quantity's MSB, LSB and value
        '
        Me.Label8 = New Label With {.Text = "MSB", .Location = New Point(160, 16), .AutoSize = True}
        Me.Label9 = New Label With {.Text = "LSB", .Location = New Point(216, 16), .AutoSize = True}
        Me.Label10 = New Label With {.Text = "Value", .Location = New Point(272, 16), .AutoSize = True}
        Me.Label1 = New Label With {.Text = "Temperature", .Location = New Point(6, 37), .AutoSize = True}
        Me.TemperatureMSB = New TextBox With {.Location = New Point(160, 34), .Width = 50}
        Me.TemperatureLSB = New TextBox With {.Location = New Point(216, 34), .Width = 50}
        Me.TemperatureValue = New TextBox With {.Location = New Point(272, 34), .Width = 70}
        Me.Label2 = New Label With {.Text = "Supply voltage", .Location = New Point(6, 63), .AutoSize = True}
        Me.SupplyVoltageMSB = New TextBox With {.Location = New Point(160, 60), .Width = 50}
        Me.SupplyVoltageLSB = New TextBox With {.Location = New Point(216, 60), .Width = 50}
        Me.SupplyVoltageValue = New TextBox With {.Location = New Point(272, 60), .Width = 70}
        Me.Label3 = New Label With {.Text = "TX bias current", .Location = New Point(6, 89), .AutoSize = True}
        Me.TXBiasCurrentMSB = New TextBox With {.Location = New Point(160, 86), .Width = 50}
        Me.TXBiasCurrentLSB = New TextBox With {.Location = New Point(216, 86), .Width = 50}
        Me.TXBiasCurrentValue = New TextBox With {.Location = New Point(272, 86), .Width = 70}
        Me.Label4 = New Label With {.Text = "TX output power", .Location = New Point(6, 115), .AutoSize = True}
        Me.TXOutputPowerMSB = New TextBox With {.Location = New Point(160, 112), .Width = 50}
        Me.TXOutputPowerLSB = New TextBox With {.Location = New Point(216, 112), .Width = 50}
        Me.TXOutputPowerValue = New TextBox With {.Location = New Point(272, 112), .Width = 70}
        Me.Label5 = New Label With {.Text = "RX input power", .Location = New Point(6, 141), .AutoSize = True}
        Me.RXInputPowerMSB = New TextBox With {.Location = New Point(160, 138), .Width = 50}
        Me.RXInputPowerLSB = New TextBox With {.Location = New Point(216, 138), .Width = 50}
        Me.RXInputPowerValue = New TextBox With {.Location = New Point(272, 138), .Width = 70}
        Me.Label6 = New Label With {.Text = "Laser temp or wavelength", .Location = New Point(6, 167), .AutoSize = True}
        Me.LaserTempOrWaveLengthMSB = New TextBox With {.Location = New Point(160, 164), .Width = 50}
        Me.LaserTempOrWaveLengthLSB = New TextBox With {.Location = New Point(216, 164), .Width = 50}
        Me.LaserTempOrWaveLengthValue = New TextBox With {.Location = New Point(272, 164), .Width = 70}
        Me.Label7 = New Label With {.Text = "TEC current", .Location = New Point(6, 193), .AutoSize = True}
        Me.TECCurrentMSB = New TextBox With {.Location = New Point(160, 190), .Width = 50}
        Me.TECCurrentLSB = New TextBox With {.Location = New Point(216, 190), .Width = 50}
        Me.TECCurrentValue = New TextBox With {.Location = New Point(272, 190), .Width = 70}
        Me.Label16 = New Label With {.Text = "Checksum", .Location = New Point(6, 219), .AutoSize = True}
        Me.DDMCheckSum = New TextBox With {.Location = New Point(160, 216), .Width = 50}
        Me.TXPwrInDBM = New RadioButton With {.Text = "dBm", .Location = New Point(0, 0), .Width = 48}
        Me.TXPwrInW = New RadioButton With {.Text = "W", .Location = New Point(48, 0), .Width = 38}
        Me.Panel1 = New Panel With {.Location = New Point(348, 110), .Size = New Size(86, 24)}
        Me.Panel1.Controls.AddRange(New Control() {Me.TXPwrInDBM, Me.TXPwrInW})
        Me.RXPwrInDBM = New RadioButton With {.Text = "dBm", .Location = New Point(0, 0), .Width = 48}
        Me.RXPwrInW = New RadioButton With {.Text = "W", .Location = New Point(48, 0), .Width = 38}
        Me.Panel2 = New Panel With {.Location = New Point(348, 136), .Size = New Size(86, 24)}
        Me.Panel2.Controls.AddRange(New Control() {Me.RXPwrInDBM, Me.RXPwrInW})
        Me.GroupBox1 = New GroupBox With {.Text = "DDM values", .Location = New Point(6, 6), .Size = New Size(440, 250)}
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label8, Me.Label9, Me.Label10, Me.Label1, Me.TemperatureMSB, Me.TemperatureLSB, Me.TemperatureValue, Me.Label2, Me.SupplyVoltageMSB, Me.SupplyVoltageLSB, Me.SupplyVoltageValue, Me.Label3, Me.TXBiasCurrentMSB, Me.TXBiasCurrentLSB, Me.TXBiasCurrentValue, Me.Label4, Me.TXOutputPowerMSB, Me.TXOutputPowerLSB, Me.TXOutputPowerValue, Me.Label5, Me.RXInputPowerMSB, Me.RXInputPowerLSB, Me.RXInputPowerValue, Me.Label6, Me.LaserTempOrWaveLengthMSB, Me.LaserTempOrWaveLengthLSB, Me.LaserTempOrWaveLengthValue, Me.Label7, Me.TECCurrentMSB, Me.TECCurrentLSB, Me.TECCurrentValue, Me.Label16, Me.DDMCheckSum, Me.Panel1, Me.Panel2})
        '
        'GroupBox2: each quantity's thresholds, in the rows of GroupBox1
        '
        Me.Label17 = New Label With {.Text = "Low alarm", .Location = New Point(6, 16), .AutoSize = True}
        Me.Label18 = New Label With {.Text = "Low warning", .Location = New Point(100, 16), .AutoSize = True}
        Me.Label21 = New Label With {.Text = "High warning", .Location = New Point(194, 16), .AutoSize = True}
        Me.Label22 = New Label With {.Text = "High alarm", .Location = New Point(288, 16), .AutoSize = True}
        Me.Temperature_LowAlarmValue = New TextBox With {.Location = New Point(6, 34), .Width = 88}
        Me.Temperature_LowWarningValue = New TextBox With {.Location = New Point(100, 34), .Width = 88}
        Me.Temperature_HighWarningValue = New TextBox With {.Location = New Point(194, 34), .Width = 88}
        Me.Temperature_HighAlarmValue = New TextBox With {.Location = New Point(288, 34), .Width = 88}
        Me.SupplyVoltage_LowAlarmValue = New TextBox With {.Location = New Point(6, 60), .Width = 88}
        Me.SupplyVoltage_LowWarningValue = New TextBox With {.Location = New Point(100, 60), .Width = 88}
        Me.SupplyVoltage_HighWarningValue = New TextBox With {.Location = New Point(194, 60), .Width = 88}
        Me.SupplyVoltage_HighAlarmValue = New TextBox With {.Location = New Point(288, 60), .Width = 88}
        Me.TXBiasCurrent_LowAlarmValue = New TextBox With {.Location = New Point(6, 86), .Width = 88}
        Me.TXBiasCurrent_LowWarningValue = New TextBox With {.Location = New Point(100, 86), .Width = 88}
        Me.TXBiasCurrent_HighWarningValue = New TextBox With {.Location = New Point(194, 86), .Width = 88}
        Me.TXBiasCurrent_HighAlarmValue = New TextBox With {.Location = New Point(288, 86), .Width = 88}
        Me.TXOutputPower_LowAlarmValue = New TextBox With {.Location = New Point(6, 112), .Width = 88}
        Me.TXOutputPower_LowWarningValue = New TextBox With {.Location = New Point(100, 112), .Width = 88}
        Me.TXOutputPower_HighWarningValue = New TextBox With {.Location = New Point(194, 112), .Width = 88}
        Me.TXOutputPower_HighAlarmValue = New TextBox With {.Location = New Point(288, 112), .Width = 88}
        Me.RXInputPower_LowAlarmValue = New TextBox With {.Location = New Point(6, 138), .Width = 88}
        Me.RXInputPower_LowWarningValue = New TextBox With {.Location = New Point(100, 138), .Width = 88}
        Me.RXInputPower_HighWarningValue = New TextBox With {.Location = New Point(194, 138), .Width = 88}
        Me.RXInputPower_HighAlarmValue = New TextBox With {.Location = New Point(288, 138), .Width = 88}
        Me.LaserTempOrWaveLength_LowAlarmValue = New TextBox With {.Location = New Point(6, 164), .Width = 88}
        Me.LaserTempOrWaveLength_LowWarningValue = New TextBox With {.Location = New Point(100, 164), .Width = 88}
        Me.LaserTempOrWaveLength_HighWarningValue = New TextBox With {.Location = New Point(194, 164), .Width = 88}
        Me.LaserTempOrWaveLength_HighAlarmValue = New TextBox With {.Location = New Point(288, 164), .Width = 88}
        Me.TECCurrent_LowAlarmValue = New TextBox With {.Location = New Point(6, 190), .Width = 88}
        Me.TECCurrent_LowWarningValue = New TextBox With {.Location = New Point(100, 190), .Width = 88}
        Me.TECCurrent_HighWarningValue = New TextBox With {.Location = New Point(194, 190), .Width = 88}
        Me.TECCurrent_HighAlarmValue = New TextBox With {.Location = New Point(288, 190), .Width = 88}
        Me.GroupBox2 = New GroupBox With {.Text = "DDM thresholds", .Location = New Point(452, 6), .Size = New Size(386, 250)}
        Me.GroupBox2.Controls.AddRange(New Control() {Me.Label17, Me.Label18, Me.Label21, Me.Label22, Me.Temperature_LowAlarmValue, Me.Temperature_LowWarningValue, Me.Temperature_HighWarningValue, Me.Temperature_HighAlarmValue, Me.SupplyVoltage_LowAlarmValue, Me.SupplyVoltage_LowWarningValue, Me.SupplyVoltage_HighWarningValue, Me.SupplyVoltage_HighAlarmValue, Me.TXBiasCurrent_LowAlarmValue, Me.TXBiasCurrent_LowWarningValue, Me.TXBiasCurrent_HighWarningValue, Me.TXBiasCurrent_HighAlarmValue, Me.TXOutputPower_LowAlarmValue, Me.TXOutputPower_LowWarningValue, Me.TXOutputPower_HighWarningValue, Me.TXOutputPower_HighAlarmValue, Me.RXInputPower_LowAlarmValue, Me.RXInputPower_LowWarningValue, Me.RXInputPower_HighWarningValue, Me.RXInputPower_HighAlarmValue, Me.LaserTempOrWaveLength_LowAlarmValue, Me.LaserTempOrWaveLength_LowWarningValue, Me.LaserTempOrWaveLength_HighWarningValue, Me.LaserTempOrWaveLength_HighAlarmValue, Me.TECCurrent_LowAlarmValue, Me.TECCurrent_LowWarningValue, Me.TECCurrent_HighWarningValue, Me.TECCurrent_HighAlarmValue})
        '
        'GroupBox3: DDMGrid, Logger and TextBox1
        '
        Me.Field = New DataGridViewTextBoxColumn With {.HeaderText = "Field"}
        Me.Unit = New DataGridViewTextBoxColumn With {.HeaderText = "Unit"}
        Me.Value = New DataGridViewTextBoxColumn With {.HeaderText = "Value"}
        Me.AlarmLow = New DataGridViewTextBoxColumn With {.HeaderText = "Alarm low"}
        Me.WarningLow = New DataGridViewTextBoxColumn With {.HeaderText = "Warning low"}
        Me.WarningHigh = New DataGridViewTextBoxColumn With {.HeaderText = "Warning high"}
        Me.AlarmHigh = New DataGridViewTextBoxColumn With {.HeaderText = "Alarm high"}
        Me.DDMGrid = New DataGridView With {.Location = New Point(6, 19), .Size = New Size(820, 130)}
        Me.DDMGrid.Columns.AddRange(New DataGridViewColumn() {Me.Field, Me.Unit, Me.Value, Me.AlarmLow, Me.WarningLow, Me.WarningHigh, Me.AlarmHigh})
        Me.Logger = New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Vertical, .Location = New Point(6, 155), .Size = New Size(690, 75)}
        Me.TextBox1 = New TextBox With {.Location = New Point(702, 155), .Width = 124}
        Me.GroupBox3 = New GroupBox With {.Text = "DDM report", .Location = New Point(6, 262), .Size = New Size(832, 236)}
        Me.GroupBox3.Controls.AddRange(New Control() {Me.DDMGrid, Me.Logger, Me.TextBox1})
        '
        'TabControl1
        '
        Me.TabPage1 = New TabPage("DDM")
        Me.TabPage1.Controls.AddRange(New Control() {Me.GroupBox1, Me.GroupBox2, Me.GroupBox3})
        Me.TabControl1 = New TabControl With {.Location = New Point(12, 76), .Size = New Size(856, 530)}
        Me.TabControl1.Controls.Add(Me.TabPage1)
        '
        'DDM_SFP_Form
        '
        Me.ClientSize = New Size(880, 632)
        Me.Controls.AddRange(New Control() {Me.DDMReadStartStopButton, Me.NewListButton, Me.SaveFileToolbarButton, Me.ImportDDMThresholdsFromFile, Me.ImportDDMSnapshotFromFile, Me.AdjustDDMThresholds, Me.TabControl1, Me.MenuStrip1, Me.StatusStrip1})
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "ValreVia DDM SFP"

    End Sub

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents DDMReadStartStopButton As System.Windows.Forms.Button
    ''' <summary>
    ''' StatusStrip1 holds DDMStatus, ToolStripStatusLabel1 and CCDMIStatusLabel, and the AddRange
    ''' order sets their left-to-right order in the strip.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' InitializeComponent gives this label only its starting text, "DDM status"; any later status
    ''' must be written into its Text.
    ''' </summary>
    Friend WithEvents DDMStatus As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update the text boxes
    ''' and grid directly. A slow read inside it freezes the window until it returns.
    ''' </summary>
    Friend WithEvents DDMReadingTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' MenuStrip1 becomes MainMenuStrip at the end of InitializeComponent, and its top-level items
    ''' run File, Control, Help, then ToolStripMenuItem1.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' This item shows its own field name as its text and holds a second Control submenu one level
    ''' down.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This Control menu sits under ToolStripMenuItem1, not on the menu bar, and holds
    ''' StartToolStripMenuItem and StopDDMReadingToolStripMenuItem.
    ''' </summary>
    Friend WithEvents ControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This item reads "Start"; the matching item in the menu-bar Control menu is
    ''' StartDDMReadingToolStripMenuItem.
    ''' </summary>
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Its text, "Stop DDM reading", matches StopDDMReadingToolStripMenuItem1, so the user sees the
    ''' same label in two menus.
    ''' </summary>
    Friend WithEvents StopDDMReadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Toolbar buttons are 130 wide and 136 apart from x=12: 12, 148, 284, 420, 556, 692. The sixth
    ''' ends at 822; a seventh at 828 would end at 958, past the 880-wide client area.
    ''' </summary>
    Friend WithEvents NewListButton As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TechSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The dialog is added to components by hand, while the timers and image lists join the same
    ''' container through their constructor argument, so disposing components reaches all of them.
    ''' </summary>
    Friend WithEvents SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DDMTabsImagesList As System.Windows.Forms.ImageList
    ''' <summary>
    ''' This timer also ticks on the UI thread. Its Tick handler never runs at the same time as the
    ''' reading timer's handler, so the two can share fields without locking.
    ''' </summary>
    Friend WithEvents WaitingForResponseTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' This is a separate menu item from ControlToolStripMenuItem. A handler wired to one does not
    ''' fire for the other unless both appear in its Handles clause.
    ''' </summary>
    Friend WithEvents ControlToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This is the start item of the menu-bar Control menu, paired with
    ''' StopDDMReadingToolStripMenuItem1.
    ''' </summary>
    Friend WithEvents StartDDMReadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The same applies here: StopDDMReadingToolStripMenuItem and StopDDMReadingToolStripMenuItem1
    ''' are distinct objects and need separate wiring.
    ''' </summary>
    Friend WithEvents StopDDMReadingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The File menu runs Erase, Save DDM report, a separator, then Close, in its AddRange order.
    ''' </summary>
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EraseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDDMReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This button and SaveDDMReportToolStripMenuItem are separate objects, so each needs its own
    ''' handler wiring.
    ''' </summary>
    Friend WithEvents SaveFileToolbarButton As System.Windows.Forms.Button
    ''' <summary>
    ''' TabPage1, titled "DDM", is the only page in TabControl1 and holds all three group boxes.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' GroupBox2 starts at x=452, six pixels past GroupBox1's right edge (6 + 440 = 446), and its
    ''' 386 width ends at 838 inside the 856-wide tab control.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Every monitored quantity has four threshold boxes, low alarm, low warning, high warning and
    ''' high alarm. Adding a quantity means adding all four.
    ''' </summary>
    Friend WithEvents TECCurrent_LowWarningValue As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Threshold boxes share their Y with the matching row in GroupBox1, starting at 34 and
    ''' stepping by 26, so TEC current sits at 34 + 6 × 26 = 190.
    ''' </summary>
    Friend WithEvents TECCurrent_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents TECCurrent_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents TECCurrent_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLength_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLength_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLength_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPower_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPower_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPower_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPower_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPower_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPower_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrent_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrent_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrent_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents SupplyVoltage_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents SupplyVoltage_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents SupplyVoltage_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents Temperature_HighAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents Temperature_HighWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents Temperature_LowAlarmValue As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLength_LowWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPower_LowWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPower_LowWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrent_LowWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents SupplyVoltage_LowWarningValue As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The threshold columns sit at x = 6, 100, 194 and 288, each box 88 wide plus a 6 gap, so the
    ''' last ends at 376 inside a 386-wide box.
    ''' </summary>
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Temperature_LowWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox1 also holds Panel1 and Panel2, the unit choosers for the two power rows.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Value boxes are 70 wide, at x=272, and the MSB and LSB boxes beside them are 50 wide.
    ''' </summary>
    Friend WithEvents TemperatureValue As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SupplyVoltageValue As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrentValue As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPowerValue As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPowerValue As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLengthValue As System.Windows.Forms.TextBox
    Friend WithEvents TECCurrentValue As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label8, Label9 and Label10 form the MSB, LSB and Value header at y=16, above the first data
    ''' row at 34.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each quantity has a pair of byte boxes, MSB and LSB, beside its converted value box. Keep
    ''' the three in step when adding or renaming a quantity.
    ''' </summary>
    Friend WithEvents TemperatureMSB As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TemperatureLSB As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SupplyVoltageMSB As System.Windows.Forms.TextBox
    Friend WithEvents SupplyVoltageLSB As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrentMSB As System.Windows.Forms.TextBox
    Friend WithEvents TXBiasCurrentLSB As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPowerMSB As System.Windows.Forms.TextBox
    Friend WithEvents TXOutputPowerLSB As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPowerMSB As System.Windows.Forms.TextBox
    Friend WithEvents RXInputPowerLSB As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLengthMSB As System.Windows.Forms.TextBox
    Friend WithEvents LaserTempOrWaveLengthLSB As System.Windows.Forms.TextBox
    Friend WithEvents TECCurrentMSB As System.Windows.Forms.TextBox
    Friend WithEvents TECCurrentLSB As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The checksum row is at y=216, one step below TEC current (190 + 26). It has only an
    ''' MSB-column box, with no LSB or value box.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DDMCheckSum As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Panel2 at y=136 lines up with the RX input power row at 138, just as Panel1 at y=110 lines
    ''' up with TX output power at 112.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RadioButtons exclude each other only within one parent container. The TX and RX unit choices
    ''' stay independent only while each pair sits in its own panel.
    ''' </summary>
    Friend WithEvents RXPwrInDBM As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' RXPwrInW starts at x=48 in its panel and is 38 wide, reaching 86, the panel's full width.
    ''' </summary>
    Friend WithEvents RXPwrInW As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TXPwrInDBM As System.Windows.Forms.RadioButton
    Friend WithEvents TXPwrInW As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' TabControl1 starts at y=76, just below the toolbar buttons, which end at 30 + 40 = 70.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' TextBox1 is single-line and sits right of Logger, at x=702 = 6 + 690 + 6.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' AddRange fixes the column indexes 0 to 6 as Field, Unit, Value, AlarmLow, WarningLow,
    ''' WarningHigh, AlarmHigh, so any code reaching cells by index depends on this order.
    ''' </summary>
    Friend WithEvents DDMGrid As System.Windows.Forms.DataGridView
    Friend WithEvents Field As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Inside this class the bare name Value refers to this column field.
    ''' </summary>
    Friend WithEvents Value As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' The threshold columns are named low to high, in the same order as the four threshold boxes
    ''' per quantity.
    ''' </summary>
    Friend WithEvents AlarmLow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarningLow As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarningHigh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AlarmHigh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BtnImageList As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Logger is multiline with only a vertical scrollbar, so long lines wrap rather than scroll
    ''' sideways.
    ''' </summary>
    Friend WithEvents Logger As System.Windows.Forms.TextBox
    Friend WithEvents ImportDDMThresholdsFromFile As System.Windows.Forms.Button
    Friend WithEvents ImportDDMSnapshotFromFile As System.Windows.Forms.Button
    Friend WithEvents AdjustDDMThresholds As System.Windows.Forms.Button
    ''' <summary>
    ''' This label sits between DDMStatus and CCDMIStatusLabel and shows its field name as its
    ''' starting text.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CCDMIStatusLabel As System.Windows.Forms.ToolStripStatusLabel

    ' Code specific of the DDM_SFP_Form Form
    Public DDMHistory As String
    ''' <summary>
    ''' As an Integer field it starts at 0 when the form is created.
    ''' </summary>
    Public WaitingForResponseTicks As Integer
    ''' <summary>
    ''' With no As clause, this field's type is Object. Values stored in it are boxed, and tests
    ''' against it are late-bound.
    ''' </summary>
    Public DDMIsRead
    ''' <summary>
    ''' These public String fields can be changed by any code holding the form. Each concatenation
    ''' builds a new string rather than extending the old one.
    ''' </summary>
    Public ReadingBuffer As String
    ''' <summary>
    ''' Like ReadingBuffer it starts as Nothing, and VB's &amp; operator treats Nothing as an empty
    ''' string, so appending to it before assigning it does not throw.
    ''' </summary>
    Public BufferThresholds As String
End Class
