' Declares the state of a Windows Forms form: the controls the designer creates, a constructor
' that may make the instance the class-wide default, and a Dispose override that releases the
' designer's component container. It also declares many instance fields, grouped by region, that
' the calculation routines use. These values are fields rather than locals, so they persist
' between event handlers and are shared by every routine of the class. A routine that reads one
' therefore sees whatever the last writer left there. The Excel interop fields likewise keep
' application, workbook and worksheet references alive between calls.
Imports Microsoft.Office.Interop
Imports VB = Microsoft.VisualBasic

Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    ''' <summary>
    ''' Holds designer-created components that need disposal; Dispose releases it only when it is
    ''' not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Public, unlike most controls here, so code outside the form can set tooltips through it.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' Controls declared WithEvents can have their events bound with Handles clauses on methods of
    ''' this class.
    ''' </summary>
    Friend WithEvents lblGramAnswer2 As System.Windows.Forms.Label
    Friend WithEvents lblGramAnswer5 As System.Windows.Forms.Label
    Friend WithEvents lblGramAnswer4 As System.Windows.Forms.Label
    Friend WithEvents lblGramAnswer3 As System.Windows.Forms.Label
    Friend WithEvents lblGramAnswer1 As System.Windows.Forms.Label
    Friend WithEvents lblCalcGrams As System.Windows.Forms.Label
    Friend WithEvents lblEnterGrams As System.Windows.Forms.Label
    Friend WithEvents lblGramIsotopes As System.Windows.Forms.Label
    Friend WithEvents lblGramTotal As System.Windows.Forms.Label
    Friend WithEvents lblPuTotal As System.Windows.Forms.Label
    Friend WithEvents lblUTotal As System.Windows.Forms.Label
    Friend WithEvents lblGramUnits As System.Windows.Forms.Label
    Friend WithEvents lblEnterGrams5 As System.Windows.Forms.Label
    Friend WithEvents lblEnterGrams4 As System.Windows.Forms.Label
    Friend WithEvents lblEnterGrams3 As System.Windows.Forms.Label
    Friend WithEvents lblEnterGrams2 As System.Windows.Forms.Label
    Friend WithEvents lblEnterGrams1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Three radio buttons numbered 0 to 2, declared as separate fields rather than an array, so
    ''' each is referenced by its own name.
    ''' </summary>
    Friend WithEvents _optGroup_0 As System.Windows.Forms.RadioButton
    Friend WithEvents _optGroup_1 As System.Windows.Forms.RadioButton
    Friend WithEvents _optGroup_2 As System.Windows.Forms.RadioButton
    Friend WithEvents Frame3 As System.Windows.Forms.GroupBox
    Friend WithEvents _optGramConvert_0 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Uses the legacy MainMenu type, so menu items are MenuItem objects rather than ToolStrip
    ''' items.
    ''' </summary>
    Public MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents UEC As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents grpXRayShield As System.Windows.Forms.GroupBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents grpXrayShielding As System.Windows.Forms.GroupBox
    Friend WithEvents chkAddXRayShielding2 As System.Windows.Forms.CheckBox
    Friend WithEvents grpTubeOutput As System.Windows.Forms.GroupBox
    Friend WithEvents txtStatEff As System.Windows.Forms.TextBox
    Friend WithEvents txtStatSampTime As System.Windows.Forms.TextBox
    Friend WithEvents txtStatBkgTime As System.Windows.Forms.TextBox
    Friend WithEvents txtStatBkg As System.Windows.Forms.TextBox
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents txtScanProbeArea As System.Windows.Forms.TextBox
    Friend WithEvents txtScanEff As System.Windows.Forms.TextBox
    Friend WithEvents txtScanDetSpeed As System.Windows.Forms.TextBox
    Friend WithEvents txtScanDetWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtScanBkg As System.Windows.Forms.TextBox
    Friend WithEvents txtGammaID As System.Windows.Forms.TextBox
    Friend WithEvents mnuIcy As System.Windows.Forms.MenuItem

#Region "Upgrade Support "
    ''' <summary>
    ''' The first frmRad created becomes the default instance, as in frmCalculations.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' The default instance is claimed only once, and only while the shared field is still
        ' Nothing, so later constructions leave it unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            ' When the shared initializing flag is set, this instance becomes the default
            ' unconditionally, without the entry-point check below.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Assembly.EntryPoint is Nothing for an assembly with no entry point, so reading
                ' DeclaringType can throw; the empty Catch turns that into no default instance
                ' rather than a failed construction.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        ' Only reached when the program's entry point is declared in this very
                        ' type.
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not when called from
        ' the finalizer with Disposing False.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base class always runs its own cleanup, whether or not components existed.
        MyBase.Dispose(Disposing)
    End Sub
    ''' <summary>
    ''' Shared, so one default instance exists for the whole application regardless of how many
    ''' frmRad objects are created.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As frmRad
    ''' <summary>
    ''' Starts False as a Boolean field; while it is True, the constructor assigns the new instance
    ''' as default without checking the entry point.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean
#End Region
#End Region

    ''' <summary>
    ''' A public reference to a frmFormat2 form; like every object field here it stays Nothing until
    ''' some code assigns it.
    ''' </summary>
    Public fFormat As frmFormat2

#Region "Common declarations"
#Region "Module Characteristics"
    'Module Abstract:
    '   Performs radiation dose rate calculations; see help file
#End Region

#Region "variables for decay routine"
    ''' <summary>
    ''' Decay routine input and output values, kept as fields so they survive between the handlers
    ''' that set and read them.
    ''' </summary>
    Private dInput As Double
    Private dOutput As Double
#End Region

#Region "Global to Rad"

    'used in the decay routine
    Private dOldHlife As Double
    'global for decay routine
    Private dHLife As Double
    ''' <summary>
    ''' Declared with Dim, which at class level is private just like the Private fields around it.
    ''' </summary>
    Dim dblHalfLife As Double
    Private dOrigAct As Double
    Private dNewAct As Double
    ''' <summary>
    ''' Date fields start at the default Date value until assigned, so date arithmetic on them
    ''' before assignment uses that default.
    ''' </summary>
    Private dOrigDate As Date
    Private dCalcDate As Date
    Private dTimeConvert As Double
    Private dTimePassed As Double
    'global variables for gram to pCi calculations
    Private dGramEnter1 As Double
    Private dGramEnter2 As Double
    Private dGramEnter3 As Double
    Private dGramEnter4 As Double
    Private dGramEnter5 As Double
    Private dGramPuAnswer1 As Double
    Private dGramPuAnswer2 As Double
    Private dGramPuAnswer3 As Double
    Private dGramPuAnswer4 As Double
    Private dGramPuAnswer5 As Double
    Private dGramUAnswer1 As Double
    Private dGramUAnswer2 As Double
    Private dGramUAnswer3 As Double
    Private dGramUAnswer4 As Double
    Private dGramUAnswer5 As Double
    Private dUTotal As Double
    Private dPuTotal As Double
    Private dGramUnitConverter1 As Double
    Private dGramUnitConverter2 As Double
    Private dGramUnitConverter3 As Double
    Private dGramUnitConverter4 As Double
    Private dGramUnitConverter5 As Double
    Private dGramIsoConverter1 As Double
    Private dGramIsoConverter2 As Double
    Private dGramIsoConverter3 As Double
    Private dGramIsoConverter4 As Double
    Private dGramIsoConverter5 As Double
    'used in activity to exposure rate calcs
    Dim dblDistance As Double
    Dim dblActivityConversion As Double
    Dim dblDoseRateConversion As Double
    Dim dblAnswer As Double
    Dim dblActivity As Double
    Dim dblDoseRate As Double
    Dim dblEnergy As Double
    Dim strDistance As String
    Dim strActivityUnits As String
    Dim strDoseRateUnits As String
    Dim strIsotopeSelect As String
    'used in inverse square law calc
    Dim dblDistance1 As Double
    Dim dblDistance2 As Double
    Dim dblAnswerisq As Double
    Dim dblDoseRate1 As Double
    Dim dblDoseRate2 As Double
    Dim strLabel1 As String
    'used in shielding calcs
    Dim dblShieldThickness As Double
    Dim dblShieldThicknessLoop As Double
    Dim dblThicknessFactor As Double
    Dim dblThicknessError As Double
    Dim dblDistanceFactor As Double
    Dim dblDistanceError As Double
    Dim strLabel2 As String
    ''' <summary>
    ''' dblSF1 to dblSF34 are 34 separate fields, each with a matching dblBF field of the same
    ''' number, rather than arrays.
    ''' </summary>
    Dim dblShieldFactor As Double
    Dim dblSF1 As Double
    Dim dblSF2 As Double
    Dim dblSF3 As Double
    Dim dblSF4 As Double
    Dim dblSF5 As Double
    Dim dblSF6 As Double
    Dim dblSF7 As Double
    Dim dblSF8 As Double
    Dim dblSF9 As Double
    Dim dblSF10 As Double
    Dim dblSF11 As Double
    Dim dblSF12 As Double
    Dim dblSF13 As Double
    Dim dblSF14 As Double
    Dim dblSF15 As Double
    Dim dblSF16 As Double
    Dim dblSF17 As Double
    Dim dblSF18 As Double
    Dim dblSF19 As Double
    Dim dblSF20 As Double
    Dim dblSF21 As Double
    Dim dblSF22 As Double
    Dim dblSF23 As Double
    Dim dblSF24 As Double
    Dim dblSF25 As Double
    Dim dblSF26 As Double
    Dim dblSF27 As Double
    Dim dblSF28 As Double
    Dim dblSF29 As Double
    Dim dblSF30 As Double
    Dim dblSF31 As Double
    Dim dblSF32 As Double
    Dim dblSF33 As Double
    Dim dblSF34 As Double
    Dim dblBF1 As Double
    Dim dblBF2 As Double
    Dim dblBF3 As Double
    Dim dblBF4 As Double
    Dim dblBF5 As Double
    Dim dblBF6 As Double
    Dim dblBF7 As Double
    Dim dblBF8 As Double
    Dim dblBF9 As Double
    Dim dblBF10 As Double
    Dim dblBF11 As Double
    Dim dblBF12 As Double
    Dim dblBF13 As Double
    Dim dblBF14 As Double
    Dim dblBF15 As Double
    Dim dblBF16 As Double
    Dim dblBF17 As Double
    Dim dblBF18 As Double
    Dim dblBF19 As Double
    Dim dblBF20 As Double
    Dim dblBF21 As Double
    Dim dblBF22 As Double
    Dim dblBF23 As Double
    Dim dblBF24 As Double
    Dim dblBF25 As Double
    Dim dblBF26 As Double
    Dim dblBF27 As Double
    Dim dblBF28 As Double
    Dim dblBF29 As Double
    Dim dblBF30 As Double
    Dim dblBF31 As Double
    Dim dblBF32 As Double
    Dim dblBF33 As Double
    Dim dblBF34 As Double
    Dim intShieldMaterialHolder As Integer
    Dim intShieldThicknessUnitsHolder As Integer
    Dim strShieldThicknessHolder As String
    ''' <summary>
    ''' Integer flags default to zero until a routine sets them.
    ''' </summary>
    Dim intBuildupFlag As Integer
    Dim intDistanceErrorFlag As Integer
    'beta variables
    Dim dblBetaAnswer As Double
    Dim dblBetaFinalAnswer As Double
    Dim dblBetaAnswer1 As Double
    Dim dblBetaAnswer2 As Double
    Dim dblBetaAnswer3 As Double
    Dim dblBetaAnswer4 As Double
    Dim dblBetaFlux As Double
    Dim dblBetaAvgEnergy As Double
    Dim dblBetaAvgEnergy1 As Double
    Dim dblBetaAvgEnergy2 As Double
    Dim dblBetaAvgEnergy3 As Double
    Dim dblBetaAvgEnergy4 As Double
    Dim dblBetaMaxEnergy As Double
    Dim dblBetaMaxEnergy1 As Double
    Dim dblBetaMaxEnergy2 As Double
    Dim dblBetaMaxEnergy3 As Double
    Dim dblBetaMaxEnergy4 As Double
    Dim dblBetaMuen As Double
    Dim dblBetaMuen1 As Double
    Dim dblBetaMuen2 As Double
    Dim dblBetaMuen3 As Double
    Dim dblBetaMuen4 As Double
    Dim dblBetaDistance As Double
    Dim dblBetaDistanceCF As Double
    Dim dblBetaActivity As Double
    Dim dblBetaActivityCF As Double
    Dim dblBetaDoseRate As Double
    Dim dblBetaDoseRateCF As Double
    Dim dblBetaBackScatterCF As Double
    Dim dblBetaRJFactor As Double
    Dim dblBetaDoseRateFluxFactor As Double
    ''' <summary>
    ''' The only string among the beta fields; like all string fields here it is Nothing until
    ''' assigned.
    ''' </summary>
    Dim strBetaPlaneArea As String
    'uranium enrichment
    Dim dblU234 As Double
    Dim dblU238 As Double
    Dim dblEnrichmentAnswer As Double
    Dim dblU234Error As Double
    Dim dblU238Error As Double
    Dim dblErrorAnswer1 As Double
    Dim dblErrorAnswer2 As Double
    Dim dblErrorMinus As Double
    Dim dblErrorPlus As Double
    Dim dblErrorMinus2 As Double
    Dim dblErrorPlus2 As Double
    Dim dblRatioAnswer1 As Double
    Dim dblRatioAnswer2 As Double
    Dim dblRatio2 As Double
    Dim dblEnrichmentEntry As Double
    Dim dblMassU234 As Double
    Dim dblMassU235 As Double
    Dim dblMassU238 As Double
    Dim dblMassTU As Double
    Dim dblMassFractionU234 As Double
    Dim dblMassFractionU235 As Double
    Dim dblMassFractionU238 As Double
    Dim dblMassFractionTU As Double
    Dim dblActU234 As Double
    Dim dblActU235 As Double
    Dim dblActU238 As Double
    Dim dblActTotal As Double
    Dim dblActTU As Double
    Dim dblActFractionU234 As Double
    Dim dblActFractionU235 As Double
    Dim dblActFractionU238 As Double
    Dim dblActFractionTU As Double
    Dim dblActRatioU234 As Double
    Dim dblActRatioU235 As Double
    Dim dblActConcU234 As Double
    Dim dblActConcU235 As Double
    Dim dblActConcU238 As Double
    Dim dblActConcTU As Double
    Dim dblConcentration As Double
    Dim dblMassConcU234 As Double
    Dim dblMassConcU235 As Double
    Dim dblMassConcU238 As Double
    Dim dblMassConcTU As Double
    Dim dblSAU234 As Double
    Dim dblSAU235 As Double
    Dim dblSAU238 As Double
    Dim dblPPMU As Double
    ''' <summary>
    ''' General unit converter and density for the enrichment calculations, shared across those
    ''' routines.
    ''' </summary>
    Dim dblUnitsConverter As Double
    Dim dblDensity As Double
#End Region
    ''' <summary>
    ''' Public references to the About, Calculations, Disclaimer and Reference forms, each Nothing
    ''' until created and assigned.
    ''' </summary>
    Public frmAbt As frmAbout
    Public frmCalc As frmCalculations
    Public frmDisc As frmDisclaimer
    Public frmRef As frmReference

    '----------------- Added for enrichment CALCULATOR routine
    Public dblCalcNumber As Double
    ''' <summary>
    ''' Declared as arrays without a size, so they are Nothing until an array is assigned; indexing
    ''' before then throws.
    ''' </summary>
    Public dblEnrichment As Double()
    Public dblRatio As Double()
    Public dblEnrichmentFound As Double
    ''' <summary>
    ''' Short indexes, so values are limited to the 16-bit signed range.
    ''' </summary>
    Public intIndex1 As Short
    Public intIndex2 As Short
    Public dblCounter As Double
    Public dblRatioTest As Double
    Public dblCalcError As Double
    Public dblU234PlusMinus As Double
    Public dblU238PlusMinus As Double
    Public dblU234toU238ratio As Double
    Public dblTotalError As Double
    Public dblPredRatio As Double
    Public dblEnteredEnrichment As Double
    Public dblRatio3 As Double
    '--------------End Added for ENRICHMENT CALCULATOR Enrichment routine

    Public dblMicrogramsPerLiter As Double
