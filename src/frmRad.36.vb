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

        'ISOTOPE DECAY
        cboElement.Items.AddRange(New Object() {"Actinium (Ac)", "Americium (Am)", "Antimony (Sb)", "Argon (Ar)", "Arsenic (As)", "Astatine (At)", _
            "Barium (Ba)", "Beryllium (Be)", "Bismuth (Bi)", "Bromine (Br)", "Cadmium (Cd)", "Calcium (Ca)", _
            "Californium (Cf)", "Carbon (C)", "Cerium (Ce)", "Cesium (Cs)", "Chlorine (Cl)", "Chromium (Cr)", _
            "Cobalt (Co)", "Copper (Cu)", "Curium (Cm)", "Dysprosium (Dy)", "Erbium (Er)", "Europium (Eu)", _
            "Fluorine (F)", "Gadolinium (Gd)", "Gallium (Ga)", "Germanium (Ge)", "Gold (Au)", "Holmium (Ho)", _
            "Hydrogen (H)", "Indium (In)", "Iodine (I)", "Iridium (Ir)", "Iron (Fe)", "Krypton (Kr)", _
            "Lanthanium (La)", "Lead (Pb)", "Lutetium (Lu)", "Manganese (Mn)", "Molybdenum (Mo)", "Neptunium (Np)", _
            "Nickel (Ni)", "Niobium (Nb)", "Nitrogen (N)", "Osmium (Os)", "Oxygen (O)", "Palladium (Pd)", _
            "Phosphorous (P)", "Plutonium (Pu)", "Polonium (Po)", "Potassium (K)", "Praseodymium (Pr)", "Promethium (Pm)", _
            "Protoactinium (Pa)", "Radium (Ra)", "Radon (Rn)", "Rhenium (Re)", "Rhodium (Rh)", "Rubidium (Rb)", _
            "Ruthenium (Ru)", "Samarium (Sm)", "Scandium (Sc)", "Selenium (Se)", "Silver (Ag)", "Sodium (Na)", _
            "Strontium (Sr)", "Sulfur (S)", "Tantalum (Ta)", "Technectium (Tc)", "Tellurium (Te)", "Terbium (Tb)", _
            "Thallium (Tl)", "Thorium (Th)", "Thullium (Tm)", "Tin (Sn)", "Tungsten (W)", "Uranium (U)", _
            "Xenon (Xe)", "Yittrium (Y)", "Ytterbium (Yb)", "Zinc (Zn)", "Zirconium (Zr)"})
        cboElementTD.Items.AddRange(New Object() {"Actinium (Ac)", "Americium (Am)", "Antimony (Sb)", "Argon (Ar)", "Arsenic (As)", "Astatine (At)", _
            "Barium (Ba)", "Beryllium (Be)", "Bismuth (Bi)", "Bromine (Br)", "Cadmium (Cd)", "Calcium (Ca)", _
            "Californium (Cf)", "Carbon (C)", "Cerium (Ce)", "Cesium (Cs)", "Chlorine (Cl)", "Chromium (Cr)", _
            "Cobalt (Co)", "Copper (Cu)", "Curium (Cm)", "Dysprosium (Dy)", "Erbium (Er)", "Europium (Eu)", _
            "Fluorine (F)", "Gadolinium (Gd)", "Gallium (Ga)", "Germanium (Ge)", "Gold (Au)", "Holmium (Ho)", _
            "Hydrogen (H)", "Indium (In)", "Iodine (I)", "Iridium (Ir)", "Iron (Fe)", "Krypton (Kr)", _
            "Lanthanium (La)", "Lead (Pb)", "Lutetium (Lu)", "Manganese (Mn)", "Molybdenum (Mo)", "Neptunium (Np)", _
            "Nickel (Ni)", "Niobium (Nb)", "Nitrogen (N)", "Osmium (Os)", "Oxygen (O)", "Palladium (Pd)", _
            "Phosphorous (P)", "Plutonium (Pu)", "Polonium (Po)", "Potassium (K)", "Praseodymium (Pr)", "Promethium (Pm)", _
            "Protoactinium (Pa)", "Radium (Ra)", "Radon (Rn)", "Rhenium (Re)", "Rhodium (Rh)", "Rubidium (Rb)", _
            "Ruthenium (Ru)", "Samarium (Sm)", "Scandium (Sc)", "Selenium (Se)", "Silver (Ag)", "Sodium (Na)", _
            "Strontium (Sr)", "Sulfur (S)", "Tantalum (Ta)", "Technectium (Tc)", "Tellurium (Te)", "Terbium (Tb)", _
            "Thallium (Tl)", "Thorium (Th)", "Thullium (Tm)", "Tin (Sn)", "Tungsten (W)", "Uranium (U)", _
            "Xenon (Xe)", "Yittrium (Y)", "Ytterbium (Yb)", "Zinc (Zn)", "Zirconium (Zr)"})
        cboUnits.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboActivityUnits2.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboActivityUnits2TD.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboOutputUnitsTD.Items.AddRange(New Object() {"Years", "Months", "Days", "Hours", "Minutes", "Seconds"})
        cboUnits.SelectedIndex = 1
        cboActivityUnits2.SelectedIndex = 1
        cboActivityUnits2TD.SelectedIndex = 3
        cboOutputUnitsTD.SelectedIndex = 2
        cmdDate.Visible = False
        cmdCompActivity.Visible = False
        cmdDefaultList.Visible = False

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

