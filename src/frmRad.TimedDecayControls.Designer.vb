Partial Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public WithEvents lblHLifeUnits As System.Windows.Forms.Label
    Public WithEvents lblAnswer As System.Windows.Forms.Label
    Public WithEvents lblOutputUnits As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblIsotope As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents lblCalendarRiginal As System.Windows.Forms.Label
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Public WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtHLifeTD As System.Windows.Forms.TextBox
    Friend WithEvents txtOrigActTD As System.Windows.Forms.TextBox
    Friend WithEvents txtIsotopeEnterTD As System.Windows.Forms.TextBox
    Public WithEvents cmdCalculateTD As System.Windows.Forms.Button
    Public WithEvents cmdExitTD As System.Windows.Forms.Button
    Public WithEvents txtDesActTD As System.Windows.Forms.TextBox
    Public WithEvents cboActivityUnits2TD As System.Windows.Forms.ComboBox
    Public WithEvents cboElementTD As System.Windows.Forms.ComboBox
    Public WithEvents cboOutputUnitsTD As System.Windows.Forms.ComboBox
    Public WithEvents txtAnswerTD As System.Windows.Forms.TextBox
    Public WithEvents cboIsotopesTD As System.Windows.Forms.ComboBox
    Public WithEvents grpTimeTD As System.Windows.Forms.GroupBox
    Public WithEvents optTimeTD0 As System.Windows.Forms.RadioButton
    Public WithEvents optTimeTD2 As System.Windows.Forms.RadioButton
    Public WithEvents optTimeTD3 As System.Windows.Forms.RadioButton
    Public WithEvents optTimeTD4 As System.Windows.Forms.RadioButton
    Public WithEvents optTimeTD5 As System.Windows.Forms.RadioButton
    Public WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Public WithEvents lblOriginalTD As System.Windows.Forms.Label
    Public WithEvents lblNewTD As System.Windows.Forms.Label
    Public WithEvents Label5TD As System.Windows.Forms.Label
    Public WithEvents lblElementSelectTD As System.Windows.Forms.Label
    Public WithEvents lblActivityUnitsDesTD As System.Windows.Forms.Label
    Public WithEvents lblActivityUnitsOrigTD As System.Windows.Forms.Label
    Public WithEvents Label2TD As System.Windows.Forms.Label
    Public WithEvents Label6TD As System.Windows.Forms.Label
    Public WithEvents lblHLifeTD As System.Windows.Forms.Label
    Public WithEvents Label4TD As System.Windows.Forms.Label
    Public WithEvents lblOutputUnitsTD As System.Windows.Forms.Label
    Public WithEvents lblIsotopeEnterTD As System.Windows.Forms.Label
    Public WithEvents lblIsotopeSelectTD As System.Windows.Forms.Label
    Friend WithEvents chkOtherTD As System.Windows.Forms.CheckBox
    Public WithEvents lblInst1 As System.Windows.Forms.Label
    Public WithEvents txtDateAnswerTD As System.Windows.Forms.TextBox
    Public WithEvents Label4TD0 As System.Windows.Forms.Label
    Public WithEvents Label4TD1 As System.Windows.Forms.Label
    Public WithEvents optTimeTD1 As System.Windows.Forms.RadioButton
    Public WithEvents cmdExitDoseRate As System.Windows.Forms.Button
#End Region
End Class
