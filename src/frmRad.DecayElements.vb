' Fills the isotope picker with the isotopes offered for whichever element the user has chosen,
' then hands off to the half-life unit logic. Each time the element combo box changes, a single
' handler matches the element combo's displayed text against a fixed set of element labels. It
' rebuilds cboIsotopes from scratch for the matching element and selects its first entry. It then
' calls DecayHalfLifeUnits, so both combo boxes are the shared state. The Case strings act as keys
' that must match the element list's item text exactly. The isotope strings become the values that
' downstream code sees in cboIsotopes.
Imports System.Runtime.InteropServices
Imports System.Math

Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

#Region "Radioactivity Calculation and Conversion"

    ''' <summary>
    ''' Runs on every change of the element selection, including ones made from code, and works only
    ''' through side effects on cboIsotopes and the call at the end. The isotope list comes from the
    ''' branch whose label equals cboElement.Text. That branch clears the old items, adds the
    ''' element's isotopes in the order written, and moves the selection to the first one. The
    ''' isotope data lives only in this method, so adding an isotope or element means editing a Case
    ''' here and making sure the element label also appears in cboElement.
    ''' </summary>
    Private Sub cboElement_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboElement.SelectedIndexChanged
        ' The match uses the combo's current Text, not its index, so the element list can be
        ' reordered freely. Each Case label must still equal an item's text character for
        ' character, including spaces and the parenthesised symbol. The labels are all distinct,
        ' so at most one branch runs and the order of the Cases does not change the result.
        Select Case cboElement.Text
            ' Every branch follows the same three steps: clear, add, select index 0. For Actinium
            ' that leaves three items, with "Ac-225" selected because it is added first.
            Case "Actinium (Ac)"
                ' Clearing comes first because Items.Add appends. Without it, switching from
                ' Actinium to Americium would leave Ac-225, Ac-227, Ac-228 and Am-241 all in the
                ' list, and index 0 would still point at Ac-225.
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ac-225")
                cboIsotopes.Items.Add("Ac-227")
                cboIsotopes.Items.Add("Ac-228")
                ' After Clear the combo has no selection, so setting index 0 is a real change and
                ' raises cboIsotopes' SelectedIndexChanged. Any handler on that event runs here,
                ' before DecayHalfLifeUnits below. The index is in range only because each branch
                ' adds at least one item first; with an empty list, setting 0 would throw
                ' ArgumentOutOfRangeException.
                cboIsotopes.SelectedIndex = 0
            Case "Americium (Am)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Am-241")
                ' A branch with one item still sets index 0, so the single isotope is selected at
                ' once and the user never faces an empty choice.
                cboIsotopes.SelectedIndex = 0
            Case "Antimony (Sb)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Sb-122")
                cboIsotopes.Items.Add("Sb-124")
                cboIsotopes.Items.Add("Sb-125")
                cboIsotopes.SelectedIndex = 0
            Case "Argon (Ar)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ar-41")
                cboIsotopes.SelectedIndex = 0
            Case "Arsenic (As)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("As-72")
                cboIsotopes.Items.Add("As-74")
                cboIsotopes.SelectedIndex = 0
            Case "Astatine (At)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("At-211")
                cboIsotopes.SelectedIndex = 0
            Case "Barium (Ba)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ba-131")
                cboIsotopes.Items.Add("Ba-133")
                ' Suffixes such as the "m" in Ba-137m are part of the item string, so "Ba-137m"
                ' and a plain "Ba-137" would be separate values. Code comparing cboIsotopes.Text
                ' must use the full string, suffix included.
                cboIsotopes.Items.Add("Ba-137m")
                cboIsotopes.Items.Add("Ba-140")
                cboIsotopes.SelectedIndex = 0
            Case "Beryllium (Be)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Be-7")
                cboIsotopes.SelectedIndex = 0
            Case "Bismuth (Bi)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Bi-210")
                ' Bi-210 and Bi-210m sit next to each other as two entries. Choosing Bismuth
                ' selects Bi-210 because it is added first, and the user has to pick Bi-210m
                ' explicitly.
                cboIsotopes.Items.Add("Bi-210m")
                cboIsotopes.Items.Add("Bi-212")
                cboIsotopes.Items.Add("Bi-213")
                cboIsotopes.Items.Add("Bi-214")
                cboIsotopes.SelectedIndex = 0
            Case "Bromine (Br)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Br-75")
                cboIsotopes.Items.Add("Br-77")
                cboIsotopes.SelectedIndex = 0
            Case "Cadmium (Cd)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cd-109")
                cboIsotopes.SelectedIndex = 0
            Case "Calcium (Ca)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ca-45")
                cboIsotopes.SelectedIndex = 0
            Case "Californium (Cf)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cf-252")
                cboIsotopes.SelectedIndex = 0
            Case "Carbon (C)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("C-11")
                cboIsotopes.Items.Add("C-14")
                cboIsotopes.SelectedIndex = 0
            Case "Cerium (Ce)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ce-139")
                cboIsotopes.Items.Add("Ce-141")
                cboIsotopes.Items.Add("Ce-144")
                cboIsotopes.SelectedIndex = 0
            Case "Cesium (Cs)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cs-130")
                cboIsotopes.Items.Add("Cs-131")
                cboIsotopes.Items.Add("Cs-134")
                cboIsotopes.Items.Add("Cs-137")
                cboIsotopes.SelectedIndex = 0
            Case "Chlorine (Cl)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cl-36")
                cboIsotopes.SelectedIndex = 0
            Case "Chromium (Cr)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cr-51")
                cboIsotopes.SelectedIndex = 0
            ' Items appear in the order they are added, so Cobalt shows Co-55, Co-57, Co-58, Co-60
            ' from top to bottom, with Co-55 as the default.
            Case "Cobalt (Co)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Co-55")
                cboIsotopes.Items.Add("Co-57")
                cboIsotopes.Items.Add("Co-58")
                cboIsotopes.Items.Add("Co-60")
                cboIsotopes.SelectedIndex = 0
            Case "Copper (Cu)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cu-61")
                cboIsotopes.Items.Add("Cu-62")
                cboIsotopes.Items.Add("Cu-64")
                cboIsotopes.Items.Add("Cu-67")
                cboIsotopes.SelectedIndex = 0
            Case "Curium (Cm)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Cm-242")
                cboIsotopes.Items.Add("Cm-243")
                cboIsotopes.Items.Add("Cm-244")
                cboIsotopes.SelectedIndex = 0
            Case "Dysprosium (Dy)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Dy-165")
                cboIsotopes.SelectedIndex = 0
            Case "Erbium (Er)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Er-169")
                cboIsotopes.SelectedIndex = 0
            Case "Europium (Eu)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Eu-152")
                cboIsotopes.Items.Add("Eu-154")
                cboIsotopes.Items.Add("Eu-155")
                cboIsotopes.SelectedIndex = 0
            Case "Fluorine (F)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("F-18")
                cboIsotopes.SelectedIndex = 0
            Case "Gadolinium (Gd)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Gd-153")
                cboIsotopes.SelectedIndex = 0
            Case "Gallium (Ga)"
                cboIsotopes.Items.Clear()
                ' Ga-68 here and Ge-68 under Germanium share a mass number, but the element prefix
                ' keeps the strings distinct, so neither can be confused with the other in a text
                ' comparison.
                cboIsotopes.Items.Add("Ga-64")
                cboIsotopes.Items.Add("Ga-67")
                cboIsotopes.Items.Add("Ga-68")
                cboIsotopes.SelectedIndex = 0
            Case "Germanium (Ge)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ge-68")
                cboIsotopes.SelectedIndex = 0
            Case "Gold (Au)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Au-198")
                cboIsotopes.SelectedIndex = 0
            Case "Holmium (Ho)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ho-166")
                cboIsotopes.SelectedIndex = 0
            Case "Hydrogen (H)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("H-3")
                cboIsotopes.SelectedIndex = 0
            Case "Indium (In)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("In-111")
                cboIsotopes.Items.Add("In-115m")
                cboIsotopes.SelectedIndex = 0
            ' Iodine has seven entries, the longest list in this handler. Selecting it still lands
            ' on I-122, the first one added, rather than on any particular commonly used isotope
            ' further down.
            Case "Iodine (I)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("I-122")
                cboIsotopes.Items.Add("I-123")
                cboIsotopes.Items.Add("I-124")
                cboIsotopes.Items.Add("I-125")
                cboIsotopes.Items.Add("I-129")
                cboIsotopes.Items.Add("I-131")
                cboIsotopes.Items.Add("I-132")
                cboIsotopes.SelectedIndex = 0
            Case "Iridium (Ir)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ir-191m")
                cboIsotopes.Items.Add("Ir-192")
                cboIsotopes.SelectedIndex = 0
            Case "Iron (Fe)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Fe-55")
                cboIsotopes.Items.Add("Fe-59")
                cboIsotopes.SelectedIndex = 0
            Case "Krypton (Kr)"
                cboIsotopes.Items.Clear()
                ' Kr-81m is added before Kr-85, so the metastable entry becomes Krypton's default
                ' selection. Placing a new isotope first in any branch changes that element's
                ' default the same way.
                cboIsotopes.Items.Add("Kr-81m")
                cboIsotopes.Items.Add("Kr-85")
                cboIsotopes.Items.Add("Kr-85m")
                cboIsotopes.Items.Add("Kr-87")
                cboIsotopes.Items.Add("Kr-88")
                cboIsotopes.Items.Add("Kr-89")
                cboIsotopes.SelectedIndex = 0
            ' This label is matched exactly as spelled, so the element combo's item must carry the
            ' same spelling. Changing the spelling on only one side would make choosing this
            ' element fall through with no branch taken.
            Case "Lanthanium (La)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("La-140")
                cboIsotopes.SelectedIndex = 0
            Case "Lead (Pb)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Pb-203")
                cboIsotopes.Items.Add("Pb-210")
                cboIsotopes.Items.Add("Pb-212")
                cboIsotopes.Items.Add("Pb-214")
                cboIsotopes.SelectedIndex = 0
            Case "Lutetium (Lu)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Lu-177")
                cboIsotopes.SelectedIndex = 0
            Case "Manganese (Mn)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Mn-51")
                cboIsotopes.Items.Add("Mn-52")
                cboIsotopes.Items.Add("Mn-54")
                cboIsotopes.SelectedIndex = 0
            Case "Molybdenum (Mo)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Mo-99")
                cboIsotopes.SelectedIndex = 0
            Case "Neptunium (Np)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Np-237")
                cboIsotopes.SelectedIndex = 0
            Case "Nickel (Ni)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ni-63")
                cboIsotopes.SelectedIndex = 0
            Case "Niobium (Nb)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Nb-94")
                cboIsotopes.Items.Add("Nb-95")
                cboIsotopes.SelectedIndex = 0
            Case "Nitrogen (N)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("N-13")
                cboIsotopes.Items.Add("N-16")
                cboIsotopes.SelectedIndex = 0
            Case "Osmium (Os)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Os-191")
                cboIsotopes.Items.Add("Os-194")
                cboIsotopes.SelectedIndex = 0
            Case "Oxygen (O)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("O-15")
                cboIsotopes.SelectedIndex = 0
            Case "Palladium (Pd)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Pd-103")
                cboIsotopes.Items.Add("Pd-109")
                cboIsotopes.SelectedIndex = 0
            ' Same rule as every label: "Phosphorous (P)" must match the element item's text
            ' exactly, or Phosphorus selections leave the previous isotope list in place.
            Case "Phosphorous (P)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("P-32")
                cboIsotopes.Items.Add("P-33")
                cboIsotopes.SelectedIndex = 0
            Case "Plutonium (Pu)"
                cboIsotopes.Items.Clear()
                ' Plutonium offers four isotopes and defaults to Pu-238, the first added.
                cboIsotopes.Items.Add("Pu-238")
                cboIsotopes.Items.Add("Pu-239")
                cboIsotopes.Items.Add("Pu-240")
                cboIsotopes.Items.Add("Pu-241")
                cboIsotopes.SelectedIndex = 0
            Case "Polonium (Po)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Po-210")
                cboIsotopes.SelectedIndex = 0
            Case "Potassium (K)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("K-40")
                cboIsotopes.Items.Add("K-42")
                cboIsotopes.SelectedIndex = 0
            Case "Praseodymium (Pr)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Pr-144")
                cboIsotopes.SelectedIndex = 0
            Case "Promethium (Pm)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Pm-147")
                cboIsotopes.SelectedIndex = 0
            Case "Protoactinium (Pa)"
                cboIsotopes.Items.Clear()
                ' Pa-233, Pa-234 and Pa-234m give three separate choices. The bare Pa-234 and its
                ' metastable form stay distinct values downstream.
                cboIsotopes.Items.Add("Pa-233")
                cboIsotopes.Items.Add("Pa-234")
                cboIsotopes.Items.Add("Pa-234m")
                cboIsotopes.SelectedIndex = 0
            Case "Radium (Ra)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ra-223")
                cboIsotopes.Items.Add("Ra-224")
                cboIsotopes.Items.Add("Ra-226")
                cboIsotopes.Items.Add("Ra-228")
                cboIsotopes.SelectedIndex = 0
            Case "Radon (Rn)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Rn-220")
                cboIsotopes.Items.Add("Rn-222")
                cboIsotopes.SelectedIndex = 0
            Case "Rhenium (Re)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Re-186")
                cboIsotopes.Items.Add("Re-188")
                cboIsotopes.SelectedIndex = 0
            Case "Rhodium (Rh)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Rh-105")
                cboIsotopes.SelectedIndex = 0
            Case "Rubidium (Rb)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Rb-81")
                cboIsotopes.Items.Add("Rb-82")
                cboIsotopes.Items.Add("Rb-83")
                cboIsotopes.SelectedIndex = 0
            Case "Ruthenium (Ru)"
                cboIsotopes.Items.Clear()
                ' The order is numeric by mass, not alphabetical: Ru-97 comes before Ru-103,
                ' though a plain string sort would put "Ru-103" first because "1" sorts before
                ' "9". The default is therefore Ru-97.
                cboIsotopes.Items.Add("Ru-97")
                cboIsotopes.Items.Add("Ru-103")
                cboIsotopes.Items.Add("Ru-106")
                cboIsotopes.SelectedIndex = 0
            Case "Samarium (Sm)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Sm-145")
                cboIsotopes.Items.Add("Sm-153")
                cboIsotopes.SelectedIndex = 0
            Case "Scandium (Sc)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Sc-46")
                cboIsotopes.Items.Add("Sc-47")
                cboIsotopes.SelectedIndex = 0
            Case "Selenium (Se)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Se-72")
                cboIsotopes.Items.Add("Se-75")
                cboIsotopes.SelectedIndex = 0
            Case "Silver (Ag)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ag-108m")
                cboIsotopes.Items.Add("Ag-110m")
                cboIsotopes.SelectedIndex = 0
            Case "Sodium (Na)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Na-22")
                cboIsotopes.Items.Add("Na-24")
                cboIsotopes.SelectedIndex = 0
            Case "Strontium (Sr)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Sr-85")
                cboIsotopes.Items.Add("Sr-89")
                cboIsotopes.Items.Add("Sr-90")
                cboIsotopes.Items.Add("Sr-92")
                cboIsotopes.SelectedIndex = 0
            Case "Sulfur (S)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("S-35")
                cboIsotopes.SelectedIndex = 0
            Case "Tantalum (Ta)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Ta-178")
                cboIsotopes.Items.Add("Ta-179")
                cboIsotopes.Items.Add("Ta-182")
                cboIsotopes.SelectedIndex = 0
            ' The label must match the element combo text exactly as spelled here. Tc-99 and
            ' Tc-99m are both offered, and Tc-96 is the default.
            Case "Technectium (Tc)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Tc-96")
                cboIsotopes.Items.Add("Tc-99")
                cboIsotopes.Items.Add("Tc-99m")
                cboIsotopes.SelectedIndex = 0
            Case "Tellurium (Te)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Te-123m")
                cboIsotopes.Items.Add("Te-127")
                cboIsotopes.Items.Add("Te-129")
                cboIsotopes.Items.Add("Te-132")
                cboIsotopes.SelectedIndex = 0
            Case "Terbium (Tb)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Tb-149")
                cboIsotopes.SelectedIndex = 0
            Case "Thallium (Tl)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Tl-201")
                cboIsotopes.SelectedIndex = 0
            Case "Thorium (Th)"
                cboIsotopes.Items.Clear()
                ' Thorium lists five isotopes from Th-227 up to Th-232, and Th-227 is selected
                ' when the element is chosen.
                cboIsotopes.Items.Add("Th-227")
                cboIsotopes.Items.Add("Th-228")
                cboIsotopes.Items.Add("Th-229")
                cboIsotopes.Items.Add("Th-230")
                cboIsotopes.Items.Add("Th-232")
                cboIsotopes.SelectedIndex = 0
            ' As with other labels, the spelling "Thullium (Tm)" has to match the element list
            ' item, or this branch is never reached.
            Case "Thullium (Tm)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Tm-170")
                cboIsotopes.Items.Add("Tm-171")
                cboIsotopes.SelectedIndex = 0
            Case "Tin (Sn)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Sn-117m")
                cboIsotopes.SelectedIndex = 0
            Case "Tungsten (W)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("W-187")
                cboIsotopes.Items.Add("W-188")
                cboIsotopes.SelectedIndex = 0
            Case "Uranium (U)"
                cboIsotopes.Items.Clear()
                ' Uranium's six entries run from U-232 to U-238 in mass order. The default is
                ' U-232, so a user who wants U-238 must change the isotope after choosing the
                ' element.
                cboIsotopes.Items.Add("U-232")
                cboIsotopes.Items.Add("U-233")
                cboIsotopes.Items.Add("U-234")
                cboIsotopes.Items.Add("U-235")
                cboIsotopes.Items.Add("U-236")
                cboIsotopes.Items.Add("U-238")
                cboIsotopes.SelectedIndex = 0
            Case "Xenon (Xe)"
                cboIsotopes.Items.Clear()
                ' Xenon pairs several bare and metastable forms (Xe-133/Xe-133m, Xe-135/Xe-135m),
                ' each as its own entry, with Xe-127 as the default.
                cboIsotopes.Items.Add("Xe-127")
                cboIsotopes.Items.Add("Xe-131m")
                cboIsotopes.Items.Add("Xe-133")
                cboIsotopes.Items.Add("Xe-133m")
                cboIsotopes.Items.Add("Xe-135")
                cboIsotopes.Items.Add("Xe-135m")
                cboIsotopes.SelectedIndex = 0
            ' This label is matched as written, so "Yittrium (Y)" in the element list is what
            ' selects Y-88, Y-90 and Y-91.
            Case "Yittrium (Y)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Y-88")
                cboIsotopes.Items.Add("Y-90")
                cboIsotopes.Items.Add("Y-91")
                cboIsotopes.SelectedIndex = 0
            Case "Ytterbium (Yb)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Yb-169")
                cboIsotopes.SelectedIndex = 0
            Case "Zinc (Zn)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Zn-62")
                cboIsotopes.Items.Add("Zn-65")
                cboIsotopes.SelectedIndex = 0
            ' Zirconium is the last branch. There is no Case Else, so text that matches none of
            ' the labels (an empty Text, for example) skips the whole block without clearing
            ' cboIsotopes.
            Case "Zirconium (Zr)"
                cboIsotopes.Items.Clear()
                cboIsotopes.Items.Add("Zr-89")
                cboIsotopes.Items.Add("Zr-95")
                cboIsotopes.SelectedIndex = 0
        End Select
        ' Called after the Select whether or not a branch matched, and after the new first isotope
        ' is already selected. When a branch ran, cboIsotopes holds the new element's list when
        ' this is called. When none matched, the list and selection from the previous element are
        ' still in place.
        DecayHalfLifeUnits()
    End Sub

#End Region

End Class
