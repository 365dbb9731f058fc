Partial Friend Class frmRad
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtOutputActivity = New System.Windows.Forms.TextBox
        Me.txtOutputDose = New System.Windows.Forms.TextBox
        Me.txtOutputAbsorbed = New System.Windows.Forms.TextBox
        Me.txtOutputMisc = New System.Windows.Forms.TextBox
        Me.optAttenuation = New System.Windows.Forms.RadioButton
        Me.optMassEnergy = New System.Windows.Forms.RadioButton
        Me.optBetaCalculation1 = New System.Windows.Forms.RadioButton
        Me.tabRad = New System.Windows.Forms.TabControl
        Me._tabRad_TabPage4 = New System.Windows.Forms.TabPage
        Me.TabControl4 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.txtDecayID = New System.Windows.Forms.TextBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.cmdShowWorkbookDecay = New System.Windows.Forms.Button
        Me.txtHLife = New System.Windows.Forms.TextBox
        Me.txtOrigAct = New System.Windows.Forms.TextBox
        Me.txtIsotope = New System.Windows.Forms.TextBox
        Me.txtCalcDate = New System.Windows.Forms.DateTimePicker
        Me.txtOrigDate = New System.Windows.Forms.DateTimePicker
        Me.txtCalcTime = New System.Windows.Forms.TextBox
        Me.cmdDateTime = New System.Windows.Forms.Button
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.cmdExitDecay = New System.Windows.Forms.Button
        Me.cmdStartExcelDecay = New System.Windows.Forms.Button
        Me.cmdDate = New System.Windows.Forms.Button
        Me.cmdCompHLife = New System.Windows.Forms.Button
        Me.cmdCompActivity = New System.Windows.Forms.Button
        Me.cmdEnterIsotope = New System.Windows.Forms.Button
        Me.cmdDefaultList = New System.Windows.Forms.Button
        Me.txtOrigTime = New System.Windows.Forms.TextBox
        Me.cboElement = New System.Windows.Forms.ComboBox
        Me.cboUnits = New System.Windows.Forms.ComboBox
        Me.txtNewActivity = New System.Windows.Forms.TextBox
        Me.cboIsotopes = New System.Windows.Forms.ComboBox
        Me.FrameTime = New System.Windows.Forms.GroupBox
        Me._Option1_0 = New System.Windows.Forms.RadioButton
        Me._Option1_1 = New System.Windows.Forms.RadioButton
        Me._Option1_2 = New System.Windows.Forms.RadioButton
        Me._Option1_3 = New System.Windows.Forms.RadioButton
        Me._Option1_4 = New System.Windows.Forms.RadioButton
        Me.cboActivityUnits2 = New System.Windows.Forms.ComboBox
        Me.lblOrigAct = New System.Windows.Forms.Label
        Me.lblOrigDate = New System.Windows.Forms.Label
        Me.lblCalcDate = New System.Windows.Forms.Label
        Me.lblElement = New System.Windows.Forms.Label
        Me.lblActivityUnits = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblHLife = New System.Windows.Forms.Label
        Me.lblHLifeUnits = New System.Windows.Forms.Label
        Me.lblAnswer = New System.Windows.Forms.Label
        Me.lblOutputUnits = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblIsotope = New System.Windows.Forms.Label
        Me.lblInst1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblCalendarRiginal = New System.Windows.Forms.Label
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.chkOtherTD = New System.Windows.Forms.CheckBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.txtHLifeTD = New System.Windows.Forms.TextBox
        Me.txtOrigActTD = New System.Windows.Forms.TextBox
        Me.txtIsotopeEnterTD = New System.Windows.Forms.TextBox
        Me.cmdCalculateTD = New System.Windows.Forms.Button
        Me.cmdExitTD = New System.Windows.Forms.Button
        Me.txtDesActTD = New System.Windows.Forms.TextBox
        Me.cboActivityUnits2TD = New System.Windows.Forms.ComboBox
        Me.cboElementTD = New System.Windows.Forms.ComboBox
        Me.cboOutputUnitsTD = New System.Windows.Forms.ComboBox
        Me.txtDateAnswerTD = New System.Windows.Forms.TextBox
        Me.txtAnswerTD = New System.Windows.Forms.TextBox
        Me.cboIsotopesTD = New System.Windows.Forms.ComboBox
        Me.grpTimeTD = New System.Windows.Forms.GroupBox
        Me.optTimeTD0 = New System.Windows.Forms.RadioButton
        Me.optTimeTD1 = New System.Windows.Forms.RadioButton
        Me.optTimeTD2 = New System.Windows.Forms.RadioButton
        Me.optTimeTD3 = New System.Windows.Forms.RadioButton
        Me.optTimeTD4 = New System.Windows.Forms.RadioButton
        Me.optTimeTD5 = New System.Windows.Forms.RadioButton
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.lblOriginalTD = New System.Windows.Forms.Label
        Me.lblNewTD = New System.Windows.Forms.Label
        Me.Label5TD = New System.Windows.Forms.Label
        Me.lblElementSelectTD = New System.Windows.Forms.Label
        Me.lblActivityUnitsDesTD = New System.Windows.Forms.Label
        Me.lblActivityUnitsOrigTD = New System.Windows.Forms.Label
        Me.Label2TD = New System.Windows.Forms.Label
        Me.Label6TD = New System.Windows.Forms.Label
        Me.Label4TD0 = New System.Windows.Forms.Label
        Me.lblHLifeTD = New System.Windows.Forms.Label
        Me.Label4TD1 = New System.Windows.Forms.Label
        Me.Label4TD = New System.Windows.Forms.Label
        Me.lblOutputUnitsTD = New System.Windows.Forms.Label
        Me.lblIsotopeEnterTD = New System.Windows.Forms.Label
        Me.lblIsotopeSelectTD = New System.Windows.Forms.Label
        Me._tabRad_TabPage1 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lblGammaDtr = New System.Windows.Forms.Label
        Me.txtGammaID = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.cmdShowWorkbookGamma = New System.Windows.Forms.Button
        Me.cmdStartExcelGamma = New System.Windows.Forms.Button
        Me.txtEnterDistance = New System.Windows.Forms.TextBox
        Me.txtEnterActivity = New System.Windows.Forms.TextBox
        Me.lblDistanceUnits = New System.Windows.Forms.Label
        Me.cboDistanceUnits = New System.Windows.Forms.ComboBox
        Me.grpAttenuation = New System.Windows.Forms.GroupBox
        Me.grpShielding = New System.Windows.Forms.GroupBox
        Me.txtShieldThickness = New System.Windows.Forms.TextBox
        Me.cboShieldThicknessUnits = New System.Windows.Forms.ComboBox
        Me.chkUseBuildup = New System.Windows.Forms.CheckBox
        Me.cboShieldMaterial = New System.Windows.Forms.ComboBox
        Me.lblSelectShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblShieldMaterial = New System.Windows.Forms.Label
        Me.lblShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblShieldThickness = New System.Windows.Forms.Label
        Me.chkAddShielding = New System.Windows.Forms.CheckBox
        Me.grpShieldThickness = New System.Windows.Forms.GroupBox
        Me.optActDose = New System.Windows.Forms.RadioButton
        Me.optShieldThickness = New System.Windows.Forms.RadioButton
        Me.grpActivity = New System.Windows.Forms.GroupBox
        Me.optGammaConvert0 = New System.Windows.Forms.RadioButton
        Me.optGammaConvert1 = New System.Windows.Forms.RadioButton
        Me.cboActivityUnits3 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.lblEnterDistance = New System.Windows.Forms.Label
        Me.lblDistance = New System.Windows.Forms.Label
        Me.lblEnterActivity = New System.Windows.Forms.Label
        Me.lblActivity = New System.Windows.Forms.Label
        Me.cmdCalculateAct_Exp = New System.Windows.Forms.Button
        Me.cboIsotopeSelect = New System.Windows.Forms.ComboBox
        Me.lblIsotopeSelect = New System.Windows.Forms.Label
        Me.cboDoseRateUnits = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblAnswer1 = New System.Windows.Forms.Label
        Me.lblAnswer3 = New System.Windows.Forms.Label
        Me.txtAnswer = New System.Windows.Forms.TextBox
        Me.lblAnswer2 = New System.Windows.Forms.Label
        Me.cmdExitDoseRate = New System.Windows.Forms.Button
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.txtBetaID = New System.Windows.Forms.TextBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.cmdShowWorkbookBeta = New System.Windows.Forms.Button
        Me.cmdStartExcelBeta = New System.Windows.Forms.Button
        Me.cboBetaSurfaceMaterial = New System.Windows.Forms.ComboBox
        Me.lblSelectBetaSurface = New System.Windows.Forms.Label
        Me.grpBetaGeometry = New System.Windows.Forms.GroupBox
        Me.optBetaGeometry0 = New System.Windows.Forms.RadioButton
        Me.optBetaGeometry1 = New System.Windows.Forms.RadioButton
        Me.Label19 = New System.Windows.Forms.Label
        Me.cboBetaDistanceUnits = New System.Windows.Forms.ComboBox
        Me.grpBetaCalculation = New System.Windows.Forms.GroupBox
        Me.optBetaCalculation0 = New System.Windows.Forms.RadioButton
        Me.grpBetaDirection = New System.Windows.Forms.GroupBox
        Me.optBetaCalcDirection0 = New System.Windows.Forms.RadioButton
        Me.optBetaCalcDirection1 = New System.Windows.Forms.RadioButton
        Me.cboBetaActivityUnits = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtEnterBetaDistance = New System.Windows.Forms.TextBox
        Me.txtEnterBetaActivity = New System.Windows.Forms.TextBox
        Me.lblEnterBetaDistance = New System.Windows.Forms.Label
        Me.lblBetaDistanceUnits = New System.Windows.Forms.Label
        Me.lblEnterBetaActivity = New System.Windows.Forms.Label
        Me.lblBetaActivityUnits = New System.Windows.Forms.Label
        Me.cmdBetaCalculate = New System.Windows.Forms.Button
        Me.cboBetaIsotopes = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.cboBetaDoseRateUnits = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblSrY2 = New System.Windows.Forms.Label
        Me.lblSrY = New System.Windows.Forms.Label
        Me.lblBetaAnswer1 = New System.Windows.Forms.Label
        Me.lblBetaAnswer3 = New System.Windows.Forms.Label
        Me.txtBetaAnswer = New System.Windows.Forms.TextBox
        Me.lblBetaAnswer2 = New System.Windows.Forms.Label
        Me.cmdBetaExit = New System.Windows.Forms.Button
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.txtBremID = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.cmdShowWorkbookBrem = New System.Windows.Forms.Button
        Me.cmdStartExcelBrem = New System.Windows.Forms.Button
        Me.txtBremEnterActivity = New System.Windows.Forms.TextBox
        Me.cmdBremCalculate = New System.Windows.Forms.Button
        Me.lblBremAnswer3 = New System.Windows.Forms.Label
        Me.txtBremAnswer = New System.Windows.Forms.TextBox
        Me.lblBremAnswer2 = New System.Windows.Forms.Label
        Me.cmdBremExit = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.cboBremDistanceUnits = New System.Windows.Forms.ComboBox
        Me.grpXRayShield = New System.Windows.Forms.GroupBox
        Me.cboXRayShieldThicknessUnits = New System.Windows.Forms.ComboBox
        Me.cboXRayShieldMaterial = New System.Windows.Forms.ComboBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.txtXRayShieldThickness = New System.Windows.Forms.TextBox
        Me.lblXRayShieldThicknessUnits = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.grpBetaShield = New System.Windows.Forms.GroupBox
        Me.cboBetaShieldThicknessUnits = New System.Windows.Forms.ComboBox
        Me.cboBetaShieldMaterial = New System.Windows.Forms.ComboBox
        Me.lblBetaSelectShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblBetaShieldMaterial = New System.Windows.Forms.Label
        Me.txtBetaShieldThickness = New System.Windows.Forms.TextBox
        Me.lblBetaShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblBetaShieldThickness = New System.Windows.Forms.Label
        Me.chkAddXRayShielding = New System.Windows.Forms.CheckBox
        Me.cboBremActivityUnits = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.txtBremEnterDistance = New System.Windows.Forms.TextBox
        Me.lblBremEnterDistance = New System.Windows.Forms.Label
        Me.lblBremDistance = New System.Windows.Forms.Label
        Me.lblBremEnterActivity = New System.Windows.Forms.Label
        Me.lblBremActivity = New System.Windows.Forms.Label
        Me.cboBremIsotopes = New System.Windows.Forms.ComboBox
        Me.lblBremIsotopeSelect = New System.Windows.Forms.Label
        Me.cboBremXRayDoseRateUnits = New System.Windows.Forms.ComboBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.grpTubeOutput = New System.Windows.Forms.GroupBox
        Me.cboTubeDistance = New System.Windows.Forms.ComboBox
        Me.cboTubeDose = New System.Windows.Forms.ComboBox
        Me.lblEnterTubeVoltage = New System.Windows.Forms.Label
        Me.txtTubeDistance = New System.Windows.Forms.TextBox
        Me.lblAt1 = New System.Windows.Forms.Label
        Me.txtTubeKV = New System.Windows.Forms.TextBox
        Me.txtTubeDose = New System.Windows.Forms.TextBox
        Me.lblTubeKV = New System.Windows.Forms.Label
        Me.lblXrayDistanceUnits = New System.Windows.Forms.Label
        Me.cboXrayDistanceUnits = New System.Windows.Forms.ComboBox
        Me.grpXrayShielding = New System.Windows.Forms.GroupBox
        Me.cboXRayShieldThicknessUnits2 = New System.Windows.Forms.ComboBox
        Me.cboXRayShieldMaterial2 = New System.Windows.Forms.ComboBox
        Me.lblSelectXrayShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblXrayShieldMaterial = New System.Windows.Forms.Label
        Me.txtXrayShieldThickness2 = New System.Windows.Forms.TextBox
        Me.lblXrayShieldThicknessUnits2 = New System.Windows.Forms.Label
        Me.lblXrayShieldThickness = New System.Windows.Forms.Label
        Me.chkAddXRayShielding2 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.optXrayCalc0 = New System.Windows.Forms.RadioButton
        Me.optXrayCalc1 = New System.Windows.Forms.RadioButton
        Me.cboXrayDoseRateUnits = New System.Windows.Forms.ComboBox
        Me.lblFilterThickness = New System.Windows.Forms.Label
        Me.lblEnterVoltage = New System.Windows.Forms.Label
        Me.txtEnterCurrent = New System.Windows.Forms.TextBox
        Me.txtXrayEnterDistance = New System.Windows.Forms.TextBox
        Me.txtEnterVoltage = New System.Windows.Forms.TextBox
        Me.lblCurrent = New System.Windows.Forms.Label
        Me.lblCurrentUnits = New System.Windows.Forms.Label
        Me.lblEnterXRayDistance = New System.Windows.Forms.Label
        Me.lblXrayDistance = New System.Windows.Forms.Label
        Me.lblXrayVoltage = New System.Windows.Forms.Label
        Me.cmdXRayCalculate = New System.Windows.Forms.Button
        Me.cboFilter = New System.Windows.Forms.ComboBox
        Me.lblFilterMedium = New System.Windows.Forms.Label
        Me.cboFilterThickness = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.lblXrayAnswer3 = New System.Windows.Forms.Label
        Me.txtXrayAnswer = New System.Windows.Forms.TextBox
        Me.lblXrayAnswer2 = New System.Windows.Forms.Label
        Me.cmdXRayExit = New System.Windows.Forms.Button
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label45 = New System.Windows.Forms.Label
        Me.cboAlaraDistanceUnits = New System.Windows.Forms.ComboBox
        Me.grpAlaraShielding = New System.Windows.Forms.GroupBox
        Me.cboAlaraThicknessUnits = New System.Windows.Forms.ComboBox
        Me.cboAlaraShieldMaterial = New System.Windows.Forms.ComboBox
        Me.lblAlaraSelectShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblAlaraShieldMaterial = New System.Windows.Forms.Label
        Me.txtAlaraShieldThickness = New System.Windows.Forms.TextBox
        Me.lblAlaraShieldThicknessUnits = New System.Windows.Forms.Label
        Me.lblAlaraShieldThickness = New System.Windows.Forms.Label
        Me.grpAlaraCalculation = New System.Windows.Forms.GroupBox
        Me.optAlaraCalc5 = New System.Windows.Forms.RadioButton
        Me.optAlaraCalc4 = New System.Windows.Forms.RadioButton
        Me.optAlaraCalc3 = New System.Windows.Forms.RadioButton
        Me.optAlaraCalc2 = New System.Windows.Forms.RadioButton
        Me.optAlaraCalc0 = New System.Windows.Forms.RadioButton
        Me.optAlaraCalc1 = New System.Windows.Forms.RadioButton
        Me.grpAlaraInitial = New System.Windows.Forms.GroupBox
        Me.txtAlaraKnownDistance = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.lblAlaraKnownDistanceUnits = New System.Windows.Forms.Label
        Me.txtAlaraKnownDoseRate = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.lblAlaraKnownDoseRateUnits = New System.Windows.Forms.Label
        Me.cboAlaraTimeUnits = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtAlaraInput2 = New System.Windows.Forms.TextBox
        Me.txtAlaraInput1 = New System.Windows.Forms.TextBox
        Me.lblAlaraInput2 = New System.Windows.Forms.Label
        Me.lblAlaraInputUnits2 = New System.Windows.Forms.Label
        Me.lblAlaraInput1 = New System.Windows.Forms.Label
        Me.lblAlaraInputUnits1 = New System.Windows.Forms.Label
        Me.cmdCalculateAlara = New System.Windows.Forms.Button
        Me.cboAlaraIsotopes = New System.Windows.Forms.ComboBox
        Me.lblAlaraIsotopes = New System.Windows.Forms.Label
        Me.cboAlaraDoseLimitUnits = New System.Windows.Forms.ComboBox
        Me.lblAlaraDose = New System.Windows.Forms.Label
        Me.cboAlaraDoseRateUnits = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.lblAlaraOutput = New System.Windows.Forms.Label
        Me.txtAlaraAnswer = New System.Windows.Forms.TextBox
        Me.lblAlaraOutputUnits = New System.Windows.Forms.Label
        Me.cmdExitAlara = New System.Windows.Forms.Button
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.cboCalculate = New System.Windows.Forms.ComboBox
        Me.txtAnswerISQ = New System.Windows.Forms.TextBox
        Me.lblAnswerUnitsISQ = New System.Windows.Forms.Label
        Me.lblEntry1 = New System.Windows.Forms.Label
        Me.lblCalculationSelect = New System.Windows.Forms.Label
        Me.lblEntryUnits1 = New System.Windows.Forms.Label
        Me.txtEntry1 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me._optDistanceU_0 = New System.Windows.Forms.RadioButton
        Me._optDistanceU_1 = New System.Windows.Forms.RadioButton
        Me._optDistanceU_2 = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me._optDoseRateU_4 = New System.Windows.Forms.RadioButton
        Me._optDoseRateU_0 = New System.Windows.Forms.RadioButton
        Me._optDoseRateU_1 = New System.Windows.Forms.RadioButton
        Me._optDoseRateU_2 = New System.Windows.Forms.RadioButton
        Me._optDoseRateU_3 = New System.Windows.Forms.RadioButton
        Me.cmdExitISQ = New System.Windows.Forms.Button
        Me.txtEntry2 = New System.Windows.Forms.TextBox
        Me.lblEntryUnits2 = New System.Windows.Forms.Label
        Me.lblEntry2 = New System.Windows.Forms.Label
        Me.txtEntry3 = New System.Windows.Forms.TextBox
        Me.lblEntryUnits3 = New System.Windows.Forms.Label
        Me.lblEntry3 = New System.Windows.Forms.Label
        Me.lblAnswerISQ = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmdCalculateISQ = New System.Windows.Forms.Button
        Me._tabRad_TabPage5 = New System.Windows.Forms.TabPage
        Me.txtGramAnswer5 = New System.Windows.Forms.TextBox
        Me.txtGramAnswer4 = New System.Windows.Forms.TextBox
        Me.txtGramAnswer3 = New System.Windows.Forms.TextBox
        Me.txtGramAnswer2 = New System.Windows.Forms.TextBox
        Me.txtGramAnswer1 = New System.Windows.Forms.TextBox
        Me.lblGramAnswer2 = New System.Windows.Forms.Label
        Me.lblGramAnswer5 = New System.Windows.Forms.Label
        Me.lblGramAnswer4 = New System.Windows.Forms.Label
        Me.lblGramAnswer3 = New System.Windows.Forms.Label
        Me.lblGramAnswer1 = New System.Windows.Forms.Label
        Me.lblCalcGrams = New System.Windows.Forms.Label
        Me.lblEnterGrams = New System.Windows.Forms.Label
        Me.lblGramIsotopes = New System.Windows.Forms.Label
        Me.lblGramTotal = New System.Windows.Forms.Label
        Me.lblPuTotal = New System.Windows.Forms.Label
        Me.lblUTotal = New System.Windows.Forms.Label
        Me.lblGramUnits = New System.Windows.Forms.Label
        Me.lblEnterGrams5 = New System.Windows.Forms.Label
        Me.lblEnterGrams4 = New System.Windows.Forms.Label
        Me.lblEnterGrams3 = New System.Windows.Forms.Label
        Me.lblEnterGrams2 = New System.Windows.Forms.Label
        Me.lblEnterGrams1 = New System.Windows.Forms.Label
        Me.txtEnterGram5 = New System.Windows.Forms.TextBox
        Me.cboGramIsotope5 = New System.Windows.Forms.ComboBox
        Me.cboGramIsotope4 = New System.Windows.Forms.ComboBox
        Me.cboGramIsotope3 = New System.Windows.Forms.ComboBox
        Me.cboGramIsotope2 = New System.Windows.Forms.ComboBox
        Me.cboGramIsotope1 = New System.Windows.Forms.ComboBox
        Me.txtPuTotal = New System.Windows.Forms.TextBox
        Me.txtUTotal = New System.Windows.Forms.TextBox
        Me.txtEnterGram4 = New System.Windows.Forms.TextBox
        Me.txtEnterGram3 = New System.Windows.Forms.TextBox
        Me.txtEnterGram2 = New System.Windows.Forms.TextBox
        Me.txtEnterGram1 = New System.Windows.Forms.TextBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me._optGroup_0 = New System.Windows.Forms.RadioButton
        Me._optGroup_1 = New System.Windows.Forms.RadioButton
        Me._optGroup_2 = New System.Windows.Forms.RadioButton
        Me.cboGramUnits = New System.Windows.Forms.ComboBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me._optGramConvert_0 = New System.Windows.Forms.RadioButton
        Me._optGramConvert_1 = New System.Windows.Forms.RadioButton
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me._optNumIsotopes_0 = New System.Windows.Forms.RadioButton
        Me._optNumIsotopes_1 = New System.Windows.Forms.RadioButton
        Me._optNumIsotopes_2 = New System.Windows.Forms.RadioButton
        Me._optNumIsotopes_3 = New System.Windows.Forms.RadioButton
        Me._optNumIsotopes_4 = New System.Windows.Forms.RadioButton
        Me.cmdExitShield = New System.Windows.Forms.Button
        Me._tabRad_TabPage8 = New System.Windows.Forms.TabPage
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtInputActivity = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblActivityOutput = New System.Windows.Forms.Label
        Me.lblActivityInput = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.lstOutputActivity = New System.Windows.Forms.ListBox
        Me.lstInputActivity = New System.Windows.Forms.ListBox
        Me.SScmdExitActivity = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.txtInputDose = New System.Windows.Forms.TextBox
        Me.SScmdExitDose = New System.Windows.Forms.Button
        Me.lstOutputDose = New System.Windows.Forms.ListBox
        Me.lstInputDose = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblOutputDose = New System.Windows.Forms.Label
        Me.lblInputDose = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me.Image6 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.txtInputAbsorbed = New System.Windows.Forms.TextBox
        Me.SScmdExitAbsorbed = New System.Windows.Forms.Button
        Me.lstOutputAbsorbed = New System.Windows.Forms.ListBox
        Me.lstInputAbsorbed = New System.Windows.Forms.ListBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblOutputAbsorbed = New System.Windows.Forms.Label
        Me.lblInputAbsorbed = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtInputMisc = New System.Windows.Forms.TextBox
        Me.SScmdExitMisc = New System.Windows.Forms.Button
        Me.lstOutputMisc = New System.Windows.Forms.ListBox
        Me.lstInputMisc = New System.Windows.Forms.ListBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.lblOutputMisc = New System.Windows.Forms.Label
        Me.lblInputMisc = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.UEC = New System.Windows.Forms.TabPage
        Me.TabControl3 = New System.Windows.Forms.TabControl
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.cmdExitEnr = New System.Windows.Forms.Button
        Me.cmdCalculateEnr = New System.Windows.Forms.Button
        Me.lblEnterU238ErrorEnr = New System.Windows.Forms.Label
        Me.lblEnterU234ErrorEnr = New System.Windows.Forms.Label
        Me.lblEnrichmentErrorRangeEnr = New System.Windows.Forms.Label
        Me.lblToEnr = New System.Windows.Forms.Label
        Me.lblSelectUnitsEnr = New System.Windows.Forms.Label
        Me.lblPercentEnrichmentEnr = New System.Windows.Forms.Label
        Me.lblCalculatedEnrichmentEnr = New System.Windows.Forms.Label
        Me.lblpCiPerGramEnr = New System.Windows.Forms.Label
        Me.lblpCiPerGramU234Enr = New System.Windows.Forms.Label
        Me.lblEnterU238Enr = New System.Windows.Forms.Label
        Me.lblEnterU234Enr = New System.Windows.Forms.Label
        Me.lblPercentEnrichmentRangeEnr = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblEnterDensity = New System.Windows.Forms.Label
        Me.lblDensityUnits = New System.Windows.Forms.Label
        Me.txtU238ErrorEnr = New System.Windows.Forms.TextBox
        Me.txtU234ErrorEnr = New System.Windows.Forms.TextBox
        Me.txtErrorMinusEnr = New System.Windows.Forms.TextBox
        Me.txtEnrichmentEnr = New System.Windows.Forms.TextBox
        Me.cboUnitsEnr = New System.Windows.Forms.ComboBox
        Me.txtU238Enr = New System.Windows.Forms.TextBox
        Me.txtU234Enr = New System.Windows.Forms.TextBox
        Me.txtErrorPlusEnr = New System.Windows.Forms.TextBox
        Me.txtDensity = New System.Windows.Forms.TextBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label28 = New System.Windows.Forms.Label
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmdExitFraction = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblRatioU235 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblRatioU234 = New System.Windows.Forms.Label
        Me.txtActRatioU235 = New System.Windows.Forms.TextBox
        Me.txtActRatioU234 = New System.Windows.Forms.TextBox
        Me.lblpCiU238 = New System.Windows.Forms.Label
        Me.lblpCiU235 = New System.Windows.Forms.Label
        Me.lblpCiU234 = New System.Windows.Forms.Label
        Me.lblActSolidTU = New System.Windows.Forms.Label
        Me.lblActSolidU238 = New System.Windows.Forms.Label
        Me.lblActSolidU235 = New System.Windows.Forms.Label
        Me.lblActSolidU234 = New System.Windows.Forms.Label
        Me.lblpCiTU = New System.Windows.Forms.Label
        Me.txtSolidTU = New System.Windows.Forms.TextBox
        Me.txtSolidU238 = New System.Windows.Forms.TextBox
        Me.txtSolidU235 = New System.Windows.Forms.TextBox
        Me.txtSolidU234 = New System.Windows.Forms.TextBox
        Me.lblTotalActivity = New System.Windows.Forms.Label
        Me.lblCiTU = New System.Windows.Forms.Label
        Me.lblU235SA = New System.Windows.Forms.Label
        Me.lblU235UnitsSA = New System.Windows.Forms.Label
        Me.lblU234UnitsSA = New System.Windows.Forms.Label
        Me.lblU234SA = New System.Windows.Forms.Label
        Me.lblU238UnitsSA = New System.Windows.Forms.Label
        Me.lblU238SA = New System.Windows.Forms.Label
        Me.txtActTU = New System.Windows.Forms.TextBox
        Me.txtU235SA = New System.Windows.Forms.TextBox
        Me.txtU234SA = New System.Windows.Forms.TextBox
        Me.txtU238SA = New System.Windows.Forms.TextBox
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.cmdExitMass = New System.Windows.Forms.Button
        Me.lblMassConcTU = New System.Windows.Forms.Label
        Me.lblMassConcU238 = New System.Windows.Forms.Label
        Me.lblMassConcU235 = New System.Windows.Forms.Label
        Me.lblMassConcU234 = New System.Windows.Forms.Label
        Me.lblMassU234 = New System.Windows.Forms.Label
        Me.lblMassU235 = New System.Windows.Forms.Label
        Me.lblMassU238 = New System.Windows.Forms.Label
        Me.lblMassTU = New System.Windows.Forms.Label
        Me.txtMassConcU234 = New System.Windows.Forms.TextBox
        Me.txtMassConcU235 = New System.Windows.Forms.TextBox
        Me.txtMassConcU238 = New System.Windows.Forms.TextBox
        Me.txtMassConcTU = New System.Windows.Forms.TextBox
        Me.lblmicrogramunits = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblmicrograms = New System.Windows.Forms.Label
        Me.lblPPM = New System.Windows.Forms.Label
        Me.txtMassFractionU234 = New System.Windows.Forms.TextBox
        Me.txtMassFractionU235 = New System.Windows.Forms.TextBox
        Me.txtMassFractionU238 = New System.Windows.Forms.TextBox
        Me.txtmicrograms = New System.Windows.Forms.TextBox
        Me.txtPPM = New System.Windows.Forms.TextBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.cmdCalculateRatio = New System.Windows.Forms.Button
        Me.cmdExitRatio = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.lblEnterEnrichmentRatio = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lblRatio2 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.txtRatio1 = New System.Windows.Forms.TextBox
        Me.txtEnterEnrichment = New System.Windows.Forms.TextBox
        Me.txtRatio2 = New System.Windows.Forms.TextBox
        Me.MDC = New System.Windows.Forms.TabPage
        Me.Tab321 = New System.Windows.Forms.TabControl
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.cboStatInstrument = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.txtStatYFact = New System.Windows.Forms.TextBox
        Me.lblStatYFact = New System.Windows.Forms.Label
        Me.txtStatLLDCounts = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.cboStatYFactor = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.txtStatMDC = New System.Windows.Forms.TextBox
        Me.lblStatMDC = New System.Windows.Forms.Label
        Me.lblStatMDCUnits = New System.Windows.Forms.Label
        Me.txtStatLLDcpm = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.txtStatSampUnits = New System.Windows.Forms.TextBox
        Me.lblStatEnterSampUnits = New System.Windows.Forms.Label
        Me.lblStatSampUnits = New System.Windows.Forms.Label
        Me.cboStatActivityUnits = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.cboStatSampUnits = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.cboStatConf = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.txtStatEff = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.txtStatSampTime = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtStatBkgTime = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.txtStatBkg = New System.Windows.Forms.TextBox
        Me.cmdStatCalculate = New System.Windows.Forms.Button
        Me.cmdStatExit = New System.Windows.Forms.Button
        Me.txtStatLc = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.cboScanMDCUnits = New System.Windows.Forms.ComboBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optFriskType0 = New System.Windows.Forms.RadioButton
        Me.optFriskType1 = New System.Windows.Forms.RadioButton
        Me.txtScanMDC = New System.Windows.Forms.TextBox
        Me.lblScanMDC = New System.Windows.Forms.Label
        Me.lblScanMDCUnits = New System.Windows.Forms.Label
        Me.txtScanLLDcpm = New System.Windows.Forms.TextBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.txtScanProbeArea = New System.Windows.Forms.TextBox
        Me.lblScanProbeArea = New System.Windows.Forms.Label
        Me.lblScanProbeAreaUnits = New System.Windows.Forms.Label
        Me.txtScanEff = New System.Windows.Forms.TextBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.lblScanEffUnits = New System.Windows.Forms.Label
        Me.txtScanDetSpeed = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.txtScanDetWidth = New System.Windows.Forms.TextBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.txtScanBkg = New System.Windows.Forms.TextBox
        Me.cmdScanCalculate = New System.Windows.Forms.Button
        Me.cmdScanExit = New System.Windows.Forms.Button
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Option1 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.Option2 = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optGramConvert = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optGroup = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.optNumIsotopes = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuSpace1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuFormat = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelp2 = New System.Windows.Forms.MenuItem
        Me.mnuHelp3 = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuSkins = New System.Windows.Forms.MenuItem
        Me.mnuVista = New System.Windows.Forms.MenuItem
        Me.mnuTEclipse = New System.Windows.Forms.MenuItem
        Me.mnuTastic = New System.Windows.Forms.MenuItem
        Me.mnuLED = New System.Windows.Forms.MenuItem
        Me.mnuAsync = New System.Windows.Forms.MenuItem
        Me.mnuPhantom = New System.Windows.Forms.MenuItem
        Me.mnuIcy = New System.Windows.Forms.MenuItem
        Me.mnuGloss = New System.Windows.Forms.MenuItem
        Me.mnuMac = New System.Windows.Forms.MenuItem
        Me.mnuViol = New System.Windows.Forms.MenuItem
        Me.mnuGlass = New System.Windows.Forms.MenuItem
        Me.mnuAqua = New System.Windows.Forms.MenuItem
        Me.mnuBlue = New System.Windows.Forms.MenuItem
        Me.mnuRoman = New System.Windows.Forms.MenuItem
        Me.mnuNocturne2K = New System.Windows.Forms.MenuItem
        Me.mnuRoman2K = New System.Windows.Forms.MenuItem
        Me.mnuMetallic2K = New System.Windows.Forms.MenuItem
        Me.mnuVista2K = New System.Windows.Forms.MenuItem
        Me.mnuSequoia2K = New System.Windows.Forms.MenuItem
        Me.mnuNone = New System.Windows.Forms.MenuItem
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.tabRad.SuspendLayout()
        Me._tabRad_TabPage4.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.FrameTime.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.grpTimeTD.SuspendLayout()
        Me._tabRad_TabPage1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.grpAttenuation.SuspendLayout()
        Me.grpShielding.SuspendLayout()
        Me.grpShieldThickness.SuspendLayout()
        Me.grpActivity.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.grpBetaGeometry.SuspendLayout()
        Me.grpBetaCalculation.SuspendLayout()
        Me.grpBetaDirection.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.grpXRayShield.SuspendLayout()
        Me.grpBetaShield.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.grpTubeOutput.SuspendLayout()
        Me.grpXrayShielding.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        Me.grpAlaraShielding.SuspendLayout()
        Me.grpAlaraCalculation.SuspendLayout()
        Me.grpAlaraInitial.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me._tabRad_TabPage5.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me._tabRad_TabPage8.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.UEC.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.MDC.SuspendLayout()
        Me.Tab321.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Option2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGramConvert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.optNumIsotopes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOutputActivity
        '
        Me.txtOutputActivity.AcceptsReturn = True
        Me.txtOutputActivity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOutputActivity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutputActivity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutputActivity.ForeColor = System.Drawing.Color.Black
        Me.txtOutputActivity.Location = New System.Drawing.Point(294, 239)
        Me.txtOutputActivity.MaxLength = 0
        Me.txtOutputActivity.Name = "txtOutputActivity"
        Me.txtOutputActivity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutputActivity.Size = New System.Drawing.Size(105, 20)
        Me.txtOutputActivity.TabIndex = 132
        Me.txtOutputActivity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtOutputActivity, "Converted Value")
        '
        'txtOutputDose
        '
        Me.txtOutputDose.AcceptsReturn = True
        Me.txtOutputDose.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOutputDose.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutputDose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutputDose.ForeColor = System.Drawing.Color.Black
        Me.txtOutputDose.Location = New System.Drawing.Point(314, 234)
        Me.txtOutputDose.MaxLength = 0
        Me.txtOutputDose.Name = "txtOutputDose"
        Me.txtOutputDose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutputDose.Size = New System.Drawing.Size(105, 20)
        Me.txtOutputDose.TabIndex = 138
        Me.txtOutputDose.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtOutputDose, "Converted Value")
        '
        'txtOutputAbsorbed
        '
        Me.txtOutputAbsorbed.AcceptsReturn = True
        Me.txtOutputAbsorbed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOutputAbsorbed.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutputAbsorbed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutputAbsorbed.ForeColor = System.Drawing.Color.Black
        Me.txtOutputAbsorbed.Location = New System.Drawing.Point(314, 237)
        Me.txtOutputAbsorbed.MaxLength = 0
        Me.txtOutputAbsorbed.Name = "txtOutputAbsorbed"
        Me.txtOutputAbsorbed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutputAbsorbed.Size = New System.Drawing.Size(105, 20)
        Me.txtOutputAbsorbed.TabIndex = 140
        Me.txtOutputAbsorbed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtOutputAbsorbed, "Converted Value")
        '
        'txtOutputMisc
        '
        Me.txtOutputMisc.AcceptsReturn = True
        Me.txtOutputMisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOutputMisc.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOutputMisc.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutputMisc.ForeColor = System.Drawing.Color.Black
        Me.txtOutputMisc.Location = New System.Drawing.Point(323, 215)
        Me.txtOutputMisc.MaxLength = 0
        Me.txtOutputMisc.Name = "txtOutputMisc"
        Me.txtOutputMisc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOutputMisc.Size = New System.Drawing.Size(105, 20)
        Me.txtOutputMisc.TabIndex = 141
        Me.txtOutputMisc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.txtOutputMisc, "Converted Value")
        '
        'optAttenuation
        '
        Me.optAttenuation.BackColor = System.Drawing.SystemColors.Control
        Me.optAttenuation.Checked = True
        Me.optAttenuation.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAttenuation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAttenuation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAttenuation.Location = New System.Drawing.Point(9, 15)
        Me.optAttenuation.Name = "optAttenuation"
        Me.optAttenuation.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAttenuation.Size = New System.Drawing.Size(141, 17)
        Me.optAttenuation.TabIndex = 44
        Me.optAttenuation.TabStop = True
        Me.optAttenuation.Text = "Attenuation (mu)"
        Me.ToolTip1.SetToolTip(Me.optAttenuation, "Overestimates shielding effects (underestimates shielding required)")
        Me.optAttenuation.UseVisualStyleBackColor = False
        '
        'optMassEnergy
        '
        Me.optMassEnergy.BackColor = System.Drawing.SystemColors.Control
        Me.optMassEnergy.Cursor = System.Windows.Forms.Cursors.Default
        Me.optMassEnergy.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMassEnergy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optMassEnergy.Location = New System.Drawing.Point(8, 39)
        Me.optMassEnergy.Name = "optMassEnergy"
        Me.optMassEnergy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optMassEnergy.Size = New System.Drawing.Size(155, 17)
        Me.optMassEnergy.TabIndex = 43
        Me.optMassEnergy.Text = "Energy Absorption (muen)"
        Me.ToolTip1.SetToolTip(Me.optMassEnergy, "Underestimates shielding effects (overestimates shielding required)")
        Me.optMassEnergy.UseVisualStyleBackColor = False
        '
        'optBetaCalculation1
        '
        Me.optBetaCalculation1.BackColor = System.Drawing.SystemColors.Control
        Me.optBetaCalculation1.Checked = True
        Me.optBetaCalculation1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optBetaCalculation1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optBetaCalculation1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optBetaCalculation1.Location = New System.Drawing.Point(201, 13)
        Me.optBetaCalculation1.Name = "optBetaCalculation1"
        Me.optBetaCalculation1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optBetaCalculation1.Size = New System.Drawing.Size(117, 17)
        Me.optBetaCalculation1.TabIndex = 43
        Me.optBetaCalculation1.TabStop = True
        Me.optBetaCalculation1.Text = "Extrapolation Table"
        Me.ToolTip1.SetToolTip(Me.optBetaCalculation1, "From Handbook of Health Physics and Radiological Health, 3rd Edition")
        Me.optBetaCalculation1.UseVisualStyleBackColor = False
        '
        'tabRad
        '
        Me.tabRad.Controls.Add(Me._tabRad_TabPage4)
        Me.tabRad.Controls.Add(Me._tabRad_TabPage1)
        Me.tabRad.Controls.Add(Me._tabRad_TabPage5)
        Me.tabRad.Controls.Add(Me._tabRad_TabPage8)
        Me.tabRad.Controls.Add(Me.UEC)
        Me.tabRad.Controls.Add(Me.MDC)
        Me.tabRad.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabRad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tabRad.ItemSize = New System.Drawing.Size(42, 18)
        Me.tabRad.Location = New System.Drawing.Point(12, 35)
        Me.tabRad.Name = "tabRad"
        Me.tabRad.SelectedIndex = 0
        Me.tabRad.Size = New System.Drawing.Size(632, 393)
        Me.tabRad.TabIndex = 0
        '
        '_tabRad_TabPage4
        '
        Me._tabRad_TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage4.Controls.Add(Me.TabControl4)
        Me._tabRad_TabPage4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._tabRad_TabPage4.ForeColor = System.Drawing.SystemColors.Control
        Me._tabRad_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._tabRad_TabPage4.Name = "_tabRad_TabPage4"
        Me._tabRad_TabPage4.Size = New System.Drawing.Size(624, 367)
        Me._tabRad_TabPage4.TabIndex = 4
        Me._tabRad_TabPage4.Text = "ISOTOPE DECAY"
        Me._tabRad_TabPage4.ToolTipText = "Decay isotopes and calculate half-lives"
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage8)
        Me.TabControl4.Controls.Add(Me.TabPage16)
        Me.TabControl4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl4.Location = New System.Drawing.Point(3, 3)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(618, 361)
        Me.TabControl4.TabIndex = 0
        Me.TabControl4.TabStop = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage8.Controls.Add(Me.txtDecayID)
        Me.TabPage8.Controls.Add(Me.Label91)
        Me.TabPage8.Controls.Add(Me.cmdShowWorkbookDecay)
        Me.TabPage8.Controls.Add(Me.txtHLife)
        Me.TabPage8.Controls.Add(Me.txtOrigAct)
        Me.TabPage8.Controls.Add(Me.txtIsotope)
        Me.TabPage8.Controls.Add(Me.txtCalcDate)
        Me.TabPage8.Controls.Add(Me.txtOrigDate)
        Me.TabPage8.Controls.Add(Me.txtCalcTime)
        Me.TabPage8.Controls.Add(Me.cmdDateTime)
        Me.TabPage8.Controls.Add(Me.cmdCalc)
        Me.TabPage8.Controls.Add(Me.cmdExitDecay)
        Me.TabPage8.Controls.Add(Me.cmdStartExcelDecay)
        Me.TabPage8.Controls.Add(Me.cmdDate)
        Me.TabPage8.Controls.Add(Me.cmdCompHLife)
        Me.TabPage8.Controls.Add(Me.cmdCompActivity)
        Me.TabPage8.Controls.Add(Me.cmdEnterIsotope)
        Me.TabPage8.Controls.Add(Me.cmdDefaultList)
        Me.TabPage8.Controls.Add(Me.txtOrigTime)
        Me.TabPage8.Controls.Add(Me.cboElement)
        Me.TabPage8.Controls.Add(Me.cboUnits)
        Me.TabPage8.Controls.Add(Me.txtNewActivity)
        Me.TabPage8.Controls.Add(Me.cboIsotopes)
        Me.TabPage8.Controls.Add(Me.FrameTime)
        Me.TabPage8.Controls.Add(Me.cboActivityUnits2)
        Me.TabPage8.Controls.Add(Me.lblOrigAct)
        Me.TabPage8.Controls.Add(Me.lblOrigDate)
        Me.TabPage8.Controls.Add(Me.lblCalcDate)
        Me.TabPage8.Controls.Add(Me.lblElement)
        Me.TabPage8.Controls.Add(Me.lblActivityUnits)
        Me.TabPage8.Controls.Add(Me.Label14)
        Me.TabPage8.Controls.Add(Me.lblHLife)
        Me.TabPage8.Controls.Add(Me.lblHLifeUnits)
        Me.TabPage8.Controls.Add(Me.lblAnswer)
        Me.TabPage8.Controls.Add(Me.lblOutputUnits)
        Me.TabPage8.Controls.Add(Me.Label7)
        Me.TabPage8.Controls.Add(Me.lblIsotope)
        Me.TabPage8.Controls.Add(Me.lblInst1)
        Me.TabPage8.Controls.Add(Me.Label8)
        Me.TabPage8.Controls.Add(Me.lblCalendarRiginal)
        Me.TabPage8.ForeColor = System.Drawing.SystemColors.Control
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(610, 334)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "DECAY & HALF-LIFE"
        '
        'txtDecayID
        '
        Me.txtDecayID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDecayID.Location = New System.Drawing.Point(14, 8)
        Me.txtDecayID.Name = "txtDecayID"
        Me.txtDecayID.Size = New System.Drawing.Size(137, 21)
        Me.txtDecayID.TabIndex = 235
        Me.txtDecayID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.SystemColors.Control
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(11, 33)
        Me.Label91.Name = "Label91"
        Me.Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label91.Size = New System.Drawing.Size(146, 17)
        Me.Label91.TabIndex = 234
        Me.Label91.Text = "Enter Source/Sample ID"
        '
        'cmdShowWorkbookDecay
        '
        Me.cmdShowWorkbookDecay.BackColor = System.Drawing.SystemColors.Control
        Me.cmdShowWorkbookDecay.Cursor = System.Windows.Forms.Cursors.Default
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub
#End Region
End Class