#Region "Bremstrahlung variables"

    ''' <summary>
    ''' Bremsstrahlung fields mirror the exposure rate set and add separate beta and x-ray shield
    ''' thicknesses, shield factors and buildup factors.
    ''' </summary>
    Private dblBremDistance As Double
    Private dblBremActivityConversion As Double
    Private dblBremDoseRateConversion As Double

    Private dblBremAnswer As Double
    Private dblBremBetaActivity As Double
    Private dblBremDoseRate As Double
    Private dblBremBetaEnergy As Double
    Private dblBremXRayEnergy As Double
    Private dblBremXRayFraction As Double

    Private strBremDistance As String
    Private strBremActivityUnits As String
    Private strBremDoseRateUnits As String
    Private strBremIsotopeSelect As String

    Private dblBremDistance1 As Double
    Private dblBremDistance2 As Double
    Private dblBremAnswerisq As Double
    Private dblBremDoseRate1 As Double
    Private dblBremDoseRate2 As Double
    Private strBremLabel1 As String

    Private dblBremBetaShieldThickness As Double
    Private dblBremXRayShieldThickness As Double
    Private dblBremBetaShieldThicknessLoop As Double
    Private dblBremXRayThicknessFactor As Double
    Private dblBremBetaThicknessFactor As Double
    Private dblBremThicknessError As Double
    Private dblBremDistanceFactor As Double
    Private dblBremDistanceError As Double
    Private strBremLabel2 As String
    Private dblBremShieldFactor As Double
    Private dblBremSFB As Double
    Private dblBremSFX As Double
    Private dblBremBFB As Double
    Private dblBremBFX As Double