#Region "Half-lives"
    ''' <summary>
    ''' Half-lives of the isotopes in the decay lists, as "isotope value unit". Source: NUBASE2020
    ''' evaluation of nuclear physics properties (F.G. Kondev et al., Chinese Physics C 45, 030001,
    ''' 2021), as listed by the NNDC NuDat database.
    ''' </summary>
    Private Shared ReadOnly strHalfLives() As String = { _
        "Ac-225 9.920 Days", "Ac-227 21.772 Years", "Ac-228 6.15 Hours", "Ag-108m 438 Years", "Ag-110m 249.78 Days", "Am-241 432.6 Years", _
        "Ar-41 109.61 Minutes", "As-72 26.0 Hours", "As-74 17.77 Days", "At-211 7.214 Hours", "Au-198 2.6941 Days", "Ba-131 11.50 Days", _
        "Ba-133 10.551 Years", "Ba-137m 2.552 Minutes", "Ba-140 12.7527 Days", "Be-7 53.22 Days", "Bi-210 5.012 Days", "Bi-210m 3.04E+06 Years", _
        "Bi-212 60.55 Minutes", "Bi-213 45.61 Minutes", "Bi-214 19.9 Minutes", "Br-75 96.7 Minutes", "Br-77 57.04 Hours", "C-11 20.364 Minutes", _
        "C-14 5700 Years", "Ca-45 162.61 Days", "Cd-109 461.9 Days", "Ce-139 137.641 Days", "Ce-141 32.511 Days", "Ce-144 284.91 Days", _
        "Cf-252 2.645 Years", "Cl-36 3.01E+05 Years", "Cm-242 162.8 Days", "Cm-243 29.1 Years", "Cm-244 18.1 Years", "Co-55 17.53 Hours", _
        "Co-57 271.74 Days", "Co-58 70.86 Days", "Co-60 5.2714 Years", "Cr-51 27.7025 Days", "Cs-130 29.21 Minutes", "Cs-131 9.689 Days", _
        "Cs-134 2.0652 Years", "Cs-137 30.08 Years", "Cu-61 3.339 Hours", "Cu-62 9.67 Minutes", "Cu-64 12.701 Hours", "Cu-67 61.83 Hours", _
        "Dy-165 2.334 Hours", "Er-169 9.392 Days", "Eu-152 13.517 Years", "Eu-154 8.601 Years", "Eu-155 4.753 Years", "F-18 109.77 Minutes", _
        "Fe-55 2.744 Years", "Fe-59 44.495 Days", "Ga-64 2.627 Minutes", "Ga-67 3.2617 Days", "Ga-68 67.71 Minutes", "Gd-153 240.4 Days", _
        "Ge-68 270.93 Days", "H-3 12.32 Years", "Ho-166 26.824 Hours", "I-122 3.63 Minutes", "I-123 13.2235 Hours", "I-124 4.1760 Days", _
        "I-125 59.407 Days", "I-129 1.57E+07 Years", "I-131 8.0252 Days", "I-132 2.295 Hours", "In-111 2.8047 Days", "In-115m 4.486 Hours", _
        "Ir-191m 4.899 Seconds", "Ir-192 73.829 Days", "K-40 1.248E+09 Years", "K-42 12.355 Hours", "Kr-81m 13.10 Seconds", "Kr-85 10.739 Years", _
        "Kr-85m 4.480 Hours", "Kr-87 76.3 Minutes", "Kr-88 2.825 Hours", "Kr-89 3.15 Minutes", "La-140 1.67855 Days", "Lu-177 6.647 Days", _
        "Mn-51 46.2 Minutes", "Mn-52 5.591 Days", "Mn-54 312.20 Days", "Mo-99 65.976 Hours", "N-13 9.965 Minutes", "N-16 7.13 Seconds", _
        "Na-22 2.6018 Years", "Na-24 14.997 Hours", "Nb-94 2.03E+04 Years", "Nb-95 34.991 Days", "Ni-63 101.2 Years", "Np-237 2.144E+06 Years", _
        "O-15 122.24 Seconds", "Os-191 15.4 Days", "Os-194 6.0 Years", "P-32 14.268 Days", "P-33 25.35 Days", "Pa-233 26.975 Days", _
        "Pa-234 6.70 Hours", "Pa-234m 1.159 Minutes", "Pb-203 51.92 Hours", "Pb-210 22.20 Years", "Pb-212 10.64 Hours", "Pb-214 27.06 Minutes", _
        "Pd-103 16.991 Days", "Pd-109 13.7012 Hours", "Pm-147 2.6234 Years", "Po-210 138.376 Days", "Pr-144 17.28 Minutes", "Pu-238 87.7 Years", _
        "Pu-239 24110 Years", "Pu-240 6561 Years", "Pu-241 14.329 Years", "Ra-223 11.43 Days", "Ra-224 3.6319 Days", "Ra-226 1600 Years", _
        "Ra-228 5.75 Years", "Rb-81 4.572 Hours", "Rb-82 1.2575 Minutes", "Rb-83 86.2 Days", "Re-186 3.7183 Days", "Re-188 17.004 Hours", _
        "Rh-105 35.36 Hours", "Rn-220 55.6 Seconds", "Rn-222 3.8235 Days", "Ru-97 2.83 Days", "Ru-103 39.247 Days", "Ru-106 371.8 Days", _
        "S-35 87.37 Days", "Sb-122 2.7238 Days", "Sb-124 60.20 Days", "Sb-125 2.7586 Years", "Sc-46 83.79 Days", "Sc-47 3.3492 Days", _
        "Se-72 8.40 Days", "Se-75 119.78 Days", "Sm-145 340 Days", "Sm-153 46.284 Hours", "Sn-117m 14.00 Days", "Sr-85 64.849 Days", _
        "Sr-89 50.563 Days", "Sr-90 28.79 Years", "Sr-92 2.611 Hours", "Ta-178 9.31 Minutes", "Ta-179 1.82 Years", "Ta-182 114.74 Days", _
        "Tb-149 4.118 Hours", "Tc-96 4.28 Days", "Tc-99 2.111E+05 Years", "Tc-99m 6.0067 Hours", "Te-123m 119.2 Days", "Te-127 9.35 Hours", _
        "Te-129 69.6 Minutes", "Te-132 3.204 Days", "Th-227 18.697 Days", "Th-228 1.9116 Years", "Th-229 7932 Years", "Th-230 7.54E+04 Years", _
        "Th-232 1.40E+10 Years", "Tl-201 3.0421 Days", "Tm-170 128.6 Days", "Tm-171 1.92 Years", "U-232 68.9 Years", "U-233 1.592E+05 Years", _
        "U-234 2.455E+05 Years", "U-235 7.04E+08 Years", "U-236 2.342E+07 Years", "U-238 4.468E+09 Years", "W-187 23.72 Hours", "W-188 69.78 Days", _
        "Xe-127 36.346 Days", "Xe-131m 11.934 Days", "Xe-133 5.2475 Days", "Xe-133m 2.198 Days", "Xe-135 9.14 Hours", "Xe-135m 15.29 Minutes", _
        "Y-88 106.626 Days", "Y-90 64.05 Hours", "Y-91 58.51 Days", "Yb-169 32.018 Days", "Zn-62 9.193 Hours", "Zn-65 243.93 Days", _
        "Zr-89 78.41 Hours", "Zr-95 64.032 Days"}

    ''' <summary>
    ''' The half-life of an isotope in strHalfLives and its unit; 0 and an empty unit when it is not
    ''' listed.
    ''' </summary>
    Private Function LookUpHalfLife(ByVal strIsotope As String, ByRef strUnits As String) As Double
        Dim strParts() As String
        strUnits = ""
        For Each strEntry As String In strHalfLives
            strParts = Split(strEntry, " ")
            If strParts(0) = strIsotope Then
                strUnits = strParts(2)
                Return Val(strParts(1))
            End If
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Shows the default half-life of the isotope in cboIsotopes in txtHLife and its unit in
    ''' lblHLifeUnits. In the half-life mode txtHLife holds the new activity and is left alone.
    ''' </summary>
    Private Sub DecayHalfLifeUnits()
        Dim strUnits As String = ""
        Dim dblHalfLife As Double
        If lblHLife.Text = "Enter New Activity" Then Exit Sub
        dblHalfLife = LookUpHalfLife(cboIsotopes.Text, strUnits)
        If strUnits = "" Then Exit Sub
        txtHLife.Text = CStr(dblHalfLife)
        lblHLifeUnits.Text = strUnits
    End Sub

    ''' <summary>
    ''' The same for the timed-decay tab; a half-life typed for an isotope that is not listed stays.
    ''' </summary>
    Private Sub DecayHalfLifeUnitsTD()
        Dim strUnits As String = ""
        If chkOtherTD.Checked Then Exit Sub
        dblHLifeTD = LookUpHalfLife(cboIsotopesTD.Text, strUnits)
        If strUnits = "" Then Exit Sub
        txtHLifeTD.Text = CStr(dblHLifeTD)
        lblHLifeTD.Text = strUnits
    End Sub
