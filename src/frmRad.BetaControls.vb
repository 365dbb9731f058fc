Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every field here is WithEvents, so any Handles clause is bound through the field: assigning
    ''' another control moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents _optDistanceU_1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Because these fields are Public in a Friend class, any code in the same assembly can read or
    ''' reassign them, so a field may later hold a different control than the one first assigned to
    ''' it.
    ''' </summary>
    Public WithEvents _optDistanceU_2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A GroupBox is a container: controls added to its Controls collection move, hide and disable
    ''' along with it.
    ''' </summary>
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Field declaration order sets neither tab order nor layout. The dose-rate unit buttons are
    ''' listed with index 4 first, but each button's own properties decide where it appears and when
    ''' it takes focus.
    ''' </summary>
    Public WithEvents _optDoseRateU_4 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A shared name prefix does not make these buttons exclusive. A RadioButton with AutoCheck on
    ''' clears only the RadioButtons that share its parent container, so the five are exclusive only
    ''' if they are added to the same container.
    ''' </summary>
    Public WithEvents _optDoseRateU_0 As System.Windows.Forms.RadioButton
    Public WithEvents _optDoseRateU_1 As System.Windows.Forms.RadioButton
    Public WithEvents _optDoseRateU_2 As System.Windows.Forms.RadioButton
    Public WithEvents _optDoseRateU_3 As System.Windows.Forms.RadioButton
    Public WithEvents cmdExitISQ As System.Windows.Forms.Button
    ''' <summary>
    ''' Text holds whatever was typed, so code that reads it as a number must cope with empty or
    ''' non-numeric input.
    ''' </summary>
    Public WithEvents txtEntry2 As System.Windows.Forms.TextBox
    Public WithEvents lblEntryUnits2 As System.Windows.Forms.Label
    Public WithEvents lblEntry2 As System.Windows.Forms.Label
    Public WithEvents txtEntry3 As System.Windows.Forms.TextBox
    Public WithEvents lblEntryUnits3 As System.Windows.Forms.Label
    Public WithEvents lblEntry3 As System.Windows.Forms.Label
    Public WithEvents lblAnswerISQ As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents cmdCalculateISQ As System.Windows.Forms.Button
    Public WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 while no item is selected, so code that uses it as an index into a unit
    ''' list must handle that case first.
    ''' </summary>
    Public WithEvents cboBetaDistanceUnits As System.Windows.Forms.ComboBox
    Public WithEvents grpBetaCalculation As System.Windows.Forms.GroupBox
    Public WithEvents optBetaCalculation0 As System.Windows.Forms.RadioButton
    Public WithEvents optBetaCalculation1 As System.Windows.Forms.RadioButton
    Public WithEvents grpBetaDirection As System.Windows.Forms.GroupBox
    Public WithEvents optBetaCalcDirection0 As System.Windows.Forms.RadioButton
    Public WithEvents optBetaCalcDirection1 As System.Windows.Forms.RadioButton
    Public WithEvents cboBetaActivityUnits As System.Windows.Forms.ComboBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' As with the other entry boxes, the value arrives as a string and may be empty.
    ''' </summary>
    Public WithEvents txtEnterBetaDistance As System.Windows.Forms.TextBox
    Public WithEvents txtEnterBetaActivity As System.Windows.Forms.TextBox
    Public WithEvents lblEnterBetaDistance As System.Windows.Forms.Label
    Public WithEvents lblBetaDistanceUnits As System.Windows.Forms.Label
    Public WithEvents lblEnterBetaActivity As System.Windows.Forms.Label
    Public WithEvents lblBetaActivityUnits As System.Windows.Forms.Label
    Public WithEvents cmdBetaCalculate As System.Windows.Forms.Button
    Public WithEvents cboBetaIsotopes As System.Windows.Forms.ComboBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents cboBetaDoseRateUnits As System.Windows.Forms.ComboBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents lblBetaAnswer1 As System.Windows.Forms.Label
    Public WithEvents lblBetaAnswer3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Unlike the labels around it, a TextBox lets the user select and copy its text, and typing
    ''' into it changes what the field's Text returns.
    ''' </summary>
    Public WithEvents txtBetaAnswer As System.Windows.Forms.TextBox
    Public WithEvents lblBetaAnswer2 As System.Windows.Forms.Label
    Public WithEvents cmdBetaExit As System.Windows.Forms.Button
    Public WithEvents grpBetaGeometry As System.Windows.Forms.GroupBox
    Public WithEvents optBetaGeometry0 As System.Windows.Forms.RadioButton
    Public WithEvents optBetaGeometry1 As System.Windows.Forms.RadioButton
    Public WithEvents cboBetaSurfaceMaterial As System.Windows.Forms.ComboBox
    Public WithEvents lblSelectBetaSurface As System.Windows.Forms.Label
    ''' <summary>
    ''' Labels also raise events such as Click, so the WithEvents binding applies to them just as it
    ''' does to the input controls.
    ''' </summary>
    Public WithEvents lblEnterU238ErrorEnr As System.Windows.Forms.Label
    Public WithEvents lblEnterU234ErrorEnr As System.Windows.Forms.Label
End Class