#End Region

#Region "X-Ray Variables"
    ''' <summary>
    ''' X-ray fields hold distance and dose-rate conversions, tube output values, current, and
    ''' voltage in both kV and MeV forms.
    ''' </summary>
    Private dblXrayDistance As Double
    Private dblXrayDistanceConversion As Double
    Private dblXrayDoseRateConversion As Double

    Private dblTubeDistanceConversion As Double
    Private dblTubeDoseRateConversion As Double
    Private dblTubeDoseRate As Double
    Private dblTubeDistance As Double

    Private dblXrayAnswer As Double
    Private dblXrayCurrent As Double
    Private dblXrayVoltageKV As Double
    Private dblXrayVoltageMEV As Double

    Private strXrayDistance As String
    Private strXrayDoseRateUnits As String

    Private dblXrayDistance1 As Double
    Private dblXrayDistance2 As Double
    Private dblXrayAnswerisq As Double
    Private dblXrayDoseRate1 As Double
    Private dblXrayDoseRate2 As Double
    Private strXrayLabel1 As String

    ''' <summary>
    ''' X-ray shielding state, including the last thickness units and text, plus two error flags
    ''' that start at zero.
    ''' </summary>
    Private dblXrayShieldThickness As Double
    Private dblXrayShieldThicknessLoop As Double
    Private dblXrayThicknessConversion As Double
    Private dblXraySF As Double
    Private dblXrayBF As Double
    Private intXrayShieldThicknessUnitsHolder As Integer
    Private strXrayShieldThicknessHolder As String
    Private intXrayBuildupErrorFlag As Integer
    Private intXrayErrorFlag As Integer

    Private strVoltageText As String 'variable used to tell if Voltage units are kV or MeV

    ''' <summary>
    ''' Kept separate from the other x-ray shielding factors.
    ''' </summary>
    Private dblxrayairattenuation As Double
#End Region
#Region "ALARA Variables"
    ''' <summary>
    ''' ALARA error flag; zero until a routine sets it.
    ''' </summary>
    Private intAlaraErrorFlag As Integer

    ''' <summary>
    ''' Each ALARA input has its own conversion factor field, so known and input distances or dose
    ''' rates can be in different units.
    ''' </summary>
    Private dblAlaraKnownDistanceCF As Double
    Private dblAlaraKnownDoseRateCF As Double
    Private dblAlaraInputDistanceCF As Double
    Private dblAlaraInputDoseRateCF As Double
    Private dblAlaraInputDoseCF As Double
    Private dblAlaraStayTimeCF As Double
    Private dblAlaraShieldFactor As Double
    Private dblKnownDistance As Double
    Private dblKnownDoseRate As Double
    Private dblWorkDistance As Double
    Private dblDoseLimit As Double
    Private dblDoseReceived As Double
    Private dblWorkDoseRate As Double
    Private dblStayTime As Double
    Private dblAlaraShieldThickness As Double
    Private dblAlaraThicknessCF As Double
    ''' <summary>
    ''' In VB.NET a single As clause at the end of a declaration list types every name in it, so all
    ''' 34 dblDRF fields are Double.
    ''' </summary>
    Private dblDRF1, dblDRF2, dblDRF3, dblDRF4, dblDRF5, dblDRF6, dblDRF7 As Double
    Private dblDRF8, dblDRF9, dblDRF10, dblDRF11, dblDRF12, dblDRF13, dblDRF14 As Double
    Private dblDRF15, dblDRF16, dblDRF17, dblDRF18, dblDRF19, dblDRF20, dblDRF21 As Double
    Private dblDRF22, dblDRF23, dblDRF24, dblDRF25, dblDRF26, dblDRF27, dblDRF28 As Double
    Private dblDRF29, dblDRF30, dblDRF31, dblDRF32, dblDRF33, dblDRF34 As Double
    ''' <summary>
    ''' Holds a sum kept apart from the 34 numbered dblDRF fields.
    ''' </summary>
    Private dblDRFSum As Double

#End Region 'Alara Variables
#Region "Statistics Variables"

    ''' <summary>
    ''' Counting statistics inputs (background, times, efficiency, sample units) with derived Lc,
    ''' LLD and MDC values and their conversion factors.
    ''' </summary>
    Private dblStatBkg As Double
    Private dblStatBkgTime As Double
    Private dblStatSampTime As Double
    Private dblStatEff As Double
    Private dblStatSampUnits As Double
    Private dblStatYFactor As Double
    Private dblStatLc As Double
    Private dblStatLLDcpm As Double
    Private dblStatLLDCounts As Double
    Private dblStatMDC As Double
    Private dblStatActivityCF As Double
    Private dblStatSampUnitsCF As Double
    ''' <summary>
    ''' Confidence factor used alongside the statistics results; the error flag starts at zero.
    ''' </summary>
    Private dblStatConfidenceFactor As Double
    Private intStatErrorFlag As Integer

