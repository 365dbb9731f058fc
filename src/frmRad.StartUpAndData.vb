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
        ' fFormat, frmCalc and frmRef are the instances that the Format, calculator and reference
        ' menu handlers open with ShowDialog, and mnuExit_Click closes and disposes fFormat. They
        ' are created once, when the form loads, so those handlers find an object instead of
        ' Nothing.
        fFormat = New frmFormat2
        frmCalc = New frmCalculations
        frmDisc = New frmDisclaimer
        frmRef = New frmReference
        ' ReDim gives each array 10000 elements, indexes 0 to 9999. Any earlier contents are
        ' discarded, because there is no Preserve.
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
        ' The timed-decay tab gets its own copy of the element list, so choosing an element on one
        ' tab does not move the selection on the other.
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
        ' The activity-unit boxes share the same five units but are filled from separate arrays,
        ' so each keeps its own selection.
        cboUnits.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboActivityUnits2.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboActivityUnits2TD.Items.AddRange(New Object() {"uCi", "mCi", "Ci", "MBq", "Bq"})
        cboOutputUnitsTD.Items.AddRange(New Object() {"Years", "Months", "Days", "Hours", "Minutes", "Seconds"})
        ' Setting SelectedIndex raises each box's SelectedIndexChanged handler. Index 1 of
        ' cboUnits is "mCi", and its handler copies that into lblActivityUnits and lblOutputUnits.
        cboUnits.SelectedIndex = 1
        cboActivityUnits2.SelectedIndex = 1
        ' Index 3 is "MBq". Its handler sets both timed-decay activity labels and calls
        ' TimeToDecayTD.
        cboActivityUnits2TD.SelectedIndex = 3
        ' Index 2 of cboOutputUnitsTD is "Days".
        cboOutputUnitsTD.SelectedIndex = 2
        ' These three buttons start hidden.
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
        ' lstOutputMisc_SelectedIndexChanged selects its conversion by comparing these strings
        ' with its Case labels. An item whose text matches no label falls through with no result.
        lstInputMisc.Items.AddRange(New Object() {"picocuries/gram", "becquerels/kilogram", "microcuries/milliliter", "picocuries/liter", "dpm/100 square centimeters", "becquerels/square centimeter", "mR/hr @ 5 centimeters (point)", "mR/hr @ 1 meter (point)", "mR/hr @ 2 meters (point)"})

        'U & PU GRAMS
        cboGramUnits.Items.AddRange(New Object() {"pCi", "nCi", "uCi", "mCi", "Ci", "kCi"})
        ' Index 0 is "pCi". It is selected before the gram handlers run, so cboGramUnits.Text
        ' already holds a unit when any label is built from it.
        cboGramUnits.SelectedIndex = 0
        ' The handler is called directly to fill the five isotope boxes with the uranium list and
        ' pick their defaults. It does anything only if _optGroup_0 is already checked, because it
        ' tests eventSender.Checked late-bound under Option Strict Off.
        optGroup_CheckedChanged(_optGroup_0, New System.EventArgs())

        'URANIUM ENRICHMENT
        cboUnitsEnr.Items.AddRange(New Object() {"pCi/L", "Bq/L", "pCi/g", "Bq/kg"})
        ' Index 2 selects "pCi/g".
        cboUnitsEnr.SelectedIndex = 2

        'MDC/MDA
        cboStatInstrument.Items.AddRange(New Object() {"Scaler", "Frisker"})
        cboStatConf.Items.AddRange(New Object() {"90%", "95%", "97.5%", "99%"})
        cboStatActivityUnits.Items.AddRange(New Object() {"dpm", "Bq", "pCi", "uCi"})
        cboStatYFactor.Items.AddRange(New Object() {"None", "Surface Correction"})
        ' The defaults are "95%" confidence, "dpm" activity units, no Y factor and the "Scaler"
        ' instrument.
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
        ' The defaults are "Centimeters", "Ci" and "R/hr".
        cboDistanceUnits.SelectedIndex = 0
        cboActivityUnits3.SelectedIndex = 2
        cboDoseRateUnits.SelectedIndex = 2
        ' cboShieldThicknessUnits gets no items in this method, so index 0 needs at least one item
        ' to be present by now, or SelectedIndex throws.
        cboShieldThicknessUnits.SelectedIndex = 0

        'INVERSE SQUARE
        cboCalculate.Items.AddRange(New Object() {"Exposure Rate", "Distance"})
        ' "Exposure Rate" is selected before ChangeLabels is called, so that call runs with index
        ' 0 already in place.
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
        ' The ALARA isotope list carries Pu-238 but not Ra-223, the reverse of the gamma list.
        ' That mirrors strAlaraLines against strGammaLines, and SetShieldFactors finds an
        ' isotope's lines by this exact text.
        cboAlaraDoseRateUnits.Items.AddRange(New Object() {"mR/hr", "R/hr", "mrem/hr", "rem/hr", "mSv/hr", "Sv/hr"})
        cboAlaraDistanceUnits.Items.AddRange(New Object() {"Feet", "Meters"})
        cboAlaraTimeUnits.Items.AddRange(New Object() {"Hours", "Minutes"})
        cboAlaraDoseLimitUnits.Items.AddRange(New Object() {"mR", "R", "mrem", "rem", "mSv", "Sv"})
        cboAlaraShieldMaterial.Items.AddRange(New Object() {"Lead", "Lead Blanket", "Concrete", "Water", "Iron", "Tungsten", "Uranium", "Lead Glass", "Aluminum"})
        ' The defaults are "mR/hr", "Feet", "Hours", "mR" and "Lead". ChangeAlaraGUI is called
        ' only after all five are set.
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
        ' Index 2 of the beta activity list is "Ci". The other defaults are centimeters, "mrad/hr"
        ' and no surface material.
        cboBetaActivityUnits.SelectedIndex = 2
        cboBetaDistanceUnits.SelectedIndex = 0
        cboBetaDoseRateUnits.SelectedIndex = 0
        cboBetaSurfaceMaterial.SelectedIndex = 0
        ' The geometry handler is called directly with optBetaGeometry0 as sender, so the
        ' geometry-dependent layout is in place before the first calculation.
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
        ' The defaults are "Ci", "uR/hr", "Centimeters" and "Millimeters" for both shield
        ' thicknesses.
        cboBremActivityUnits.SelectedIndex = 2
        cboBremXRayDoseRateUnits.SelectedIndex = 0
        cboBremDistanceUnits.SelectedIndex = 0
        cboBetaShieldThicknessUnits.SelectedIndex = 0
        cboXRayShieldThicknessUnits.SelectedIndex = 0

        'X-RAY DEVICES
        cboXrayDistanceUnits.Items.AddRange(New Object() {"Centimeters", "Meters", "Feet", "Inches"})
        ' The distance and thickness names in these lists are the ones XrayLengthFactor matches,
        ' and the dose-rate names are the ones XrayDoseRateFactor matches. An item spelled
        ' differently converts with a factor of 0.
        cboTubeDistance.Items.AddRange(New Object() {"Centimeters", "Meters", "Feet", "Inches"})
        cboXrayDoseRateUnits.Items.AddRange(New Object() {"uR/hr", "mR/hr", "R/hr", "urem/hr", "mrem/hr", "rem/hr", "uSv/hr", "mSv/hr", "Sv/hr"})
        cboTubeDose.Items.AddRange(New Object() {"uR/hr", "mR/hr", "R/hr", "urem/hr", "mrem/hr", "rem/hr", "uSv/hr", "mSv/hr", "Sv/hr"})
        cboXRayShieldMaterial2.Items.AddRange(New Object() {"Lead", "Concrete", "Water", "Iron", "Tungsten", "Uranium", "Lead Glass", "Aluminum"})
        cboXRayShieldThicknessUnits2.Items.AddRange(New Object() {"Millimeters", "Centimeters", "Inches", "Feet", "Meters"})
        cboFilter.Items.AddRange(New Object() {"Aluminum", "Copper"})
        ' Each selection below raises its handler, and each handler also clears txtXrayAnswer.
        ' This one sets lblXrayDistance to "cm".
        cboXrayDistanceUnits.SelectedIndex = 0
        cboTubeDistance.SelectedIndex = 0
        ' Index 2 is "R/hr". Its handler copies it into lblXrayAnswer2, and index 2 of cboTubeDose
        ' is "R/hr" as well.
        cboXrayDoseRateUnits.SelectedIndex = 2
        cboTubeDose.SelectedIndex = 2
        cboXRayShieldMaterial2.SelectedIndex = 0
        ' The thickness handler abbreviates "Millimeters" to "mm" in lblXrayShieldThicknessUnits2.
        cboXRayShieldThicknessUnits2.SelectedIndex = 0
        ' Selecting "Aluminum" runs cboFilter_SelectedIndexChanged, which fills cboFilterThickness
        ' with the aluminium thicknesses and selects "2". The table mode therefore starts at 2 mm
        ' of aluminium.
        cboFilter.SelectedIndex = 0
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
        ' Each entry is split on spaces into the isotope, the value and the unit. For example,
        ' "Cs-137 30.08 Years" gives parts "Cs-137", "30.08" and "Years".
        Dim strParts() As String
        ' The unit is cleared first, so callers can treat an empty unit as "not listed" even
        ' though the function also returns 0.
        strUnits = ""
        For Each strEntry As String In strHalfLives
            strParts = Split(strEntry, " ")
            ' The comparison is an exact, case-sensitive string match, so the combo text must have
            ' the same form as the table, such as "Tc-99m".
            If strParts(0) = strIsotope Then
                strUnits = strParts(2)
                ' Val always reads a period as the decimal point and accepts exponents, so
                ' "3.04E+06" becomes 3040000 whatever the regional settings. The first matching
                ' entry wins.
                Return Val(strParts(1))
            End If
        Next
        ' An isotope that is not listed returns 0 and leaves strUnits empty.
        Return 0
    End Function

    ''' <summary>
    ''' Shows the default half-life of the isotope in cboIsotopes in txtHLife and its unit in
    ''' lblHLifeUnits. In the half-life mode txtHLife holds the new activity and is left alone.
    ''' </summary>
    Private Sub DecayHalfLifeUnits()
        Dim strUnits As String = ""
        Dim dblHalfLife As Double
        ' In the new-activity mode txtHLife and lblHLifeUnits hold the activity and its unit, so
        ' writing a half-life there would overwrite what the user entered.
        If lblHLife.Text = "Enter New Activity" Then Exit Sub
        dblHalfLife = LookUpHalfLife(cboIsotopes.Text, strUnits)
        ' An unlisted isotope leaves the box and label as they were, so a half-life the user typed
        ' is not replaced by 0.
        If strUnits = "" Then Exit Sub
        ' CStr prints the Double in full rather than in the table's notation. For example, "K-40
        ' 1.248E+09 Years" shows as 1248000000.
        txtHLife.Text = CStr(dblHalfLife)
        lblHLifeUnits.Text = strUnits
    End Sub

    ''' <summary>
    ''' The same for the timed-decay tab; a half-life typed for an isotope that is not listed stays.
    ''' </summary>
    Private Sub DecayHalfLifeUnitsTD()
        Dim strUnits As String = ""
        ' With chkOtherTD checked, the user supplies the half-life, so the lookup is skipped
        ' entirely.
        If chkOtherTD.Checked Then Exit Sub
        ' The field receives the looked-up value, which is 0 when the isotope is not listed.
        dblHLifeTD = LookUpHalfLife(cboIsotopesTD.Text, strUnits)
        If strUnits = "" Then Exit Sub
        txtHLifeTD.Text = CStr(dblHLifeTD)
        lblHLifeTD.Text = strUnits
    End Sub
#End Region

#Region "Decay handlers"
    Private Sub cboIsotopes_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboIsotopes.SelectedIndexChanged
        ' The half-life is refreshed first. The new-activity box is then emptied, so no result
        ' computed for the previous isotope stays visible.
        DecayHalfLifeUnits()
        txtNewActivity.Text = ""
    End Sub

    Private Sub cboIsotopes_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles cboIsotopes.KeyPress, cboActivityUnits2.KeyPress
        ' Typed characters are discarded for both boxes, so their text comes from the lists. That
        ' keeps the half-life lookup matching its table exactly.
        eventArgs.Handled = True
    End Sub

    Private Sub cboUnits_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboUnits.SelectedIndexChanged
        ' The input and output activity labels both follow cboUnits, because the decay result is
        ' given in the unit the activity was entered in.
        lblActivityUnits.Text = cboUnits.Text
        lblOutputUnits.Text = cboUnits.Text
    End Sub

    Private Sub cboActivityUnits2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboActivityUnits2.SelectedIndexChanged
        ' The activity unit drives these labels only in the new-activity mode, where txtHLife
        ' holds an activity rather than a half-life.
        If lblHLife.Text = "Enter New Activity" Then
            lblActivityUnits.Text = cboActivityUnits2.Text
            lblHLifeUnits.Text = cboActivityUnits2.Text
        End If
    End Sub

    Private Sub cboIsotopesTD_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboIsotopesTD.SelectedIndexChanged
        ' The half-life is updated before TimeToDecayTD runs, so the recalculation uses the new
        ' isotope's value.
        DecayHalfLifeUnitsTD()
        TimeToDecayTD()
    End Sub

    Private Sub cboActivityUnits2TD_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboActivityUnits2TD.SelectedIndexChanged
        ' The original and desired activities share one unit, so both labels take the same text
        ' before the time is recalculated.
        lblActivityUnitsOrigTD.Text = cboActivityUnits2TD.Text
        lblActivityUnitsDesTD.Text = cboActivityUnits2TD.Text
        TimeToDecayTD()
    End Sub

    ''' <summary>
    ''' Checks the entries with messages like cmdCalc_Click's, then calculates the time to decay.
    ''' </summary>
    Private Sub cmdCalculateTD_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalculateTD.Click
        ' Each ElseIf is reached only when every earlier check passed. The first failing check
        ' shows its message and focuses the field concerned where it names one.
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

