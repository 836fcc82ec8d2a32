''' <summary>
''' Shows the periodic table as a list of names and fills six text boxes with the details of the
''' picked element. On load the form stores itself in cApplicationForms.frmElement and adds each
''' element's name to lbElements in the order of the elements field. Because that order is kept, the
''' selection handler uses the list index directly as the position in elements. Closing clears the
''' shared slot again. The two menu handlers each keep one window of another form in its own
''' cApplicationForms slot, creating it when the slot is Nothing and otherwise bringing the stored
''' one forward.
''' </summary>
Public Class frmElements

    ' The periodic table in order of atomic number, with each element's type and its form at room
    ' temperature; elements 95 and up are not found in nature, so their form is Synthetic. Where an
    ' element has no standard atomic weight, its weight is the mass number of its longest-lived
    ' isotope.
    Private elements As New ElementCollection(New Element() {
        New Element(1, "H", "Hydrogen", 1.008, Element.TypeZ.NonMetal, Element.FormZ.Gas),
        New Element(2, "He", "Helium", 4.0026, Element.TypeZ.NobleGas, Element.FormZ.Gas),
        New Element(3, "Li", "Lithium", 6.94, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid),
        New Element(4, "Be", "Beryllium", 9.0122, Element.TypeZ.AlkaliEarthMetal, Element.FormZ.Solid),
        New Element(5, "B", "Boron", 10.81, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(6, "C", "Carbon", 12.011, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(7, "N", "Nitrogen", 14.007, Element.TypeZ.NonMetal, Element.FormZ.Gas),
        New Element(8, "O", "Oxygen", 15.999, Element.TypeZ.NonMetal, Element.FormZ.Gas),
        New Element(9, "F", "Fluorine", 18.998, Element.TypeZ.NonMetal, Element.FormZ.Gas),
        New Element(10, "Ne", "Neon", 20.18, Element.TypeZ.NobleGas, Element.FormZ.Gas),
        New Element(11, "Na", "Sodium", 22.99, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid),
        New Element(12, "Mg", "Magnesium", 24.305, Element.TypeZ.AlkaliEarthMetal, Element.FormZ.Solid),
        New Element(13, "Al", "Aluminium", 26.982, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(14, "Si", "Silicon", 28.085, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(15, "P", "Phosphorus", 30.974, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(16, "S", "Sulfur", 32.06, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(17, "Cl", "Chlorine", 35.45, Element.TypeZ.NonMetal, Element.FormZ.Gas),
        New Element(18, "Ar", "Argon", 39.948, Element.TypeZ.NobleGas, Element.FormZ.Gas),
        New Element(19, "K", "Potassium", 39.098, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid),
        New Element(20, "Ca", "Calcium", 40.078, Element.TypeZ.AlkaliEarthMetal, Element.FormZ.Solid),
        New Element(21, "Sc", "Scandium", 44.956, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(22, "Ti", "Titanium", 47.867, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(23, "V", "Vanadium", 50.942, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(24, "Cr", "Chromium", 51.996, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(25, "Mn", "Manganese", 54.938, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(26, "Fe", "Iron", 55.845, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(27, "Co", "Cobalt", 58.933, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(28, "Ni", "Nickel", 58.693, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(29, "Cu", "Copper", 63.546, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(30, "Zn", "Zinc", 65.38, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(31, "Ga", "Gallium", 69.723, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(32, "Ge", "Germanium", 72.63, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(33, "As", "Arsenic", 74.922, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(34, "Se", "Selenium", 78.971, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(35, "Br", "Bromine", 79.904, Element.TypeZ.NonMetal, Element.FormZ.Liquid),
        New Element(36, "Kr", "Krypton", 83.798, Element.TypeZ.NobleGas, Element.FormZ.Gas),
        New Element(37, "Rb", "Rubidium", 85.468, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid),
        New Element(38, "Sr", "Strontium", 87.62, Element.TypeZ.AlkaliEarthMetal, Element.FormZ.Solid),
        New Element(39, "Y", "Yttrium", 88.906, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(40, "Zr", "Zirconium", 91.224, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(41, "Nb", "Niobium", 92.906, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(42, "Mo", "Molybdenum", 95.95, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(43, "Tc", "Technetium", 98, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(44, "Ru", "Ruthenium", 101.07, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(45, "Rh", "Rhodium", 102.91, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(46, "Pd", "Palladium", 106.42, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(47, "Ag", "Silver", 107.87, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(48, "Cd", "Cadmium", 112.41, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(49, "In", "Indium", 114.82, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(50, "Sn", "Tin", 118.71, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(51, "Sb", "Antimony", 121.76, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(52, "Te", "Tellurium", 127.6, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(53, "I", "Iodine", 126.9, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(54, "Xe", "Xenon", 131.29, Element.TypeZ.NobleGas, Element.FormZ.Gas),
        New Element(55, "Cs", "Caesium", 132.91, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid),
        New Element(56, "Ba", "Barium", 137.33, Element.TypeZ.AlkaliEarthMetal, Element.FormZ.Solid),
        New Element(57, "La", "Lanthanum", 138.91, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(58, "Ce", "Cerium", 140.12, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(59, "Pr", "Praseodymium", 140.91, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(60, "Nd", "Neodymium", 144.24, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(61, "Pm", "Promethium", 145, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(62, "Sm", "Samarium", 150.36, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(63, "Eu", "Europium", 151.96, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(64, "Gd", "Gadolinium", 157.25, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(65, "Tb", "Terbium", 158.93, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(66, "Dy", "Dysprosium", 162.5, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(67, "Ho", "Holmium", 164.93, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(68, "Er", "Erbium", 167.26, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(69, "Tm", "Thulium", 168.93, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(70, "Yb", "Ytterbium", 173.05, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(71, "Lu", "Lutetium", 174.97, Element.TypeZ.Lanthanide, Element.FormZ.Solid),
        New Element(72, "Hf", "Hafnium", 178.49, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(73, "Ta", "Tantalum", 180.95, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(74, "W", "Tungsten", 183.84, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(75, "Re", "Rhenium", 186.21, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(76, "Os", "Osmium", 190.23, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(77, "Ir", "Iridium", 192.22, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(78, "Pt", "Platinum", 195.08, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(79, "Au", "Gold", 196.97, Element.TypeZ.TransitionMetal, Element.FormZ.Solid),
        New Element(80, "Hg", "Mercury", 200.59, Element.TypeZ.TransitionMetal, Element.FormZ.Liquid),
        New Element(81, "Tl", "Thallium", 204.38, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(82, "Pb", "Lead", 207.2, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(83, "Bi", "Bismuth", 208.98, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(84, "Po", "Polonium", 209, Element.TypeZ.OtherMetal, Element.FormZ.Solid),
        New Element(85, "At", "Astatine", 210, Element.TypeZ.NonMetal, Element.FormZ.Solid),
        New Element(86, "Rn", "Radon", 222, Element.TypeZ.NobleGas, Element.FormZ.Gas),
        New Element(87, "Fr", "Francium", 223, Element.TypeZ.AlkaliMetal, Element.FormZ.Solid),
        New Element(88, "Ra", "Radium", 226, Element.TypeZ.AlkaliEarthMetal, Element.FormZ.Solid),
        New Element(89, "Ac", "Actinium", 227, Element.TypeZ.Actinide, Element.FormZ.Solid),
        New Element(90, "Th", "Thorium", 232.04, Element.TypeZ.Actinide, Element.FormZ.Solid),
        New Element(91, "Pa", "Protactinium", 231.04, Element.TypeZ.Actinide, Element.FormZ.Solid),
        New Element(92, "U", "Uranium", 238.03, Element.TypeZ.Actinide, Element.FormZ.Solid),
        New Element(93, "Np", "Neptunium", 237, Element.TypeZ.Actinide, Element.FormZ.Solid),
        New Element(94, "Pu", "Plutonium", 244, Element.TypeZ.Actinide, Element.FormZ.Solid),
        New Element(95, "Am", "Americium", 243, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(96, "Cm", "Curium", 247, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(97, "Bk", "Berkelium", 247, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(98, "Cf", "Californium", 251, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(99, "Es", "Einsteinium", 252, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(100, "Fm", "Fermium", 257, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(101, "Md", "Mendelevium", 258, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(102, "No", "Nobelium", 259, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(103, "Lr", "Lawrencium", 266, Element.TypeZ.Actinide, Element.FormZ.Synthetic),
        New Element(104, "Rf", "Rutherfordium", 267, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(105, "Db", "Dubnium", 268, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(106, "Sg", "Seaborgium", 269, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(107, "Bh", "Bohrium", 270, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(108, "Hs", "Hassium", 269, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(109, "Mt", "Meitnerium", 278, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(110, "Ds", "Darmstadtium", 281, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(111, "Rg", "Roentgenium", 282, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(112, "Cn", "Copernicium", 285, Element.TypeZ.TransitionMetal, Element.FormZ.Synthetic),
        New Element(113, "Nh", "Nihonium", 286, Element.TypeZ.OtherMetal, Element.FormZ.Synthetic),
        New Element(114, "Fl", "Flerovium", 289, Element.TypeZ.OtherMetal, Element.FormZ.Synthetic),
        New Element(115, "Mc", "Moscovium", 290, Element.TypeZ.OtherMetal, Element.FormZ.Synthetic),
        New Element(116, "Lv", "Livermorium", 293, Element.TypeZ.OtherMetal, Element.FormZ.Synthetic),
        New Element(117, "Ts", "Tennessine", 294, Element.TypeZ.NonMetal, Element.FormZ.Synthetic),
        New Element(118, "Og", "Oganesson", 294, Element.TypeZ.NobleGas, Element.FormZ.Synthetic)})

    ''' <summary>
    ''' Setting the slot to Nothing on closing lets a check for Nothing, like those in the menu
    ''' handlers below, tell that this window is gone. Left set, the slot would keep a reference to
    ''' a closed form.
    ''' </summary>
    Private Sub frmElements_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'this event allows the global var to be destroyed
        cApplicationForms.frmElement = Nothing
    End Sub

    ''' <summary>
    ''' Runs before the form is first shown. Adding items does not select one, so
    ''' lbElements_SelectedIndexChanged first runs when a name is picked, after the list is full.
    ''' </summary>
    Private Sub frmElements_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'this event will set the global var to this instance of the form
        cApplicationForms.frmElement = Me
        'the list shows the names in the collection's order, so an index picks the same element
        For Each elementA As Element In elements
            ' Only the name string goes into the list, not the Element, so the match back to an
            ' element rests on position alone. Sorting lbElements, or removing an item from only
            ' one side, would show another element's details.
            lbElements.Items.Add(elementA.Name)
        Next
    End Sub

    ''' <summary>
    ''' Reads the element at the list's selected index and copies its six values into the text
    ''' boxes, replacing what the last pick showed.
    ''' </summary>
    Private Sub lbElements_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbElements.SelectedIndexChanged
        ' Worked case: picking the tenth name, Neon, sets SelectedIndex to 9, and elements(9) has
        ' to be that same entry for the boxes to show atomic number 10 and symbol Ne.
        Dim elementA As Element = elements(lbElements.SelectedIndex)
        ' Each pick overwrites all six boxes, so no value from an earlier pick can stay behind.
        txtAtomicNumber.Text = elementA.AtomicNumber
        txtSymbol.Text = elementA.Symbol
        txtName.Text = elementA.Name
        ' The weight appears as it is stored in the table, with no formatting here. An entry given
        ' only as a whole mass number, such as element 43, shows that whole number.
        txtAtomicWeight.Text = elementA.AtomicWeight
        ' Type and form reach the user through Element's getNameType and getFormOf, not through
        ' the TypeZ and FormZ values held in the table, so the text shown for them is decided in
        ' Element.
        txtType.Text = elementA.getNameType
        ' Every box is filled from the one elementA read at the top, so the six boxes always
        ' describe the same element.
        txtForm.Text = elementA.getFormOf
    End Sub

    ''' <summary>
    ''' Keeps at most one file-attributes window reachable through
    ''' cApplicationForms.frmFileAttribute. The first click creates and shows it, and while the slot
    ''' stays set each later click raises that same window instead of making another.
    ''' </summary>
    Private Sub FileAttributesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileAttributesToolStripMenuItem.Click
        'opens the file attributes form
        If cApplicationForms.frmFileAttribute Is Nothing Then
            ' The opener fills the slot, and nothing in this handler empties it. A new window can
            ' open after this one closes only if its own closing clears
            ' cApplicationForms.frmFileAttribute, the way frmElements_FormClosing clears
            ' frmElement.
            cApplicationForms.frmFileAttribute = New frmFileAttributes
            ' Show is modeless: the handler returns at once and both windows stay usable side by
            ' side.
            cApplicationForms.frmFileAttribute.Show()
        Else
            ' Puts the stored window above the others, so a second click reaches the window
            ' already open rather than making a duplicate.
            cApplicationForms.frmFileAttribute.BringToFront()
            ' Focus after BringToFront gives the raised window the keyboard, so typing goes to it
            ' at once.
            cApplicationForms.frmFileAttribute.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Follows the file-attributes pattern with its own slot, cApplicationForms.frmConvertBytes.
    ''' The two slots are separate, so both tool windows can be open at once, each no more than
    ''' once.
    ''' </summary>
    Private Sub ByteConvertorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByteConvertorToolStripMenuItem.Click
        'opens the byte converter form
        If cApplicationForms.frmConvertBytes Is Nothing Then
            ' A new frmByteConverter is made only when the slot is Nothing. As above, reopening
            ' after a close depends on that form setting the slot back to Nothing when it closes.
            cApplicationForms.frmConvertBytes = New frmByteConverter
            ' Shown modeless as well, so the element list stays usable while the converter is
            ' open.
            cApplicationForms.frmConvertBytes.Show()
        Else
            ' The converter already open is raised and focused instead of being replaced.
            cApplicationForms.frmConvertBytes.BringToFront()
            cApplicationForms.frmConvertBytes.Focus()
        End If
    End Sub

End Class