#End Region
#Region "Scan MDC Variables"
    ''' <summary>
    ''' Scan MDC inputs: background, detector width and speed, time interval, efficiency and probe
    ''' area, with the derived values and conversion factors.
    ''' </summary>
    Private dblScanBkg As Double
    Private dblScanDetWidth As Double
    Private dblScanDetSpeed As Double
    Private dblScanTimeInterval As Double
    Private dblScanEff As Double
    Private dblScanProbeArea As Double
    Private dblScanLLDcpm As Double
    Private dblScanMDC As Double
    Private dblScanActivityCF As Double
    Private dblScanAreaCF As Double
    Private intScanErrorFlag As Integer
#End Region
#Region "Decay Excel Variables"

    ''' <summary>
    ''' Excel resolves to Microsoft.Office.Interop.Excel through the import, so these are COM
    ''' interop references held across calls.
    ''' </summary>
    Dim objAppDecay As Excel.Application
    Dim objWbookDecay As Excel.Workbook
    Dim objWsheetDecay As Excel.Worksheet
    ''' <summary>
    ''' Row counter kept as a field, so its value carries over from one use to the next.
    ''' </summary>
    Dim intDecayRowCount As Integer
    ''' <summary>
    ''' Row and column counters of the loops that format the header rows.
    ''' </summary>
    Dim intDecayRow As Integer
    Dim intDecayCol As Integer