#Region "Shielding"
    ''' <summary>
    ''' Line energies (MeV) of each isotope of the gamma calculator, in the order of the terms of
    ''' CalculateEnergy (dblSF1, dblSF2, ...), as its formulas give them.
    ''' </summary>
    Private Shared ReadOnly strGammaLines() As String = {"C-11 0.511", "N-13 0.511", "N-16 2.75 6.128 7.117", "O-15 0.511", "F-18 0.511", "Na-22 0.511 1.27454", "Na-24 1.36855 2.7541", "Ar-41 1.2936 1.66", _
        "K-40 1.46075", "K-42 1.5247", "Cr-51 0.32007", "Mn-54 0.83481", "Fe-59 0.14265 0.19234 1.09922 1.4817", "Co-57 0.12207 0.13643", _
        "Co-58 0.511 0.810075", "Co-60 1.17323 1.33251", "Cu-64 0.511 1.34584", "Zn-65 0.511 1.11552", "Ga-67 0.09127 0.09331 0.18458 0.20895 0.30022 0.39353", _
        "Se-75 0.12112 0.136 0.26465 0.27953 0.40065", "K-81m 0.19046", "Kr-85 0.51398", "Kr-85m 0.1151 0.30447", "Kr-87 0.4027 0.8456 2.5545 2.5577", _
        "Kr-88 0.166 0.1963 0.3622 0.8348 1.0001 1.5184 1.5298 2.0298 2.0354 2.19584 2.2318 2.3921", _
        "Kr-89 0.2209 0.35606 0.4975 0.57696 0.5858 0.73839 0.86708 0.90427 1.47276 1.53368 1.6937", _
        "Rb-81 0.19046 0.44615 0.45676 0.51031 0.511 0.56891 0.83474 0.97715 1.04121 1.3681", "Rb-82 0.511 0.77652 1.39514", "Rb-83 0.52014 0.52964 0.55265", _
        "Sr-89 0.9092", "Sr-92 0.24156 0.43049 0.95331 1.14235 1.38393", "Y-88 0.898042 1.86063 2.73409 3.21848", "Zr-89 0.90896 1.65728 1.71306 1.74452", _
        "Zr-95 0.72418 0.75672", "Nb-94 0.7025 0.8711", "Nb-95 0.76582", "Mo-99 0.0405845 0.140511 0.181063 0.366421 0.7395 0.777921", _
        "Tc-99m 0.01835 0.0206 0.14051", "Ru-103 0.49708", "Pd-103 0.0202 0.0227 0.35745 0.49708", _
        "Ag-108m 0.02115 0.02215 0.35745 0.49708 0.4337 0.61437 0.72295", "Ag-110m 0.65775 0.70667 0.76393 0.88467 0.93748 1.38427 1.505", _
        "Cd-109 0.0221 0.02494 0.0255 0.08804", "In-111 0.02315 0.0262 0.17129 0.24535", "Sb-122 0.02504 0.56408 0.69276", _
        "Sb-124 0.60271 0.35484 0.72278 1.69104 2.0912", "Sb-125 0.03546 0.17629 0.427952 0.46351 0.60077 0.60682 0.63615", _
        "Te-123m 0.0272 0.02747 0.031 0.159", "Te-127 0.3603 0.4179", "Te-129 0.02777 0.4595 0.4874", "Te-132 0.0285 0.0323 0.04972 0.22816", _
        "I-123 0.15897 0.52896", _
        "I-124 0.027202 0.027472 0.030944 0.030995 0.031704 0.602729 0.722786 1.32551 1.3761 1.50947 1.69098 2.03823 2.07877 2.09095 2.23224 2.28323 2.74694 2.98764", _
        "I-125 0.035492 0.031 0.027202 0.027472", "I-129 0.02946 0.02978 0.0336 0.03958", "I-131 0.28429 0.36448 0.63697", _
        "Xe-131m 0.02946 0.02978 0.0336 0.16393", "Xe-133 0.03063 0.03097 0.0358 0.081", "Xe-133m 0.02946 0.02978 0.0336 0.2332", "Xe-135 0.24979 0.60818", _
        "Xe-135m 0.02946 0.02978 0.52681", "Cs-131 0.02946 0.02978 0.0336 0.0344", "Cs-134 0.56326 0.56929 0.60466 0.79576 0.80184", "Cs-137 0.03219 0.66162", _
        "Ba-131 0.1238 0.21609 0.37325 0.49628", "Ba-133 0.08101 0.27629 0.30271 0.35586 0.3837", "Ba-137m 0.66162", "Ba-140 0.16264 0.30482 0.42369 0.53738", _
        "La-140 0.328762 0.432493 0.487021 0.751637 0.815772 0.867846 0.91955 0.925189 1.59621 2.5214", "Ce-141 0.0355 0.03603 0.0407 0.14545", _
        "Ce-144 0.03357 0.03603 0.08012 0.13353", "Pr-144 0.03685 0.03736 0.0422 0.078 0.127 0.315 0.46 0.565 0.61 0.645 1.18 1.26 1.37 1.51", "Pm-147 0.1212", _
        "Eu-152 0.12178 0.24467 0.3443 0.7789 0.86739 0.964 1.0858 1.11207 1.40808", _
        "Eu-154 0.1231 0.24804 0.5917 0.7233 0.8506 0.9963 1.0048 1.2748 1.3978 1.5973", "Eu-155 0.04231 0.0487 0.08645 0.10531", "Sm-153 0.06967 0.10318", _
        "Dy-165 0.0947 0.27976 0.36168 0.63342 0.71533", "Ho-166 0.08057 1.3794 1.58189", _
        "Yb-169 0.06312 0.09362 0.10978 0.11819 0.13052 0.17721 0.19796 0.26108 0.30774", "Lu-177 0.11295 0.20837", "Re-188 0.15503 0.47799 0.63299", _
        "W-187 0.06114 0.072 0.13425 0.47957 0.55152 0.61828 0.68574 0.77291", "Ir-192 0.20578 0.29595 0.30844 0.31649 0.46806 0.48454 0.5886 0.6044 0.61245", _
        "Tl-201 0.13534 0.16743", "Pb-210 0.04652", "Bi-210m 0.07287 0.2657 0.3048 0.6498", "Bi-213 0.2982 0.44046 0.80736 1.10016", _
        "Ra-223 0.081069 0.083787 0.094247 0.094868 0.09753 0.122319 0.144235 0.154208 0.269463 0.323871 0.338282 0.455033 0.27123 0.40181 0.404853 0.427088 0.83201 0.072873 0.35106", _
        "Ra-224 0.08107 0.08378 0.241", _
        "Ra-226 0.08107 0.08378 0.0947 0.18599 0.389 0.60931 0.66545 0.76836 0.80617 0.93406 1.12029 1.15519 1.23811 1.28096 1.37767 1.4015 1.40798 1.50919 1.5385 1.66128 1.76449 1.84744 2.11854 0.0532 0.07711 0.24198 0.29521 0.35192 0.78591", _
        "Th-228 0.0844 0.13162 0.16637 0.2159", "Th-230 0.06773 0.1436 0.2535", "Th-232 0.059", _
        "Pa-233 0.075354 0.086814 0.094654 0.098434 0.110421 0.111298 0.114445 0.30034 0.31217 0.34081 0.39862 0.41576", _
        "U-232 0.0844 0.13162 0.16637 0.2159 0.0577 0.269", "U-235 0.14376 0.16335 0.18572 0.20531", "U-236 0.11275", _
        "U-238 0.063 0.09467 0.09844 0.111 0.114 0.9985 0.1313 0.15272 0.22725 0.24922 0.29379 0.3695 0.5695 0.69903 0.7059 0.73339 0.74281 0.78627 0.7961 0.8058 0.8315 0.88324 0.89867 0.925 0.946 0.9803 0.1339 1.7377 0.76638 1.00103 1.5105 1.73733 1.8315", _
        "Np-237 0.08649 0.09229 0.09587 0.108", "Pu-239 0.05162 0.12928 0.37502 0.41369", "Am-241 0.02636 0.05954", _
        "Cm-243 0.099525 0.103734 0.116244 0.117228 0.120539 0.209753 0.228183 0.277599"}

    ''' <summary>
    ''' The same for the ALARA calculator, in the order of the terms of CalculateAlaraSF.
    ''' </summary>
    Private Shared ReadOnly strAlaraLines() As String = {"C-11 0.511", "N-13 0.511", "N-16 2.75 6.128 7.117", "O-15 0.511", "F-18 0.511", "Na-22 0.511 1.27454", "Na-24 1.36855 2.7541", "Ar-41 1.2936 1.66", _
        "K-40 1.46705", "K-42 1.5247", "Cr-51 0.32077", "Mn-54 0.83481", "Fe-59 0.14265 0.19234 1.0922 1.4817", "Co-57 0.12207 0.13643", _
        "Co-58 0.511 0.810075", "Co-60 1.17323 1.33251", "Cu-64 0.511 1.34584", "Zn-65 0.511 1.1152", "Ga-67 0.09127 0.09331 0.18458 0.20895 0.30022 0.39353", _
        "Se-75 0.12112 0.136 0.26465 0.27953 0.40065", "K-81m 0.19046", "Kr-85 0.5138", "Kr-85m 0.1151 0.30477", "Kr-87 0.4027 0.8456 2.5545 2.5577", _
        "Kr-88 0.166 0.1963 0.3622 0.8348 1.0001 1.5184 1.5298 2.0298 2.0354 2.19584 2.2318 2.3921", _
        "Kr-89 0.2209 0.35606 0.4975 0.57696 0.5858 0.73839 0.86708 0.90427 1.47276 1.53368 1.6937", _
        "Rb-81 0.19046 0.44615 0.45676 0.51031 0.511 0.56891 0.83474 0.97715 1.04121 1.3681", "Rb-82 0.511 0.77652 1.39514", "Rb-83 0.52014 0.52964 0.55265", _
        "Sr-89 0.9092", "Sr-92 0.24156 0.43049 0.95331 1.14235 1.38393", "Y-88 0.898042 1.86063 2.73409 3.21848", "Zr-89 0.90896 1.65728 1.71306 1.74452", _
        "Zr-95 0.72418 0.75672", "Nb-94 0.7025 0.8711", "Nb-95 0.76582", "Mo-99 0.0405845 0.140511 0.181063 0.366421 0.7395 0.777921", _
        "Tc-99m 0.01835 0.0206 0.14051", "Ru-103 0.49708", "Pd-103 0.0202 0.0227 0.345 0.49708", _
        "Ag-108m 0.02115 0.02215 0.0239 0.0795 0.4337 0.61437 0.72295", "Ag-110m 0.65775 0.70677 0.76393 0.88467 0.93748 1.38427 1.505", _
        "Cd-109 0.0221 0.02494 0.0255 0.08804", "In-111 0.02315 0.0262 0.17129 0.24535", "Sb-122 0.02504 0.56408 0.69276", _
        "Sb-124 0.60271 0.35484 0.72278 1.69104 2.0912", "Sb-125 0.03546 0.17629 0.427952 0.46351 0.60077 0.60682 0.63615", _
        "Te-123m 0.0272 0.02747 0.031 0.159", "Te-127 0.3603 0.4179", "Te-129 0.02777 0.4595 0.4874", "Te-132 0.0285 0.0323 0.04972 0.22816", _
        "I-123 0.15897 0.52896", _
        "I-124 0.027202 0.027472 0.030944 0.030995 0.031704 0.602729 0.722786 1.32551 1.3761 1.50947 1.69098 2.03823 2.07877 2.09095 2.23224 2.28323 2.74694 2.98764", _
        "I-125 0.035492 0.031 0.027202 0.027472", "I-129 0.02946 0.02978 0.0336 0.03958", "I-131 0.28429 0.36448 0.63697", _
        "Xe-131m 0.02946 0.02978 0.0336 0.16393", "Xe-133 0.03063 0.03097 0.0358 0.081", "Xe-133m 0.02946 0.02978 0.0336 0.2332", "Xe-135 0.24979 0.60818", _
        "Xe-135m 0.02946 0.02978 0.52681", "Cs-131 0.02946 0.02978 0.0336 0.0344", "Cs-134 0.56326 0.56929 0.60466 0.79576 0.80184", "Cs-137 0.66182", _
        "Ba-131 0.1238 0.21609 0.37325 0.49628", "Ba-133 0.08101 0.27629 0.30271 0.35586 0.3837", "Ba-137m 0.66162", "Ba-140 0.16264 0.30482 0.42369 0.53738", _
        "La-140 0.328762 0.432493 0.487021 0.751637 0.815772 0.867846 0.91955 0.925189 1.59621 2.5214", "Ce-141 0.0355 0.03603 0.407 0.14545", _
        "Ce-144 0.03357 0.03603 0.08012 0.13353", "Pr-144 0.03685 0.03736 0.0422 0.078 0.127 0.315 0.46 0.565 0.61 0.645 1.18 1.26 1.37 1.51", "Pm-147 0.1212", _
        "Eu-152 0.12178 0.24467 0.3443 0.7789 0.86739 0.964 1.0858 1.11207 1.40808", _
        "Eu-154 0.1231 0.24804 0.5917 0.7233 0.8506 0.9963 1.0048 1.2748 1.3978 1.5973", "Eu-155 0.04231 0.0487 0.08645 0.10531", "Sm-153 0.06967 0.10318", _
        "Dy-165 0.0947 0.27976 0.36138 0.63342 0.71533", "Ho-166 0.08057 1.3794 1.58189", _
        "Yb-169 0.06312 0.09362 0.10978 0.11819 0.13052 0.17721 0.19796 0.26108 0.30774", "Lu-177 0.11295 0.20837", "Re-188 0.15503 0.47799 0.63299", _
        "W-187 0.06114 0.072 0.13425 0.47957 0.55152 0.61828 0.68574 0.77291", "Ir-192 0.20578 0.29595 0.30844 0.31649 0.46806 0.48454 0.5886 0.6044 0.61245", _
        "Tl-201 0.13534 0.16743", "Pb-210 0.04652", "Bi-210m 0.07287 0.2657 0.3048 0.6498", "Bi-213 0.2982 0.44046 0.80736 1.10016", _
        "Ra-224 0.08107 0.08378 0.241", _
        "Ra-226 0.08107 0.08378 0.0947 0.18599 0.389 0.60931 0.66545 0.76836 0.80617 0.93406 1.12029 1.15519 1.23811 1.28096 1.37767 1.4015 1.40798 1.50919 1.5385 1.66128 1.76449 1.84744 2.11854 0.0532 0.07711 0.24198 0.29521 0.35192 0.78591", _
        "Th-228 0.0844 0.13162 0.16637 0.2159", "Th-230 0.06773 0.1436 0.2535", "Th-232 0.059", _
        "Pa-233 0.075354 0.086814 0.094654 0.098434 0.110421 0.111298 0.114445 0.30034 0.31217 0.34081 0.39862 0.41576", _
        "U-232 0.0844 0.13162 0.16637 0.2159 0.0577 0.269", "U-235 0.14376 0.16335 0.18572 0.20531", "U-236 0.11275", _
        "U-238 0.063 0.09467 0.09844 0.111 0.114 0.9985 0.1313 0.15272 0.22725 0.24922 0.29379 0.3695 0.5695 0.69903 0.7059 0.73339 0.74281 0.78627 0.7961 0.8058 0.8315 0.88324 0.89867 0.925 0.946 0.9803 0.1339 1.7377 0.76638 1.00103 1.5105 1.73733 1.8315", _
        "Np-237 0.08649 0.09229 0.09587 0.108", "Pu-238 0.04345 0.0139", "Pu-239 0.05162 0.12928 0.37502 0.41369", "Am-241 0.02636 0.0595412", _
        "Cm-243 0.099525 0.103734 0.116244 0.117228 0.120539 0.209753 0.228183 0.277599"}

    ''' <summary>
    ''' Shield and buildup factors of the gamma calculator's isotope behind dblShieldThickness cm of
    ''' cboShieldMaterial, with the coefficient that optAttenuation or optMassEnergy chooses.
    ''' </summary>
    Private Sub AddShieldandBuildup()
        ' The gamma calculator passes optMassEnergy.Checked as the energy-absorption switch and
        ' lets chkUseBuildup decide whether buildup factors are computed. The results land in the
        ' shared dblSF and dblBF fields, which CalculateEnergy reads.
        SetShieldFactors(strGammaLines, cboIsotopeSelect.Text, cboShieldMaterial.Text, dblShieldThickness, optMassEnergy.Checked, chkUseBuildup.Checked)
    End Sub

    ''' <summary>
    ''' The same for the ALARA calculator, which has no buildup switch: buildup applies except for
    ''' Lead Glass, which has no buildup table.
    ''' </summary>
    Private Sub AddAlaraShieldandBuildup()
        ' The coefficient choice is fixed at False, so the ALARA factors always use the
        ' attenuation coefficient.
        SetShieldFactors(strAlaraLines, cboAlaraIsotopes.Text, cboAlaraShieldMaterial.Text, dblAlaraShieldThickness, False, cboAlaraShieldMaterial.Text <> "Lead Glass")
    End Sub

    ''' <summary>
    ''' Sets dblSFn = Exp(-mu·t) and dblBFn, the buildup at mu·t mean free paths, for line n of the
    ''' isotope; every factor past its last line is set to 1.
    ''' </summary>
    Private Sub SetShieldFactors(ByVal strLines() As String, ByVal strIsotope As String, ByVal strMaterial As String, ByVal dblThickness As Double, ByVal blnEnergyAbsorption As Boolean, ByVal blnBuildup As Boolean)
        ' The array starts empty, so an isotope missing from the table has Length 0. Every factor
        ' then stays 1, which means no shielding.
        Dim strEnergies() As String = New String() {}
        Dim dblEnergyLine As Double, dblMFP As Double, dblSF As Double, dblBF As Double
        ' The loop does not stop at a match, so if an isotope appeared twice the last entry would
        ' be the one used.
        For Each strEntry As String In strLines
            If Split(strEntry, " ")(0) = strIsotope Then strEnergies = Split(strEntry, " ")
        Next
        ' There are 34 slots. U-238 has the longest list in either table, with 33 lines, so its
        ' slots 1 to 33 are computed and slot 34 stays 1.
        For intLine As Integer = 1 To 34
            ' Both factors are reset to 1 for every slot, so a slot beyond the isotope's lines
            ' becomes a neutral multiplier and keeps no value from a previous isotope.
            dblSF = 1
            dblBF = 1
            ' Index 0 holds the isotope name, so line n is strEnergies(n) and exists only while n
            ' is less than Length. For example, "Cs-137 0.03219 0.66162" has Length 3, so only
            ' slots 1 and 2 are computed.
            If intLine < strEnergies.Length Then
                ' Val reads the period as the decimal point under every culture, so the table
                ' parses the same way on any machine.
                dblEnergyLine = Val(strEnergies(intLine))
                ' The coefficient is taken at this line's energy and multiplied by the thickness
                ' in centimeters, giving mean free paths. For example, 1.2 per cm times 2 cm gives
                ' 2.4, and Exp(-2.4) is about 0.091.
                dblMFP = InterpolateShieldMu(strMaterial, dblEnergyLine, blnEnergyAbsorption) * dblThickness
                dblSF = Math.Exp(-dblMFP)
                ' Buildup uses the same energy and mean free paths as the transmission, so the two
                ' factors describe the same line.
                If blnBuildup Then dblBF = InterpolateBremBetaBuildup(dblEnergyLine, dblMFP, strMaterial)
            End If
            ' The results go into numbered fields instead of an array. Every slot from 1 to 34 is
            ' written on each call.
            Select Case intLine
                Case 1 : dblSF1 = dblSF : dblBF1 = dblBF
                Case 2 : dblSF2 = dblSF : dblBF2 = dblBF
                Case 3 : dblSF3 = dblSF : dblBF3 = dblBF
                Case 4 : dblSF4 = dblSF : dblBF4 = dblBF
                Case 5 : dblSF5 = dblSF : dblBF5 = dblBF
                Case 6 : dblSF6 = dblSF : dblBF6 = dblBF
                Case 7 : dblSF7 = dblSF : dblBF7 = dblBF
                Case 8 : dblSF8 = dblSF : dblBF8 = dblBF
                Case 9 : dblSF9 = dblSF : dblBF9 = dblBF
                Case 10 : dblSF10 = dblSF : dblBF10 = dblBF
                Case 11 : dblSF11 = dblSF : dblBF11 = dblBF
                Case 12 : dblSF12 = dblSF : dblBF12 = dblBF
                Case 13 : dblSF13 = dblSF : dblBF13 = dblBF
                Case 14 : dblSF14 = dblSF : dblBF14 = dblBF
                Case 15 : dblSF15 = dblSF : dblBF15 = dblBF
                Case 16 : dblSF16 = dblSF : dblBF16 = dblBF
                Case 17 : dblSF17 = dblSF : dblBF17 = dblBF
                Case 18 : dblSF18 = dblSF : dblBF18 = dblBF
                Case 19 : dblSF19 = dblSF : dblBF19 = dblBF
                Case 20 : dblSF20 = dblSF : dblBF20 = dblBF
                Case 21 : dblSF21 = dblSF : dblBF21 = dblBF
                Case 22 : dblSF22 = dblSF : dblBF22 = dblBF
                Case 23 : dblSF23 = dblSF : dblBF23 = dblBF
                Case 24 : dblSF24 = dblSF : dblBF24 = dblBF
                Case 25 : dblSF25 = dblSF : dblBF25 = dblBF
                Case 26 : dblSF26 = dblSF : dblBF26 = dblBF
                Case 27 : dblSF27 = dblSF : dblBF27 = dblBF
                Case 28 : dblSF28 = dblSF : dblBF28 = dblBF
                Case 29 : dblSF29 = dblSF : dblBF29 = dblBF
                Case 30 : dblSF30 = dblSF : dblBF30 = dblBF
                Case 31 : dblSF31 = dblSF : dblBF31 = dblBF
                Case 32 : dblSF32 = dblSF : dblBF32 = dblBF
                Case 33 : dblSF33 = dblSF : dblBF33 = dblBF
                Case 34 : dblSF34 = dblSF : dblBF34 = dblBF
            End Select
        Next
    End Sub
#End Region

#Region "Bremsstrahlung shields"
    ''' <summary>
    ''' Linear attenuation coefficient (cm⁻¹) of the beta shield material in cboBetaShieldMaterial at
    ''' Energy (MeV).
    ''' </summary>
    Private Function InterpolateBremBetaMuen(ByVal Energy As Double) As Double
        ' The material is read from the combo box at the time of the call, so the box must already
        ' show the intended material.
        Return InterpolateShieldMu(cboBetaShieldMaterial.Text, Energy)
    End Function

    ''' <summary>
    ''' The same for the X-ray shield material in cboXRayShieldMaterial.
    ''' </summary>
    Private Function InterpolateBremXRayMuen(ByVal Energy As Double) As Double
        ' This works like InterpolateBremBetaMuen, but reads cboXRayShieldMaterial.
        Return InterpolateShieldMu(cboXRayShieldMaterial.Text, Energy)
    End Function

    ''' <summary>
    ''' Buildup factor of the X-ray shield material in cboXRayShieldMaterial, with the contract of
    ''' InterpolateBremBetaBuildup.
    ''' </summary>
    Private Function InterpolateBremXRayBuildup(ByVal Energy As Double, ByVal MFP As Double) As Double
        ' The material is taken from cboXRayShieldMaterial each time the function is called.
        Return InterpolateBremBetaBuildup(Energy, MFP, cboXRayShieldMaterial.Text)
    End Function
