Option Strict Off
Option Explicit On
Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Start-up"
    ''' <summary>
    ''' Creates the forms that the code reaches through fields, sizes the enrichment tables and
    ''' fills the lists that the tabs read, selecting the defaults that their labels assume.
    ''' </summary>
    Private Sub frmRad_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        fFormat = New frmFormat2
        frmCalc = New frmCalculations
        frmDisc = New frmDisclaimer
        frmRef = New frmReference
        ReDim dblEnrichment(9999)
        ReDim dblRatio(9999)

        'CONVERSIONS
        lstInputActivity.Items.AddRange(New Object() {"becquerels", "curies", "dpm", "dps", "gigabecquerels", "kilobecquerels", "kilocuries", "megabecquerels", "microcuries", "millicuries", "nanocuries", "picocuries", "terrabecquerels"})
        lstOutputActivity.Items.AddRange(New Object() {"becquerels", "curies", "dpm", "dps", "gigabecquerels", "kilobecquerels", "kilocuries", "megabecquerels", "microcuries", "millicuries", "nanocuries", "picocuries", "terrabecquerels"})
        lstInputDose.Items.AddRange(New Object() {"kilosieverts", "microrems", "microsieverts", "millirems", "millisieverts", "nanosieverts", "rems", "sieverts"})
        lstOutputDose.Items.AddRange(New Object() {"kilosieverts", "microrems", "microsieverts", "millirems", "millisieverts", "nanosieverts", "rems", "sieverts"})
        lstInputAbsorbed.Items.AddRange(New Object() {"grays", "micrograys", "microrads", "milligrays", "millirads", "nanograys", "rads"})
        lstOutputAbsorbed.Items.AddRange(New Object() {"grays", "micrograys", "microrads", "milligrays", "millirads", "nanograys", "rads"})
        lstInputMisc.Items.AddRange(New Object() {"picocuries/gram", "becquerels/kilogram", "microcuries/milliliter", "picocuries/liter", "dpm/100 square centimeters", "becquerels/square centimeter", "mR/hr @ 5 centimeters (point)", "mR/hr @ 1 meter (point)", "mR/hr @ 2 meters (point)"})

        'U & PU GRAMS
        cboGramUnits.Items.AddRange(New Object() {"pCi", "nCi", "uCi", "mCi", "Ci", "kCi"})
        cboGramUnits.SelectedIndex = 0
        optGroup_CheckedChanged(_optGroup_0, New System.EventArgs())

        'URANIUM ENRICHMENT
        cboUnitsEnr.Items.AddRange(New Object() {"pCi/L", "Bq/L", "pCi/g", "Bq/kg"})
        cboUnitsEnr.SelectedIndex = 2

        'MDC/MDA
        cboStatInstrument.Items.AddRange(New Object() {"Scaler", "Frisker"})
        cboStatConf.Items.AddRange(New Object() {"90%", "95%", "97.5%", "99%"})
        cboStatActivityUnits.Items.AddRange(New Object() {"dpm", "Bq", "pCi", "uCi"})
        cboStatYFactor.Items.AddRange(New Object() {"None", "Surface Correction"})
        cboStatConf.SelectedIndex = 1
        cboStatActivityUnits.SelectedIndex = 0
        cboStatYFactor.SelectedIndex = 0
        cboStatInstrument.SelectedIndex = 0

        'GAMMA
        cboIsotopeSelect.Items.AddRange(New Object() {"C-11", "N-13", "N-16", "O-15", "F-18", "Na-22", "Na-24", "Ar-41", "K-40", "K-42", "Cr-51", "Mn-54", _
            "Fe-59", "Co-57", "Co-58", "Co-60", "Cu-64", "Zn-65", "Ga-67", "Se-75", "K-81m", "Kr-85", "Kr-85m", "Kr-87", _
            "Kr-88", "Kr-89", "Rb-81", "Rb-82", "Rb-83", "Sr-89", "Sr-92", "Y-88", "Zr-89", "Zr-95", "Nb-94", "Nb-95", _
            "Mo-99", "Tc-99m", "Ru-103", "Pd-103", "Ag-108m", "Ag-110m", "Cd-109", "In-111", "Sb-122", "Sb-124", "Sb-125", "Te-123m", _
            "Te-127", "Te-129", "Te-132", "I-123", "I-124", "I-125", "I-129", "I-131", "Xe-131m", "Xe-133", "Xe-133m", "Xe-135", _
            "Xe-135m", "Cs-131", "Cs-134", "Cs-137", "Ba-131", "Ba-133", "Ba-137m", "Ba-140", "La-140", "Ce-141", "Ce-144", "Pr-144", _
            "Pm-147", "Eu-152", "Eu-154", "Eu-155", "Sm-153", "Dy-165", "Ho-166", "Yb-169", "Lu-177", "Re-188", "W-187", "Ir-192", _
            "Tl-201", "Pb-210", "Bi-210m", "Bi-213", "Ra-223", "Ra-224", "Ra-226", "Th-228", "Th-230", "Th-232", "Pa-233", "U-232", _
            "U-235", "U-236", "U-238", "Np-237", "Pu-239", "Am-241", "Cm-243"})
        cboDistanceUnits.Items.AddRange(New Object() {"Centimeters", "Meters", "Feet", "Inches"})
        cboActivityUnits3.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboDoseRateUnits.Items.AddRange(New Object() {"uR/hr", "mR/hr", "R/hr", "urem/hr", "mrem/hr", "rem/hr", "uSv/hr", "mSv/hr", "Sv/hr"})
        cboDistanceUnits.SelectedIndex = 0
        cboActivityUnits3.SelectedIndex = 2
        cboDoseRateUnits.SelectedIndex = 2

        'INVERSE SQUARE
        cboCalculate.Items.AddRange(New Object() {"Exposure Rate", "Distance"})
        cboCalculate.SelectedIndex = 0
        ChangeLabels()

        'ALARA
        cboAlaraIsotopes.Items.AddRange(New Object() {"C-11", "N-13", "N-16", "O-15", "F-18", "Na-22", "Na-24", "Ar-41", "K-40", "K-42", "Cr-51", "Mn-54", _
            "Fe-59", "Co-57", "Co-58", "Co-60", "Cu-64", "Zn-65", "Ga-67", "Se-75", "K-81m", "Kr-85", "Kr-85m", "Kr-87", _
            "Kr-88", "Kr-89", "Rb-81", "Rb-82", "Rb-83", "Sr-89", "Sr-92", "Y-88", "Zr-89", "Zr-95", "Nb-94", "Nb-95", _
            "Mo-99", "Tc-99m", "Ru-103", "Pd-103", "Ag-108m", "Ag-110m", "Cd-109", "In-111", "Sb-122", "Sb-124", "Sb-125", "Te-123m", _
            "Te-127", "Te-129", "Te-132", "I-123", "I-124", "I-125", "I-129", "I-131", "Xe-131m", "Xe-133", "Xe-133m", "Xe-135", _
            "Xe-135m", "Cs-131", "Cs-134", "Cs-137", "Ba-131", "Ba-133", "Ba-137m", "Ba-140", "La-140", "Ce-141", "Ce-144", "Pr-144", _
            "Pm-147", "Eu-152", "Eu-154", "Eu-155", "Sm-153", "Dy-165", "Ho-166", "Yb-169", "Lu-177", "Re-188", "W-187", "Ir-192", _
            "Tl-201", "Pb-210", "Bi-210m", "Bi-213", "Ra-224", "Ra-226", "Th-228", "Th-230", "Th-232", "Pa-233", "U-232", "U-235", _
            "U-236", "U-238", "Np-237", "Pu-238", "Pu-239", "Am-241", "Cm-243"})
        cboAlaraDoseRateUnits.Items.AddRange(New Object() {"mR/hr", "R/hr", "mrem/hr", "rem/hr", "mSv/hr", "Sv/hr"})
        cboAlaraDistanceUnits.Items.AddRange(New Object() {"Feet", "Meters"})
        cboAlaraTimeUnits.Items.AddRange(New Object() {"Hours", "Minutes"})
        cboAlaraDoseLimitUnits.Items.AddRange(New Object() {"mR", "R", "mrem", "rem", "mSv", "Sv"})
        cboAlaraShieldMaterial.Items.AddRange(New Object() {"Lead", "Lead Blanket", "Concrete", "Water", "Iron", "Tungsten", "Uranium", "Lead Glass", "Aluminum"})
        cboAlaraDoseRateUnits.SelectedIndex = 0
        cboAlaraDistanceUnits.SelectedIndex = 0
        cboAlaraTimeUnits.SelectedIndex = 0
        cboAlaraDoseLimitUnits.SelectedIndex = 0
        cboAlaraShieldMaterial.SelectedIndex = 0
        ChangeAlaraGUI()

        'BETA
        cboBetaIsotopes.Items.AddRange(New Object() {"H-3", "C-14", "P-32", "S-35", "Co-60", "Sr-90", "Y-90", "SrY-90", "Cs-137"})
        cboBetaActivityUnits.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "Bq", "KBq", "MBq", "TBq"})
        cboBetaDistanceUnits.Items.AddRange(New Object() {"Centimeters", "Meters", "Inches", "Feet"})
        cboBetaDoseRateUnits.Items.AddRange(New Object() {"mrad/hr", "rad/hr", "mGy/hr", "Gy/hr"})
        cboBetaSurfaceMaterial.Items.AddRange(New Object() {"None", "Concrete", "Floor Tile", "Iron", "Aluminum", "Plastic", "Wood"})
        cboBetaActivityUnits.SelectedIndex = 2
        cboBetaDistanceUnits.SelectedIndex = 0
        cboBetaDoseRateUnits.SelectedIndex = 0
        cboBetaSurfaceMaterial.SelectedIndex = 0
        optBetaGeometry0_CheckedChanged(optBetaGeometry0, New System.EventArgs())

        'BREMSSTRAHLUNG
        cboBremIsotopes.Items.AddRange(New Object() {"P-32", "S-35", "Sr-90", "Y-90", "SrY-90"})
        cboBremActivityUnits.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboBremXRayDoseRateUnits.Items.AddRange(New Object() {"uR/hr", "mR/hr", "R/hr", "urem/hr", "mrem/hr", "rem/hr", "uSv/hr", "mSv/hr", "Sv/hr"})
        cboBremDistanceUnits.Items.AddRange(New Object() {"Centimeters", "Meters", "Feet", "Inches"})
        cboBetaShieldMaterial.Items.AddRange(New Object() {"Wood", "Polyethylene", "Lead", "Iron", "Aluminum", "Tungsten"})
        cboBetaShieldThicknessUnits.Items.AddRange(New Object() {"Millimeters", "Centimeters", "Inches", "Feet", "Meters"})
        cboXRayShieldThicknessUnits.Items.AddRange(New Object() {"Millimeters", "Centimeters", "Inches", "Feet", "Meters"})
        cboXRayShieldMaterial.Items.AddRange(New Object() {"Lead", "Iron", "Aluminum", "Tungsten", "Polyethylene", "Wood"})
        cboBremActivityUnits.SelectedIndex = 2
        cboBremXRayDoseRateUnits.SelectedIndex = 0
        cboBremDistanceUnits.SelectedIndex = 0
        cboBetaShieldThicknessUnits.SelectedIndex = 0
        cboXRayShieldThicknessUnits.SelectedIndex = 0
    End Sub
