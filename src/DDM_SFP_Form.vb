<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DDM_SFP_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents DDMReadStartStopButton As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents DDMStatus As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update the text boxes
    ''' and grid directly. A slow read inside it freezes the window until it returns.
    ''' </summary>
    Friend WithEvents DDMReadingTimer As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopDDMReadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewListButton As System.Windows.Forms.Button
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TechSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents StartDDMReadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The same applies here: StopDDMReadingToolStripMenuItem and StopDDMReadingToolStripMenuItem1
    ''' are distinct objects and need separate wiring.
    ''' </summary>
    Friend WithEvents StopDDMReadingToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EraseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveDDMReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileToolbarButton As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Every monitored quantity has four threshold boxes, low alarm, low warning, high warning and
    ''' high alarm. Adding a quantity means adding all four.
    ''' </summary>
    Friend WithEvents TECCurrent_LowWarningValue As System.Windows.Forms.TextBox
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
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Temperature_LowWarningValue As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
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
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents DDMCheckSum As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' RadioButtons exclude each other only within one parent container. The TX and RX unit choices
    ''' stay independent only while each pair sits in its own panel.
    ''' </summary>
    Friend WithEvents RXPwrInDBM As System.Windows.Forms.RadioButton
    Friend WithEvents RXPwrInW As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TXPwrInDBM As System.Windows.Forms.RadioButton
    Friend WithEvents TXPwrInW As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DDMGrid As System.Windows.Forms.DataGridView
    Friend WithEvents Field As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Unit As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Logger As System.Windows.Forms.TextBox
    Friend WithEvents ImportDDMThresholdsFromFile As System.Windows.Forms.Button
    Friend WithEvents ImportDDMSnapshotFromFile As System.Windows.Forms.Button
    Friend WithEvents AdjustDDMThresholds As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CCDMIStatusLabel As System.Windows.Forms.ToolStripStatusLabel

    ' Code specific of the DDM_SFP_Form Form
    Public DDMHistory As String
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
    Public BufferThresholds As String
End Class
