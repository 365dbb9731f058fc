' Declares this form's controls as public WithEvents fields, so other parts of the partial class
' can create and place them and attach handlers with Handles clauses. Option Strict Off allows
' late binding and implicit narrowing conversions in this file, and the VB alias lets
' Microsoft.VisualBasic members be named without clashing with form members.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Each field stays Nothing until a control is assigned to it. Because it is WithEvents,
	''' assigning a new control moves any Handles-bound handlers from the old control to the new
	''' one. Because it is Public, code outside the form can reach it directly.
	''' </summary>
	Public WithEvents lblBremDistance As System.Windows.Forms.Label
	Public WithEvents lblBremEnterActivity As System.Windows.Forms.Label
	Public WithEvents lblBremActivity As System.Windows.Forms.Label
	Public WithEvents cboBremIsotopes As System.Windows.Forms.ComboBox
	Public WithEvents lblBremIsotopeSelect As System.Windows.Forms.Label
	Public WithEvents cboBremXRayDoseRateUnits As System.Windows.Forms.ComboBox
	Public WithEvents Label55 As System.Windows.Forms.Label
	Public WithEvents cboXRayShieldThicknessUnits As System.Windows.Forms.ComboBox
	Public WithEvents cboXRayShieldMaterial As System.Windows.Forms.ComboBox
	Public WithEvents Label56 As System.Windows.Forms.Label
	Public WithEvents Label59 As System.Windows.Forms.Label
	Public WithEvents txtXRayShieldThickness As System.Windows.Forms.TextBox
	Public WithEvents lblXRayShieldThicknessUnits As System.Windows.Forms.Label
	Public WithEvents Label61 As System.Windows.Forms.Label
	Public WithEvents lblXrayDistanceUnits As System.Windows.Forms.Label
	Public WithEvents cboXrayDistanceUnits As System.Windows.Forms.ComboBox
	''' <summary>
	''' These suffixed fields are separate controls from the unsuffixed shield fields above. A
	''' handler bound to one set does not run for the other, and their values must be read
	''' separately.
	''' </summary>
	Public WithEvents cboXRayShieldThicknessUnits2 As System.Windows.Forms.ComboBox
	Public WithEvents cboXRayShieldMaterial2 As System.Windows.Forms.ComboBox
	Public WithEvents lblSelectXrayShieldThicknessUnits As System.Windows.Forms.Label
	Public WithEvents lblXrayShieldMaterial As System.Windows.Forms.Label
	Public WithEvents txtXrayShieldThickness2 As System.Windows.Forms.TextBox
	Public WithEvents lblXrayShieldThicknessUnits2 As System.Windows.Forms.Label
	Public WithEvents lblXrayShieldThickness As System.Windows.Forms.Label
	Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Public WithEvents optXrayCalc0 As System.Windows.Forms.RadioButton
	Public WithEvents optXrayCalc1 As System.Windows.Forms.RadioButton
	Public WithEvents cboXrayDoseRateUnits As System.Windows.Forms.ComboBox
	Public WithEvents lblFilterThickness As System.Windows.Forms.Label
	Public WithEvents txtXrayEnterDistance As System.Windows.Forms.TextBox
	Public WithEvents txtEnterVoltage As System.Windows.Forms.TextBox
	Public WithEvents lblEnterXRayDistance As System.Windows.Forms.Label
	Public WithEvents lblXrayDistance As System.Windows.Forms.Label
	Public WithEvents lblEnterVoltage As System.Windows.Forms.Label
	Public WithEvents lblXrayVoltage As System.Windows.Forms.Label
	''' <summary>
	''' Declaring a button field creates no control and wires no click logic on its own. Its Click
	''' event reaches code only through a Handles clause or AddHandler on the assigned instance.
	''' </summary>
	Public WithEvents cmdXRayCalculate As System.Windows.Forms.Button
	Public WithEvents cboFilter As System.Windows.Forms.ComboBox
	Public WithEvents lblFilterMedium As System.Windows.Forms.Label
	Public WithEvents cboFilterThickness As System.Windows.Forms.ComboBox
	Public WithEvents Label60 As System.Windows.Forms.Label
	Public WithEvents lblXrayAnswer3 As System.Windows.Forms.Label
	Public WithEvents txtXrayAnswer As System.Windows.Forms.TextBox
	Public WithEvents lblXrayAnswer2 As System.Windows.Forms.Label
	Public WithEvents cmdXRayExit As System.Windows.Forms.Button
	Public WithEvents cboTubeDose As System.Windows.Forms.ComboBox
	Public WithEvents lblEnterTubeVoltage As System.Windows.Forms.Label
	Public WithEvents lblAt1 As System.Windows.Forms.Label
	Public WithEvents txtTubeDose As System.Windows.Forms.TextBox
	Public WithEvents lblTubeKV As System.Windows.Forms.Label
	Public WithEvents txtEnterCurrent As System.Windows.Forms.TextBox
	Public WithEvents lblCurrent As System.Windows.Forms.Label
	Public WithEvents lblCurrentUnits As System.Windows.Forms.Label
	Public WithEvents cboTubeDistance As System.Windows.Forms.ComboBox
End Class