#End Region

#Region "X-Ray Devices"
    ''' <summary>
    ''' Tube voltages (kV) of the empirical output table in XrayTubeOutput.
    ''' </summary>
    Private Shared ReadOnly dblXrayTableKV() As Double = {15, 20, 30, 40, 50, 60, 80, 100, 120, 150, 200}

    ''' <summary>
    ''' Output of a constant-potential tungsten-target tube, R per mA·min at 1 m, at the voltage
    ''' dblXrayVoltageKV behind the filter chosen in cboFilter and cboFilterThickness (total
    ''' filtration). The table is computed, not measured: Kramers' thick-target spectrum with the
    ''' conversion efficiency 1E-9·Z·V (Z = 74) spread over 4π, the filter's transmission from the
    ''' NIST XCOM attenuation coefficients (as tabulated by xraylib 4.0) and the NIST mass
    ''' energy-absorption coefficients of air, with 33.97 J/C and 2.58E-4 C/kg per R. At 100 kV
    ''' behind 2 mm of aluminium it gives 1.6 R per mA·min, the order of measured outputs.
    ''' </summary>
    Private Function XrayTubeOutput() As Double
        Dim dblOutput() As Double
        ' The key joins medium and thickness, for example "Aluminum 2". The thickness strings come
        ' from cboFilter_SelectedIndexChanged and must match these Case labels exactly.
        Select Case cboFilter.Text & " " & cboFilterThickness.Text
            Case "Aluminum 0.5"
                ' Every row has 11 values, one for each voltage in dblXrayTableKV and in the same
                ' order. Adding a voltage means adding a value to every row.
                dblOutput = New Double() {0.04058, 0.1704, 0.6097, 1.16, 1.758, 2.389, 3.701, 5.089, 6.536, 8.889, 13.15}
            Case "Aluminum 1"
                dblOutput = New Double() {0.004725, 0.04106, 0.2332, 0.5205, 0.8542, 1.219, 2.003, 2.861, 3.782, 5.326, 8.252}
            Case "Aluminum 1.5"
                dblOutput = New Double() {0.0008244, 0.0141, 0.1205, 0.3071, 0.5376, 0.7971, 1.373, 2.019, 2.73, 3.949, 6.335}
            Case "Aluminum 2"
                ' At 100 kV, index 7 of the voltage table, this row gives 1.566 directly, with no
                ' interpolation between neighbours needed.
                dblOutput = New Double() {0.0001718, 0.00566, 0.07088, 0.2038, 0.3775, 0.5789, 1.038, 1.566, 2.157, 3.191, 5.267}
            Case "Aluminum 2.5"
                dblOutput = New Double() {3.964E-5, 0.002485, 0.04493, 0.1445, 0.2819, 0.4457, 0.828, 1.278, 1.791, 2.701, 4.568}
            Case "Aluminum 3"
                dblOutput = New Double() {9.776E-6, 0.001157, 0.0299, 0.107, 0.2191, 0.3562, 0.6841, 1.078, 1.533, 2.353, 4.066}
            Case "Aluminum 4"
                dblOutput = New Double() {6.761E-7, 0.0002812, 0.01455, 0.0637, 0.1428, 0.2446, 0.4987, 0.8151, 1.191, 1.885, 3.378}
            Case "Copper 0.1"
                dblOutput = New Double() {0.01186, 0.0216, 0.06175, 0.1468, 0.2676, 0.415, 0.7683, 1.194, 1.688, 2.578, 4.443}
            Case "Copper 0.2"
                dblOutput = New Double() {0.0001847, 0.000355, 0.003769, 0.02402, 0.06708, 0.1311, 0.3121, 0.5608, 0.8764, 1.492, 2.897}
            Case "Copper 0.3"
                dblOutput = New Double() {3.883E-6, 7.834E-6, 0.0006184, 0.008223, 0.03046, 0.06914, 0.1936, 0.3812, 0.6335, 1.149, 2.383}
            Case "Copper 0.5"
                dblOutput = New Double() {2.337E-9, 5.204E-9, 3.53E-5, 0.001545, 0.009304, 0.0273, 0.1001, 0.2277, 0.4153, 0.825, 1.871}
            Case "Copper 1"
                dblOutput = New Double() {3.766E-17, 1.156E-16, 7.539E-8, 5.505E-5, 0.001014, 0.005231, 0.03347, 0.1005, 0.2165, 0.5016, 1.309}
            Case Else
                ' A medium and thickness pair with no row gives 0, so the calculated dose rate
                ' becomes 0.
                Return 0
        End Select
        ' cmdXRayCalculate_Click rejects voltages outside 15 to 200 kV before calling this
        ' function, so the interpolation only sees the span the table covers.
        Return InterpolateLogLog(dblXrayVoltageKV, dblXrayTableKV, dblOutput)
    End Function

    ''' <summary>
    ''' R/hr per unit of a dose-rate unit, as ConvertDoseRate uses them.
    ''' </summary>
    Private Function XrayDoseRateFactor(ByVal strUnits As String) As Double
        ' Multiplying a rate in R/hr by the returned factor gives it in strUnits, and dividing
        ' converts back to R/hr. For example, 2 R/hr times 1000 is 2000 mR/hr.
        Select Case strUnits
            Case "uR/hr"
                Return 1000000.0
            Case "mR/hr"
                Return 1000
            Case "R/hr"
                Return 1
            Case "urem/hr"
                ' The rem and sievert factors use the same 877 scale for every prefix. For
                ' example, 2 R/hr gives 1754 mrem/hr, or 17.54 mSv/hr.
                Return 877000
            Case "mrem/hr"
                Return 877
            Case "rem/hr"
                Return 0.877
            Case "uSv/hr"
                Return 8770
            Case "mSv/hr"
                Return 8.77
            Case "Sv/hr"
                Return 0.00877
        End Select
        ' An unrecognised unit returns 0, which turns the final answer into 0.
        Return 0
    End Function

    ''' <summary>
    ''' Centimeters per unit of a distance or thickness unit.
    ''' </summary>
    Private Function XrayLengthFactor(ByVal strUnits As String) As Double
        ' Multiplying a length by the returned factor gives centimeters. For example, 3 Feet gives
        ' 3 × 30.48 = 91.44 cm.
        Select Case strUnits
            Case "Millimeters"
                Return 0.1
            Case "Centimeters"
                Return 1
            Case "Meters"
                Return 100
            Case "Inches"
                Return 2.54
            Case "Feet"
                Return 30.48
        End Select
        ' An unrecognised unit returns 0, which makes the converted length 0.
        Return 0
    End Function

    ''' <summary>
    ''' Dose rate of an X-ray tube at the entered distance: the tube's output per mA at a reference
    ''' distance (the empirical table at 100 cm, or the entered output at its distance) times the
    ''' current and the inverse square of the distance, times the shield's transmission and buildup
    ''' at the maximum photon energy (kV/1000 MeV) when shielding is added.
    ''' </summary>
    Private Sub cmdXRayCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdXRayCalculate.Click
        ' The answer box is cleared first because it doubles as the error channel: each failing
        ' check below writes its message there.
        txtXrayAnswer.Text = ""
        intXrayErrorFlag = 0
        ' Only the fields that the chosen mode uses must be filled in. Or evaluates every part,
        ' but these string comparisons cannot fail.
        If txtEnterCurrent.Text = "" Or txtXrayEnterDistance.Text = "" Or (optXrayCalc0.Checked And txtEnterVoltage.Text = "") Or (optXrayCalc1.Checked And (txtTubeDose.Text = "" Or txtTubeDistance.Text = "" Or txtTubeKV.Text = "")) Then
            txtXrayAnswer.Text = "Incomplete Entry"
        ElseIf Not IsNumeric(txtEnterCurrent.Text) Or Not IsNumeric(txtXrayEnterDistance.Text) Or (optXrayCalc0.Checked And Not IsNumeric(txtEnterVoltage.Text)) Or (optXrayCalc1.Checked And (Not IsNumeric(txtTubeDose.Text) Or Not IsNumeric(txtTubeDistance.Text) Or Not IsNumeric(txtTubeKV.Text))) Then
            txtXrayAnswer.Text = "Invalid Entry"
        ElseIf CDbl(txtXrayEnterDistance.Text) <= 0 Or (optXrayCalc1.Checked AndAlso CDbl(txtTubeDistance.Text) <= 0) Then
            txtXrayAnswer.Text = "Distance <= 0"
        ElseIf chkAddXRayShielding2.Checked AndAlso (Not IsNumeric(txtXrayShieldThickness2.Text) OrElse CDbl(txtXrayShieldThickness2.Text) <= 0) Then
            txtXrayAnswer.Text = "Invalid Thickness"
        End If
        ' A non-empty answer box here means a check failed. The flag is set to 1 and nothing more
        ' is computed.
        If txtXrayAnswer.Text <> "" Then
            intXrayErrorFlag = 1
            Exit Sub
        End If

        ' All distances are converted to centimeters, so the inverse-square ratio below has no
        ' units.
        dblXrayCurrent = CDbl(txtEnterCurrent.Text)
        dblXrayDistanceConversion = XrayLengthFactor(cboXrayDistanceUnits.Text)
        dblXrayDistance = CDbl(txtXrayEnterDistance.Text) * dblXrayDistanceConversion
        ' This factor converts the final R/hr figure into the unit chosen for the answer.
        dblXrayDoseRateConversion = XrayDoseRateFactor(cboXrayDoseRateUnits.Text)
        If optXrayCalc0.Checked Then
            dblXrayVoltageKV = CDbl(txtEnterVoltage.Text)
            ' 15 to 200 kV is the span of dblXrayTableKV, so the table lookup never goes beyond
            ' its end points.
            If dblXrayVoltageKV < 15 Or dblXrayVoltageKV > 200 Then
                txtXrayAnswer.Text = "Invalid Voltage"
                intXrayErrorFlag = 1
                Exit Sub
            End If
            ' R per mA·min at 100 cm, in R/hr.
            dblTubeDoseRate = XrayTubeOutput() * 60
            ' The table values hold at 1 m, so 100 cm is the reference distance for the
            ' inverse-square step.
            dblTubeDistance = 100
        Else
            dblXrayVoltageKV = CDbl(txtTubeKV.Text)
            dblTubeDoseRateConversion = XrayDoseRateFactor(cboTubeDose.Text)
            dblTubeDistanceConversion = XrayLengthFactor(cboTubeDistance.Text)
            ' Dividing by the unit factor turns the entered output into R/hr. For example, 500
            ' mR/hr becomes 0.5 R/hr. The final formula multiplies it by the current, so the
            ' entered output counts as the rate per mA.
            dblTubeDoseRate = CDbl(txtTubeDose.Text) / dblTubeDoseRateConversion
            dblTubeDistance = CDbl(txtTubeDistance.Text) * dblTubeDistanceConversion
        End If
        ' The shield is evaluated at the highest photon energy, the voltage in MeV. For example,
        ' 100 kV gives 0.1 MeV.
        dblXrayVoltageMEV = dblXrayVoltageKV / 1000

        ' Without shielding both factors stay 1 and leave the product unchanged.
        dblXraySF = 1
        dblXrayBF = 1
        If chkAddXRayShielding2.Checked Then
            dblXrayThicknessConversion = XrayLengthFactor(cboXRayShieldThicknessUnits2.Text)
            dblXrayShieldThickness = CDbl(txtXrayShieldThickness2.Text) * dblXrayThicknessConversion
            ' The thickness is in centimeters after the unit conversion, so mu times thickness is
            ' in mean free paths, and the transmission is Exp of its negative.
            dblXraySF = Math.Exp(-InterpolateShieldMu(cboXRayShieldMaterial2.Text, dblXrayVoltageMEV) * dblXrayShieldThickness)
            ' Lead Glass skips the buildup call and keeps dblXrayBF at 1.
            If cboXRayShieldMaterial2.Text <> "Lead Glass" Then
                dblXrayBF = InterpolateBremBetaBuildup(dblXrayVoltageMEV, InterpolateShieldMu(cboXRayShieldMaterial2.Text, dblXrayVoltageMEV) * dblXrayShieldThickness, cboXRayShieldMaterial2.Text)
            End If
        End If

        ' For example, the table mode at 100 kV behind 2 mm of aluminium, with 5 mA, 200 cm, no
        ' shield and mR/hr gives 93.96 × 5 × (100/200)^2 × 1000 = 117450 mR/hr.
        dblXrayAnswer = dblTubeDoseRate * dblXrayCurrent * (dblTubeDistance / dblXrayDistance) ^ 2 * dblXraySF * dblXrayBF * dblXrayDoseRateConversion
        txtXrayAnswer.Text = MyDisplay(dblXrayAnswer)
    End Sub

    Private Sub optXrayCalc0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optXrayCalc0.CheckedChanged
        txtXrayAnswer.Text = ""
        ' Only optXrayCalc0 is handled, but checking optXrayCalc1 clears optXrayCalc0, which
        ' raises this event too. Both directions therefore reach this code, and every visibility
        ' is read from the current state.
        grpTubeOutput.Visible = optXrayCalc1.Checked
        ' The voltage and filter fields serve only the table mode, and the tube-output group only
        ' the entered-output mode, so each switch shows exactly one set of inputs.
        lblEnterVoltage.Visible = optXrayCalc0.Checked
        txtEnterVoltage.Visible = optXrayCalc0.Checked
        lblXrayVoltage.Visible = optXrayCalc0.Checked
        lblFilterMedium.Visible = optXrayCalc0.Checked
        cboFilter.Visible = optXrayCalc0.Checked
        lblFilterThickness.Visible = optXrayCalc0.Checked
        cboFilterThickness.Visible = optXrayCalc0.Checked
    End Sub

    Private Sub chkAddXRayShielding2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAddXRayShielding2.CheckedChanged
        txtXrayAnswer.Text = ""
        ' The shield group is visible only while shielding is added. The calculation also reads
        ' the thickness only when the box is checked.
        grpXrayShielding.Visible = chkAddXRayShielding2.Checked
    End Sub

    Private Sub cboXRayShieldMaterial2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboXRayShieldMaterial2.SelectedIndexChanged
        txtXrayAnswer.Text = ""
        ' A material change records the current thickness unit index and thickness text in the
        ' holder fields and clears any old answer.
        intXrayShieldThicknessUnitsHolder = cboXRayShieldThicknessUnits2.SelectedIndex
        strXrayShieldThicknessHolder = txtXrayShieldThickness2.Text
    End Sub

    Private Sub cboXRayShieldThicknessUnits2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboXRayShieldThicknessUnits2.SelectedIndexChanged
        txtXrayAnswer.Text = ""
        ' Millimeters and centimeters are shortened for the label, and every other unit name is
        ' shown in full.
        Select Case cboXRayShieldThicknessUnits2.Text
            Case "Millimeters"
                lblXrayShieldThicknessUnits2.Text = "mm"
            Case "Centimeters"
                lblXrayShieldThicknessUnits2.Text = "cm"
            Case Else
                lblXrayShieldThicknessUnits2.Text = cboXRayShieldThicknessUnits2.Text
        End Select
    End Sub

    Private Sub cboXrayDistanceUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboXrayDistanceUnits.SelectedIndexChanged
        txtXrayAnswer.Text = ""
        ' IIf evaluates both branches, which is harmless here because both are plain strings.
        lblXrayDistance.Text = IIf(cboXrayDistanceUnits.Text = "Centimeters", "cm", cboXrayDistanceUnits.Text)
    End Sub

    Private Sub cboXrayDoseRateUnits_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboXrayDoseRateUnits.SelectedIndexChanged
        txtXrayAnswer.Text = ""
        ' The answer label follows the chosen dose-rate unit, which is also the unit
        ' XrayDoseRateFactor converts the result into.
        lblXrayAnswer2.Text = cboXrayDoseRateUnits.Text
    End Sub

    Private Sub cboFilter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboFilter.KeyPress, cboFilterThickness.KeyPress
        ' Typed characters are discarded for both filter boxes, so their text stays on the list
        ' items that XrayTubeOutput's Case labels match.
        e.Handled = True
    End Sub

    ''' <summary>
    ''' The thicknesses of the output table for the chosen medium.
    ''' </summary>
    Private Sub cboFilter_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilter.SelectedIndexChanged
        txtXrayAnswer.Text = ""
        ' The list is cleared before it is refilled, so switching media never mixes the two sets
        ' of thicknesses.
        cboFilterThickness.Items.Clear()
        If cboFilter.Text = "Copper" Then
            ' Copper offers only the thicknesses with rows in XrayTubeOutput. Selecting "0.1"
            ' raises cboFilterThickness_SelectedIndexChanged, which clears the answer.
            cboFilterThickness.Items.AddRange(New Object() {"0.1", "0.2", "0.3", "0.5", "1"})
            cboFilterThickness.SelectedIndex = 0
        Else
            cboFilterThickness.Items.AddRange(New Object() {"0.5", "1", "1.5", "2", "2.5", "3", "4"})
            ' Index 3 selects "2" mm of aluminium as the default.
            cboFilterThickness.SelectedIndex = 3
        End If
    End Sub

    Private Sub cboFilterThickness_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboFilterThickness.SelectedIndexChanged
        ' Any answer on display was computed for the old filter, so it is cleared.
        txtXrayAnswer.Text = ""
    End Sub
#End Region

#Region "Beta"
    ''' <summary>
    ''' The extrapolation-table factor RJ of the isotope in cboBetaIsotopes at Distance (cm), for the
    ''' point source (dose rate in rad/hr = 3700·A[Ci]·RJ/d²) or, with optBetaGeometry1, the plane
    ''' source (3700·A[Ci/cm²]·RJ, before backscatter); interpolated log-log between the tabulated
    ''' distances, which span each isotope's distance window. The tables are derived from the
    ''' program's own point-source formula of the fluence-rate method (5.768E-5·Φ·Ē·μ·exp(-μ·d·0.00129),
    ''' μ = 16·(Emax - 0.0036)^-1.4, with its mean and maximum energies and branch weights):
    ''' RJ = 5.768E+2/(4π)·Σ w·Ē·μ·exp(-μ·0.00129·d) for the point source, and for the plane source
    ''' that kernel integrated over the plane, RJ = 5.768E+2/2·Σ w·Ē·μ·E1(μ·0.00129·d), with E1 the
    ''' exponential integral. SrY-90 is per Sr-90 activity with its Y-90 in equilibrium.
    ''' </summary>
    Private Function InterpolateBetaRJFactor(ByVal Distance As Double) As Double
        Dim dblDistances() As Double, dblFactors() As Double
        ' The key joins the isotope and the geometry, for example "Cs-137 Point". A checked
        ' optBetaGeometry1 means the plane tables, and anything else means the point tables.
        Select Case cboBetaIsotopes.Text & IIf(optBetaGeometry1.Checked, " Plane", " Point")
            Case "H-3 Point"
                ' Distances and factors pair up by index. Distances rise along each row, and the
                ' factors fall as distance grows.
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.52915, 0.56}
                dblFactors = New Double() {1390.7, 1348.8, 1291.7, 1185.5, 1035.1, 888.35, 715.62, 527.09, 342.04, 145.03, 37.348, 30.117, 23.983}
            Case "H-3 Plane"
                dblDistances = New Double() {0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5}
                dblFactors = New Double() {13905, 10330, 7122.3, 5022.9, 3272.5, 1918, 974.55, 291.98, 51.814}
            Case "C-14 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 20.976, 22}
                dblFactors = New Double() {502.49, 501.89, 501.05, 499.39, 496.77, 493.84, 489.72, 483.95, 475.9, 460.34, 436.76, 411.63, 378.54, 336.24, 284.35, 203.91, 120.53, 66.64, 28.827, 8.8125, 1.649, 1.2471, 0.93046}
            Case "C-14 Plane"
                ' The plane tables start further out than the point tables, from 1 cm for C-14.
                ' Their first distance is each isotope's own lower end.
                dblDistances = New Double() {1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 13.416, 18}
                dblFactors = New Double() {2979.6, 2199.6, 1522.2, 817.02, 351.37, 149.96, 49.334, 14.56, 3.0498}
            Case "P-32 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 316.23, 500, 547.72, 600}
                dblFactors = New Double() {241.41, 241.4, 241.39, 241.36, 241.32, 241.27, 241.2, 241.1, 240.96, 240.69, 240.26, 239.77, 239.09, 238.12, 236.77, 234.09, 229.93, 225.33, 218.98, 210.3, 198.6, 177.3, 148.17, 121.04, 90.935, 60.684, 34.25, 11.01, 1.83, 1.1483, 0.68925}
            Case "P-32 Plane"
                dblDistances = New Double() {6, 7.746, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 316.23, 500, 504.98, 510}
                dblFactors = New Double() {3516, 3153.6, 2798.1, 2330.2, 1884.4, 1341.6, 871.22, 577.39, 346.26, 181.49, 79.19, 17.707, 2.0004, 1.8893, 1.7835}
            Case "S-35 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 21.909, 24}
                dblFactors = New Double() {450.43, 449.95, 449.26, 447.9, 445.75, 443.35, 439.97, 435.23, 428.63, 415.81, 396.33, 375.46, 347.81, 312.15, 267.87, 197.74, 122.37, 71.248, 33.157, 11.24, 2.4344, 1.4787, 0.85646}
            Case "S-35 Plane"
                dblDistances = New Double() {1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20}
                dblFactors = New Double() {2867.3, 2147.1, 1514.1, 841.3, 380.93, 171.9, 61.071, 15.586, 2.5096}
            Case "Co-60 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 57.446, 66}
                dblFactors = New Double() {355.41, 355.26, 355.04, 354.61, 353.93, 353.17, 352.09, 350.57, 348.44, 344.24, 337.7, 330.49, 320.54, 306.99, 288.8, 255.83, 211.22, 170.2, 125.42, 81.449, 44.255, 13.232, 2.0154, 0.96601, 0.43463}
            Case "Co-60 Plane"
                dblDistances = New Double() {0.6, 0.7746, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 51.962, 54}
                dblFactors = New Double() {5043.9, 4512.2, 3991.4, 3307.4, 2657.8, 1871.2, 1196.2, 779.9, 457.7, 233.14, 98.034, 20.721, 2.4424, 1.9997, 1.637}
            Case "Sr-90 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 120, 144}
                dblFactors = New Double() {338.45, 338.38, 338.28, 338.09, 337.79, 337.45, 336.97, 336.29, 335.34, 333.45, 330.48, 327.17, 322.55, 316.12, 307.24, 290.37, 265.56, 240.13, 208.27, 170.29, 128.1, 72.813, 29.806, 10.893, 2.6236, 0.99253, 0.30914}
            Case "Sr-90 Plane"
                dblDistances = New Double() {0.8, 0.89443, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 109.54, 120}
                dblFactors = New Double() {5762.5, 5534.7, 5308, 4612.2, 3933, 3071.2, 2268.9, 1717.2, 1227.8, 814.61, 489.25, 201.45, 58.135, 16.039, 2.8792, 1.6726, 0.92887}
            Case "Y-90 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 316.23, 500, 648.07, 840}
                dblFactors = New Double() {216.77, 216.76, 216.75, 216.74, 216.71, 216.68, 216.64, 216.58, 216.5, 216.33, 216.07, 215.78, 215.37, 214.79, 213.97, 212.35, 209.82, 207, 203.07, 197.66, 190.24, 176.34, 156.41, 136.64, 112.87, 86.14, 58.778, 27.534, 8.3008, 3.1588, 0.90298}
            Case "Y-90 Plane"
                dblDistances = New Double() {8, 8.9443, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 316.23, 500, 600, 720}
                dblFactors = New Double() {3305.4, 3161.6, 3018.7, 2582.1, 2159.3, 1630.4, 1149.9, 830.06, 557.72, 340.67, 183.06, 61.029, 12.761, 5.7073, 2.2327}
            Case "SrY-90 Point"
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 316.23, 500, 651.92, 850}
                dblFactors = New Double() {555.21, 555.14, 555.03, 554.83, 554.5, 554.13, 553.61, 552.87, 551.83, 549.78, 546.56, 542.95, 537.92, 530.91, 521.21, 502.72, 475.37, 447.13, 411.34, 367.95, 318.34, 249.15, 186.22, 147.53, 115.49, 86.49, 58.798, 27.534, 8.3008, 3.0806, 0.84594}
            Case "SrY-90 Plane"
                dblDistances = New Double() {5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 316.23, 500, 591.61, 700}
                dblFactors = New Double() {6188.3, 5182.6, 4246.5, 3396.7, 2648.6, 1831.9, 1208, 846.09, 560.6, 340.95, 183.07, 61.029, 12.761, 6.1005, 2.6064}
            Case "Cs-137 Point"
                ' At 1 cm this row gives RJ = 305.83 exactly. For example, 0.001 Ci at 1 cm gives
                ' 3700 × 0.001 × 305.83 / 1² ≈ 1131.6 rad/hr.
                dblDistances = New Double() {0.01, 0.014142, 0.02, 0.031623, 0.05, 0.070711, 0.1, 0.14142, 0.2, 0.31623, 0.5, 0.70711, 1, 1.4142, 2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 141.42, 200, 228.04, 260}
                dblFactors = New Double() {321.78, 321.71, 321.61, 321.42, 321.12, 320.78, 320.29, 319.61, 318.65, 316.76, 313.78, 310.46, 305.83, 299.4, 290.54, 273.75, 249.19, 224.21, 193.19, 156.68, 116.81, 65.949, 27.862, 11.567, 4.1764, 1.4973, 0.51067, 0.31816, 0.18687}
            Case "Cs-137 Plane"
                dblDistances = New Double() {2, 3.1623, 5, 7.0711, 10, 14.142, 20, 31.623, 50, 70.711, 100, 134.16, 180}
                dblFactors = New Double() {3678, 2864.2, 2109.4, 1592.9, 1137.4, 755.56, 457.48, 196.14, 65.362, 24.362, 8.4653, 3.3288, 1.1739}
            Case Else
                ' An isotope with no table for the chosen geometry returns 0, so its dose rate
                ' comes out as 0.
                Return 0
        End Select
        ' The chosen distance and factor arrays go to InterpolateLogLog together with the distance
        ' in centimeters.
        Return InterpolateLogLog(Distance, dblDistances, dblFactors)
    End Function

    Private Sub cboBetaIsotopes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboBetaIsotopes.SelectedIndexChanged
        ' The answer and the SrY-90 labels are cleared and hidden, so no result computed for the
        ' previous isotope stays on screen.
        txtBetaAnswer.Text = ""
        lblBetaAnswer1.Visible = False
        lblBetaAnswer1.Text = ""
        lblSrY.Visible = False
        lblSrY.Text = ""
        lblSrY2.Visible = False
        lblSrY2.Text = ""
    End Sub
#End Region
End Class