#End Region

#Region "Decay handlers"
    Private Sub cboIsotopes_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboIsotopes.SelectedIndexChanged
        DecayHalfLifeUnits()
        txtNewActivity.Text = ""
    End Sub

    Private Sub cboIsotopes_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboIsotopes.KeyPress, cboActivityUnits2.KeyPress
        eventArgs.Handled = True
    End Sub

    Private Sub cboUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUnits.SelectedIndexChanged
        lblActivityUnits.Text = cboUnits.Text
        lblOutputUnits.Text = cboUnits.Text
    End Sub

    Private Sub cboActivityUnits2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboActivityUnits2.SelectedIndexChanged
        If lblHLife.Text = "Enter New Activity" Then
            lblActivityUnits.Text = cboActivityUnits2.Text
            lblHLifeUnits.Text = cboActivityUnits2.Text
        End If
    End Sub

    Private Sub cboIsotopesTD_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboIsotopesTD.SelectedIndexChanged
        DecayHalfLifeUnitsTD()
        TimeToDecayTD()
    End Sub

    Private Sub cboActivityUnits2TD_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboActivityUnits2TD.SelectedIndexChanged
        lblActivityUnitsOrigTD.Text = cboActivityUnits2TD.Text
        lblActivityUnitsDesTD.Text = cboActivityUnits2TD.Text
        TimeToDecayTD()
    End Sub

    ''' <summary>
    ''' Checks the entries with messages like cmdCalc_Click's, then calculates the time to decay.
    ''' </summary>
    Private Sub cmdCalculateTD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateTD.Click
        If txtOrigActTD.Text = "" Then
            MsgBox("Please enter the original activity.", MsgBoxStyle.Exclamation, "No Data Error")
            txtOrigActTD.Focus()
        ElseIf txtDesActTD.Text = "" Then
            MsgBox("Please enter the desired activity.", MsgBoxStyle.Exclamation, "No Data Error")
            txtDesActTD.Focus()
        ElseIf txtHLifeTD.Text = "" Then
            MsgBox("Please enter a half life.", MsgBoxStyle.Exclamation, "No Data Error")
            txtHLifeTD.Focus()
        ElseIf Not (IsNumeric(txtOrigActTD.Text) And IsNumeric(txtDesActTD.Text) And IsNumeric(txtHLifeTD.Text)) Then
            MsgBox("Please enter numbers only.", MsgBoxStyle.Exclamation, "Entry Error")
        ElseIf CDbl(txtOrigActTD.Text) <= 0 Or CDbl(txtDesActTD.Text) <= 0 Or CDbl(txtHLifeTD.Text) <= 0 Then
            MsgBox("Activities and half life must be greater than zero.", MsgBoxStyle.Critical, "Data Entry Error")
        ElseIf CDbl(txtDesActTD.Text) >= CDbl(txtOrigActTD.Text) Then
            MsgBox("Desired activity must be less than original activity", MsgBoxStyle.Critical, "Data Entry Error")
            txtDesActTD.Focus()
        End If
        TimeToDecayTD()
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


#End Region
End Class