#End Region
#Region "Gamma Excel Variables"
    ''' <summary>
    ''' Gamma export Excel objects and row counter, kept apart from the decay set so each export has
    ''' its own references.
    ''' </summary>
    Dim objAppGamma As Excel.Application
    Dim objWbookGamma As Excel.Workbook
    Dim objWsheetGamma As Excel.Worksheet
    Dim intGammaRowCount As Integer

#End Region
#Region "Bremm Excel Variables"

    ''' <summary>
    ''' Bremsstrahlung export Excel objects and row counter.
    ''' </summary>
    Dim objAppBrem As Excel.Application
    Dim objWbookBrem As Excel.Workbook
    Dim objWsheetBrem As Excel.Worksheet
    Dim intBremRowCount As Integer

#End Region
#Region "Beta Excel Variables"
    ''' <summary>
    ''' Beta export Excel objects and row counter.
    ''' </summary>
    Dim objAppBeta As Excel.Application
    Dim objWbookBeta As Excel.Workbook
    Dim objWsheetBeta As Excel.Worksheet
    Dim intBetaRowCount As Integer

#End Region

#Region "Time To Decay Variables"
    ''' <summary>
    ''' Time-to-decay result field.
    ''' </summary>
    Dim dblOutputTD As Double

    ''' <summary>
    ''' Original and desired activity with their half-life; the two TimeConvert fields hold separate
    ''' factors for the half-life units and the output units.
    ''' </summary>
    Dim dblTimeToDecayTD As Double
    Dim dblOrigActTD As Double
    Dim dblDesActTD As Double
    Dim dblHLifeTDTimeConvertTD As Double
    Dim dblOutputTimeConvertTD As Double
    Dim dblHLifeTD As Double
#End Region
#End Region
End Class
