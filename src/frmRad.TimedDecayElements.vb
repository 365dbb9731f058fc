Partial Friend Class frmRad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refills the isotope list to match the chosen element, selects its first entry, then
    ''' refreshes the half-life units. The Handles clause wires this to cboElementTD's
    ''' SelectedIndexChanged. It therefore runs for any change of element, whether the change comes
    ''' from the user or from code.
    ''' </summary>
    Protected Sub cboElementTD_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboElementTD.SelectedIndexChanged

		' Matching is on the displayed text, not on the index. Each Case label must equal the
		' element list's entry exactly, spelling included. If an entry in that list is renamed
		' without renaming its Case here, the isotope list keeps the previous element's isotopes.
		' There is no Case Else, so unmatched text falls straight through to the units refresh.
		Select Case cboElementTD.Text

			' Every branch keeps the same three steps in the same order: clear, add, then select
			' index 0. Isotopes are added in ascending mass number. A metastable entry marked "m"
			' goes right after the ground state of the same mass. As a result, the lightest listed
			' isotope always becomes the default.
			Case "Actinium (Ac)"
                ' Clear must come first in every branch. Without it, the previous element's
                ' isotopes would stay in the list next to the new ones. Clearing also drops the
                ' current selection, so setting index 0 below always counts as a change of
                ' selection.
                cboIsotopesTD.Items.Clear()
                ' The With block only shortens the repeated reference to cboIsotopesTD. Each Add
                ' appends to the end of Items, so the order of the Adds is both the display order
                ' and the index order: Ac-225 at 0, Ac-227 at 1, Ac-228 at 2.
                With cboIsotopesTD
                    .Items.Add("Ac-225")
                    .Items.Add("Ac-227")
                    .Items.Add("Ac-228")
                    ' Select only after the Adds. Setting SelectedIndex to 0 on an empty list
                    ' throws ArgumentOutOfRangeException, so every branch must add at least one
                    ' isotope before this line. The index moves from none to 0, so the isotope
                    ' list raises its own SelectedIndexChanged here, before DecayHalfLifeUnitsTD
                    ' runs at the end.
                    .SelectedIndex = 0
                End With
			' Single-isotope elements skip the With block but keep the same clear, add, select
			' order.
			Case "Americium (Am)"
                ' Americium adds a single entry, so Items.Count is 1 after this branch and index 0
                ' is the only valid selection. The user has no other isotope to pick until the
                ' element changes.
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Am-241")
                ' On a one-entry list, index 0 is both the first and the last item. Any value
                ' other than 0 or -1 here would throw ArgumentOutOfRangeException.
                cboIsotopesTD.SelectedIndex = 0
			' Antimony's three entries keep ascending mass, 122, 124 and 125. Sb-122 is therefore
			' the default and Sb-125 sits at index 2.
			Case "Antimony (Sb)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Sb-122")
                    .Items.Add("Sb-124")
                    .Items.Add("Sb-125")
                    .SelectedIndex = 0
                End With
			' Argon, like the other one-entry elements, calls the combo box directly instead of
			' using With. Both forms act on the same control, so switching between them changes
			' nothing at run time.
			Case "Argon (Ar)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Ar-41")
                cboIsotopesTD.SelectedIndex = 0
			' Arsenic lists masses 72 and 74 with nothing at 73. As-74 therefore sits at index 1,
			' since indexes count entries and not masses.
			Case "Arsenic (As)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("As-72")
                    .Items.Add("As-74")
                    .SelectedIndex = 0
                End With
			Case "Astatine (At)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("At-211")
                cboIsotopesTD.SelectedIndex = 0
			' Barium places the metastable Ba-137m between Ba-133 and Ba-140 by its mass of 137.
			' That gives indexes 0 to 3, with Ba-137m at 2, even though no Ba-137 ground-state
			' entry is listed.
			Case "Barium (Ba)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ba-131")
                    .Items.Add("Ba-133")
                    .Items.Add("Ba-137m")
                    .Items.Add("Ba-140")
                    .SelectedIndex = 0
                End With
			Case "Beryllium (Be)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Be-7")
                cboIsotopesTD.SelectedIndex = 0
			' Bismuth puts Bi-210 at index 0 and its metastable Bi-210m at index 1, ahead of
			' Bi-212. An added mass-211 entry would go between Bi-210m and Bi-212 to keep the
			' ascending order.
			Case "Bismuth (Bi)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Bi-210")
                    .Items.Add("Bi-210m")
                    .Items.Add("Bi-212")
                    .Items.Add("Bi-213")
                    .Items.Add("Bi-214")
                    .SelectedIndex = 0
                End With
			' Bromine skips mass 76, so Br-77 follows Br-75 directly at index 1.
			Case "Bromine (Br)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Br-75")
                    .Items.Add("Br-77")
                    .SelectedIndex = 0
                End With
			Case "Cadmium (Cd)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Cd-109")
                cboIsotopesTD.SelectedIndex = 0
			Case "Calcium (Ca)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Ca-45")
                cboIsotopesTD.SelectedIndex = 0
			Case "Californium (Cf)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Cf-252")
                cboIsotopesTD.SelectedIndex = 0
			Case "Carbon (C)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("C-11")
                    .Items.Add("C-14")
                    .SelectedIndex = 0
                End With
			Case "Cerium (Ce)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ce-139")
                    .Items.Add("Ce-141")
                    .Items.Add("Ce-144")
                    .SelectedIndex = 0
                End With
			' Cesium's four entries run 130, 131, 134 and 137. The default is Cs-130, and Cs-137
			' is last at index 3.
			Case "Cesium (Cs)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Cs-130")
                    .Items.Add("Cs-131")
                    .Items.Add("Cs-134")
                    .Items.Add("Cs-137")
                    .SelectedIndex = 0
                End With
			Case "Chlorine (Cl)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Cl-36")
                cboIsotopesTD.SelectedIndex = 0
			Case "Chromium (Cr)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Cr-51")
                cboIsotopesTD.SelectedIndex = 0
			Case "Cobalt (Co)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    ' Example: choosing Cobalt (Co) fills four entries at indexes 0 to 3 and
                    ' selects Co-55 at index 0. Co-60 sits at index 3, so the user has to pick it
                    ' separately.
                    .Items.Add("Co-55")
                    .Items.Add("Co-57")
                    .Items.Add("Co-58")
                    .Items.Add("Co-60")
                    .SelectedIndex = 0
                End With
			' Copper's four masses, 61, 62, 64 and 67, are not consecutive. Cu-64 is at index 2
			' and Cu-67 at index 3.
			Case "Copper (Cu)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Cu-61")
                    .Items.Add("Cu-62")
                    .Items.Add("Cu-64")
                    .Items.Add("Cu-67")
                    .SelectedIndex = 0
                End With
			Case "Curium (Cm)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Cm-242")
                    .Items.Add("Cm-243")
                    .Items.Add("Cm-244")
                    .SelectedIndex = 0
                End With
			Case "Dysprosium (Dy)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Dy-165")
                cboIsotopesTD.SelectedIndex = 0
			Case "Erbium (Er)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Er-169")
                cboIsotopesTD.SelectedIndex = 0
			Case "Europium (Eu)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Eu-152")
                    .Items.Add("Eu-154")
                    .Items.Add("Eu-155")
                    .SelectedIndex = 0
                End With
			Case "Fluorine (F)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("F-18")
                cboIsotopesTD.SelectedIndex = 0
			Case "Gadolinium (Gd)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Gd-153")
                cboIsotopesTD.SelectedIndex = 0
			' Gallium lists 64, 67 and 68, so Ga-64 is the default and Ga-68 is at index 2.
			Case "Gallium (Ga)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ga-64")
                    .Items.Add("Ga-67")
                    .Items.Add("Ga-68")
                    .SelectedIndex = 0
                End With
			Case "Germanium (Ge)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Ge-68")
                cboIsotopesTD.SelectedIndex = 0
			Case "Gold (Au)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Au-198")
                cboIsotopesTD.SelectedIndex = 0
			Case "Holmium (Ho)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Ho-166")
                cboIsotopesTD.SelectedIndex = 0
			Case "Hydrogen (H)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("H-3")
                cboIsotopesTD.SelectedIndex = 0
			' Indium's second entry, In-115m, is metastable with no In-115 ground state listed. It
			' therefore follows In-111 directly at index 1.
			Case "Indium (In)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("In-111")
                    .Items.Add("In-115m")
                    .SelectedIndex = 0
                End With
			Case "Iodine (I)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    ' Iodine has the longest list in this handler, seven entries at indexes 0 to
                    ' 6, and it defaults to I-122.
                    .Items.Add("I-122")
                    .Items.Add("I-123")
                    .Items.Add("I-124")
                    .Items.Add("I-125")
                    ' I-129 is at index 4 because the masses jump from 125 to 129. That puts I-131
                    ' at index 5 and I-132 at index 6.
                    .Items.Add("I-129")
                    .Items.Add("I-131")
                    .Items.Add("I-132")
                    .SelectedIndex = 0
                End With
			' Iridium's metastable Ir-191m comes first because 191 is below 192. The default
			' selection for this element is therefore a metastable entry.
			Case "Iridium (Ir)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ir-191m")
                    .Items.Add("Ir-192")
                    .SelectedIndex = 0
                End With
			Case "Iron (Fe)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Fe-55")
                    .Items.Add("Fe-59")
                    .SelectedIndex = 0
                End With
			Case "Krypton (Kr)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    ' Kr-81m comes first even though it is metastable, because the order goes by
                    ' mass number. 81 comes before 85, and Kr-85 comes before its own Kr-85m.
                    .Items.Add("Kr-81m")
                    .Items.Add("Kr-85")
                    .Items.Add("Kr-85m")
                    .Items.Add("Kr-87")
                    .Items.Add("Kr-88")
                    .Items.Add("Kr-89")
                    .SelectedIndex = 0
                End With
			Case "Lanthanium (La)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("La-140")
                cboIsotopesTD.SelectedIndex = 0
			' Lead's entries are Pb-203, Pb-210, Pb-212 and Pb-214. Pb-203 becomes the default,
			' and Pb-210 at index 1 is reached only by a separate pick.
			Case "Lead (Pb)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Pb-203")
                    .Items.Add("Pb-210")
                    .Items.Add("Pb-212")
                    .Items.Add("Pb-214")
                    .SelectedIndex = 0
                End With
			Case "Lutetium (Lu)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Lu-177")
                cboIsotopesTD.SelectedIndex = 0
			' Manganese lists 51, 52 and 54. Mn-54 is at index 2, after the gap at 53.
			Case "Manganese (Mn)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Mn-51")
                    .Items.Add("Mn-52")
                    .Items.Add("Mn-54")
                    .SelectedIndex = 0
                End With
			Case "Molybdenum (Mo)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Mo-99")
                cboIsotopesTD.SelectedIndex = 0
			Case "Neptunium (Np)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Np-237")
                cboIsotopesTD.SelectedIndex = 0
			Case "Nickel (Ni)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Ni-63")
                cboIsotopesTD.SelectedIndex = 0
			' Niobium's masses 94 and 95 are consecutive, so Nb-94 is at index 0 and Nb-95 at
			' index 1.
			Case "Niobium (Nb)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Nb-94")
                    .Items.Add("Nb-95")
                    .SelectedIndex = 0
                End With
			' Nitrogen defaults to N-13, with N-16 at index 1.
			Case "Nitrogen (N)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("N-13")
                    .Items.Add("N-16")
                    .SelectedIndex = 0
                End With
			Case "Osmium (Os)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Os-191")
                    .Items.Add("Os-194")
                    .SelectedIndex = 0
                End With
			Case "Oxygen (O)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("O-15")
                cboIsotopesTD.SelectedIndex = 0
			Case "Palladium (Pd)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Pd-103")
                    .Items.Add("Pd-109")
                    .SelectedIndex = 0
                End With
			Case "Phosphorous (P)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("P-32")
                    .Items.Add("P-33")
                    .SelectedIndex = 0
                End With
			' Plutonium's masses 238 to 241 are consecutive, so each index equals the mass minus
			' 238. For example, Pu-240 is at index 2.
			Case "Plutonium (Pu)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Pu-238")
                    .Items.Add("Pu-239")
                    .Items.Add("Pu-240")
                    .Items.Add("Pu-241")
                    .SelectedIndex = 0
                End With
			Case "Polonium (Po)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Po-210")
                cboIsotopesTD.SelectedIndex = 0
			' Potassium defaults to K-40, the lower of its two masses, with K-42 at index 1.
			Case "Potassium (K)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("K-40")
                    .Items.Add("K-42")
                    .SelectedIndex = 0
                End With
			Case "Praseodymium (Pr)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Pr-144")
                cboIsotopesTD.SelectedIndex = 0
			Case "Promethium (Pm)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Pm-147")
                cboIsotopesTD.SelectedIndex = 0
			' Pa-234 at index 1 is followed by Pa-234m at index 2. This matches the rule that a
			' metastable entry comes right after the ground state of the same mass.
			Case "Protoactinium (Pa)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Pa-233")
                    .Items.Add("Pa-234")
                    .Items.Add("Pa-234m")
                    .SelectedIndex = 0
                End With
			' Radium lists 223, 224, 226 and 228. The gaps put Ra-226 at index 2 and Ra-228 at
			' index 3.
			Case "Radium (Ra)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ra-223")
                    .Items.Add("Ra-224")
                    .Items.Add("Ra-226")
                    .Items.Add("Ra-228")
                    .SelectedIndex = 0
                End With
			Case "Radon (Rn)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Rn-220")
                    .Items.Add("Rn-222")
                    .SelectedIndex = 0
                End With
			Case "Rhenium (Re)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Re-186")
                    .Items.Add("Re-188")
                    .SelectedIndex = 0
                End With
			Case "Rhodium (Rh)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Rh-105")
                cboIsotopesTD.SelectedIndex = 0
			' Rubidium's masses 81 to 83 are consecutive, so the index is the mass minus 81. Rb-83
			' is at index 2.
			Case "Rubidium (Rb)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Rb-81")
                    .Items.Add("Rb-82")
                    .Items.Add("Rb-83")
                    .SelectedIndex = 0
                End With
			' The order here depends on the Adds, not on the text. If the combo box's Sorted
			' property were set, string comparison would place Ru-103 and Ru-106 before Ru-97, and
			' index 0 would no longer be the lightest isotope.
			Case "Ruthenium (Ru)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ru-97")
                    .Items.Add("Ru-103")
                    .Items.Add("Ru-106")
                    .SelectedIndex = 0
                End With
			Case "Samarium (Sm)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Sm-145")
                    .Items.Add("Sm-153")
                    .SelectedIndex = 0
                End With
			Case "Scandium (Sc)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Sc-46")
                    .Items.Add("Sc-47")
                    .SelectedIndex = 0
                End With
			Case "Selenium (Se)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Se-72")
                    .Items.Add("Se-75")
                    .SelectedIndex = 0
                End With
			' Silver's two entries are both metastable, at masses 108 and 110, so Ag-110m is at
			' index 1.
			Case "Silver (Ag)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    ' Silver has only metastable entries, so the default selection here is
                    ' Ag-108m.
                    .Items.Add("Ag-108m")
                    .Items.Add("Ag-110m")
                    .SelectedIndex = 0
                End With
			Case "Sodium (Na)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Na-22")
                    .Items.Add("Na-24")
                    .SelectedIndex = 0
                End With
			' Strontium lists 85, 89, 90 and 92. The default is Sr-85, Sr-90 is at index 2 and
			' Sr-92 is at index 3.
			Case "Strontium (Sr)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Sr-85")
                    .Items.Add("Sr-89")
                    .Items.Add("Sr-90")
                    .Items.Add("Sr-92")
                    .SelectedIndex = 0
                End With
			Case "Sulfur (S)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("S-35")
                cboIsotopesTD.SelectedIndex = 0
			' Tantalum lists 178, 179 and 182, so Ta-182 is at index 2.
			Case "Tantalum (Ta)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Ta-178")
                    .Items.Add("Ta-179")
                    .Items.Add("Ta-182")
                    .SelectedIndex = 0
                End With
			' Technectium lists Tc-96, Tc-99 and then Tc-99m. The metastable entry follows its
			' ground state at index 2, and Tc-96 is the default.
			Case "Technectium (Tc)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Tc-96")
                    .Items.Add("Tc-99")
                    .Items.Add("Tc-99m")
                    .SelectedIndex = 0
                End With
			' Tellurium starts with the metastable Te-123m, which has no Te-123 ground state
			' listed. That entry becomes the default, ahead of Te-127 at index 1.
			Case "Tellurium (Te)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Te-123m")
                    .Items.Add("Te-127")
                    .Items.Add("Te-129")
                    .Items.Add("Te-132")
                    .SelectedIndex = 0
                End With
			Case "Terbium (Tb)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Tb-149")
                cboIsotopesTD.SelectedIndex = 0
			Case "Thallium (Tl)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Tl-201")
                cboIsotopesTD.SelectedIndex = 0
			' Thorium's masses 227 to 230 are consecutive and then jump to 232. Th-232 therefore
			' sits at index 4 rather than index 5.
			Case "Thorium (Th)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Th-227")
                    .Items.Add("Th-228")
                    .Items.Add("Th-229")
                    .Items.Add("Th-230")
                    .Items.Add("Th-232")
                    .SelectedIndex = 0
                End With
			Case "Thullium (Tm)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Tm-170")
                    .Items.Add("Tm-171")
                    .SelectedIndex = 0
                End With
			' Tin's only entry is the metastable Sn-117m, so it is both the default and the sole
			' choice.
			Case "Tin (Sn)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Sn-117m")
                cboIsotopesTD.SelectedIndex = 0
			Case "Tungsten (W)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("W-187")
                    .Items.Add("W-188")
                    .SelectedIndex = 0
                End With
			' Uranium has six entries. Masses 232 to 236 take indexes 0 to 4, and U-238 follows
			' the gap at 237 at index 5 rather than index 6.
			Case "Uranium (U)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("U-232")
                    .Items.Add("U-233")
                    .Items.Add("U-234")
                    .Items.Add("U-235")
                    .Items.Add("U-236")
                    .Items.Add("U-238")
                    .SelectedIndex = 0
                End With
			' Xe-131m has no ground-state partner in this list. Xe-133 and Xe-135 are each
			' followed by their own metastable entry, which puts Xe-133m at index 3 and Xe-135m at
			' index 5.
			Case "Xenon (Xe)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Xe-127")
                    .Items.Add("Xe-131m")
                    .Items.Add("Xe-133")
                    .Items.Add("Xe-133m")
                    .Items.Add("Xe-135")
                    .Items.Add("Xe-135m")
                    .SelectedIndex = 0
                End With
			' Yittrium defaults to Y-88. Y-90 is at index 1 and Y-91 at index 2.
			Case "Yittrium (Y)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Y-88")
                    .Items.Add("Y-90")
                    .Items.Add("Y-91")
                    .SelectedIndex = 0
                End With
			Case "Ytterbium (Yb)"
                cboIsotopesTD.Items.Clear()
                cboIsotopesTD.Items.Add("Yb-169")
                cboIsotopesTD.SelectedIndex = 0
			' Zinc lists Zn-62 and Zn-65, so the default is Zn-62.
			Case "Zinc (Zn)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Zn-62")
                    .Items.Add("Zn-65")
                    .SelectedIndex = 0
                End With
			' Zirconium is the last Case, with Zr-89 at index 0 and Zr-95 at index 1. A new
			' element needs its own Case that clears, adds at least one isotope, then selects
			' index 0, so the list has a selection before the units refresh that follows.
			Case "Zirconium (Zr)"
                cboIsotopesTD.Items.Clear()
                With cboIsotopesTD
                    .Items.Add("Zr-89")
                    .Items.Add("Zr-95")
                    .SelectedIndex = 0
                End With
        End Select

        ' This call sits outside the Select Case, so it runs once for every change of element,
        ' whether or not a case matched. When a case did match, the list already holds the new
        ' element's isotopes by now, with the first one selected.
        DecayHalfLifeUnitsTD()
    End Sub

End Class