#End Region

#Region "Filled by later issues"
    Private Sub AddShieldandBuildup()
        Throw New NotImplementedException("AddShieldandBuildup is filled by the Shielding issue.")
    End Sub

    Private Sub AddAlaraShieldandBuildup()
        Throw New NotImplementedException("AddAlaraShieldandBuildup is filled by the Shielding issue.")
    End Sub

    Private Function InterpolateBetaRJFactor(ByVal Distance As Double) As Double
        Throw New NotImplementedException("InterpolateBetaRJFactor is filled by the Beta issue.")
    End Function

    Private Function InterpolateBremBetaMuen(ByVal Energy As Double) As Double
        Throw New NotImplementedException("InterpolateBremBetaMuen is filled by the Bremsstrahlung issue.")
    End Function

    Private Function InterpolateBremXRayMuen(ByVal Energy As Double) As Double
        Throw New NotImplementedException("InterpolateBremXRayMuen is filled by the Bremsstrahlung issue.")
    End Function

    Private Function InterpolateBremXRayBuildup(ByVal Energy As Double, ByVal MFP As Double) As Double
        Throw New NotImplementedException("InterpolateBremXRayBuildup is filled by the Bremsstrahlung issue.")
    End Function

    Private Sub DecayHalfLifeUnits()
        Throw New NotImplementedException("DecayHalfLifeUnits is filled by the Decay issue.")
    End Sub

    Private Sub DecayHalfLifeUnitsTD()
        Throw New NotImplementedException("DecayHalfLifeUnitsTD is filled by the Decay issue.")
    End Sub
#End Region
End Class
