#Region "Imported Namespaces"

Imports VB = Microsoft.VisualBasic
Imports excel = Microsoft.Office.Interop.Excel
Imports System.Timers
Imports RadProCalculator.Functions
Imports System.Windows.Forms

#End Region

Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses. Assigning another
    ''' control to such a field detaches those handlers from the old control and attaches them to
    ''' the new one.
    ''' </summary>
    Public WithEvents cboStatSampUnits As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Holds the form's control references for the stat and scan input panels, their Calculate and
    ''' Exit buttons, and the gamma and brem workbook buttons; this part declares fields only, so
    ''' the controls are created, placed and wired elsewhere in the partial class. Each field is
    ''' Public, but the class is Friend, so these controls are reachable only from code in the same
    ''' assembly.
    ''' </summary>
    Public WithEvents Label71 As System.Windows.Forms.Label
    Public WithEvents cboStatConf As System.Windows.Forms.ComboBox
    Public WithEvents Label72 As System.Windows.Forms.Label
    Public WithEvents Label67 As System.Windows.Forms.Label
    Public WithEvents Label69 As System.Windows.Forms.Label
    Public WithEvents Label64 As System.Windows.Forms.Label
    Public WithEvents Label65 As System.Windows.Forms.Label
    Public WithEvents Label58 As System.Windows.Forms.Label
    Public WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' A button's Click handler bound through Handles follows this field, so reassigning it moves
    ''' that handler to the new button.
    ''' </summary>
    Public WithEvents cmdStatCalculate As System.Windows.Forms.Button
    Public WithEvents cmdStatExit As System.Windows.Forms.Button
    Public WithEvents txtStatLc As System.Windows.Forms.TextBox
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label50 As System.Windows.Forms.Label
    Public WithEvents Label54 As System.Windows.Forms.Label
    Public WithEvents Label57 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 while nothing is selected, so code reading this field must
    ''' handle the case where no unit is chosen.
    ''' </summary>
    Public WithEvents cboScanMDCUnits As System.Windows.Forms.ComboBox
    Public WithEvents Label114 As System.Windows.Forms.Label
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons that share one parent container form a mutually exclusive set, so the container
    ''' holding these two decides whether choosing one clears the other.
    ''' </summary>
    Public WithEvents optFriskType0 As System.Windows.Forms.RadioButton
    Public WithEvents optFriskType1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A TextBox's Text is a string that may be empty or non-numeric, so any calculation that reads
    ''' this or the other text boxes must parse it and handle failure.
    ''' </summary>
    Public WithEvents txtScanMDC As System.Windows.Forms.TextBox
    Public WithEvents lblScanMDC As System.Windows.Forms.Label
    Public WithEvents lblScanMDCUnits As System.Windows.Forms.Label
    Public WithEvents txtScanLLDcpm As System.Windows.Forms.TextBox
    Public WithEvents Label119 As System.Windows.Forms.Label
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents lblScanProbeArea As System.Windows.Forms.Label
    Public WithEvents lblScanProbeAreaUnits As System.Windows.Forms.Label
    Public WithEvents Label126 As System.Windows.Forms.Label
    Public WithEvents lblScanEffUnits As System.Windows.Forms.Label
    Public WithEvents Label128 As System.Windows.Forms.Label
    Public WithEvents Label129 As System.Windows.Forms.Label
    Public WithEvents Label130 As System.Windows.Forms.Label
    Public WithEvents Label131 As System.Windows.Forms.Label
    Public WithEvents cmdScanCalculate As System.Windows.Forms.Button
    Public WithEvents cmdScanExit As System.Windows.Forms.Button
    Public WithEvents Label132 As System.Windows.Forms.Label
    Public WithEvents Label133 As System.Windows.Forms.Label
    Public WithEvents cboStatInstrument As System.Windows.Forms.ComboBox
    Public WithEvents Label90 As System.Windows.Forms.Label
    Public WithEvents cmdShowWorkbookGamma As System.Windows.Forms.Button
    Public WithEvents cmdStartExcelGamma As System.Windows.Forms.Button
    Public WithEvents Label93 As System.Windows.Forms.Label
    Public WithEvents cmdShowWorkbookBrem As System.Windows.Forms.Button
End Class
