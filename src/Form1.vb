''' <summary>
''' Looks up a chemical element by its symbol and shows its atomic mass, category and name, and
''' offers menu commands that open more windows, help files and a website. Button1 is the only
''' handler that changes data. It reads TextBox1, sets the form's am, type and elementName fields in
''' one branch of a long If chain, and then writes them to TextBox2, TextBox3 and TextBox4. If no
''' branch matches, it clears those boxes and shows an error instead. The menu handlers are
''' independent of each other and of the lookup: they open further Form1 windows, call Show on Calc,
''' Notepad and About, or hand files in the program folder and a web address to the shell.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Each window gets its own copy of the fields, so a lookup in one window never changes what
    ''' another displays.
    ''' </summary>
    Private Sub NewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewWindowToolStripMenuItem.Click
        ' A fresh Form1 starts with empty text boxes and its own unset fields. It is given no
        ' owner, so it is not tied to this window through Form ownership.
        Dim newform As New Form1
        ' Show is non-modal and returns at once, so both windows stay usable. The new window stays
        ' open after the local variable goes out of scope.
        newform.Show()

    End Sub

    ''' <summary>
    ''' Closes only this window, so other windows opened through New Window stay open.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' These fields persist between clicks and belong to one window.
    ''' </summary>
    Dim el As String
    ''' <summary>
    ''' Category text for TextBox3. Every matching branch sets it, so after a successful lookup it
    ''' never keeps the category of the previous element.
    ''' </summary>
    Dim type As String
    ''' <summary>
    ''' Display name for TextBox4. It is written exactly as the branch spells it.
    ''' </summary>
    Dim elementName As String
    Dim notfound As String
    ''' <summary>
    ''' The mass is kept as text and converted only when it is displayed, at the end of
    ''' Button1_Click. Each branch can therefore write the value as a literal with any number of
    ''' digits, and the conversion decides how it looks.
    ''' </summary>
    Dim am As String
    ''' <summary>
    ''' Looks up the symbol typed in TextBox1, stores its mass, category and name in the form's
    ''' fields and displays them.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The text is used as typed, with no trimming. " Ca" or "Ca " will not match and ends in
        ' the not-found message.
        el = TextBox1.Text
        'List of Elements
        ' Each test is an exact, case-sensitive match against two spellings only: the usual
        ' capitalised symbol and all lower case. "CA" or "cA" match nothing and fall to the Else
        ' branch. Since at most one branch can match, the order of the branches does not change
        ' any result, and new elements can go anywhere before Else.
        If el = "H" Or el = "h" Then
            ' The string is read by Val, which always takes the period as the decimal point, and
            ' the number is shown in the current culture's format, which drops trailing zeros, so
            ' "4.00260" shows as 4.0026, "83.80" as 83.8 and "98.00" as 98.
            am = "1.007825"
            ' Every matching branch sets am, type and elementName together. A new branch that left
            ' one of them out would display whatever that field still held from the previous
            ' lookup in this window.
            type = "Non-Metals"
            elementName = "Hydrogen"
        ElseIf el = "He" Or el = "he" Then
            am = "4.00260"
            type = "Inert Gasses"
            elementName = "Helium"
        ElseIf el = "Li" Or el = "li" Then
            am = "6.941"
            type = "Metals"
            elementName = "Lithium"
        ElseIf el = "Be" Or el = "be" Then
            am = "9.0122"
            type = "Metals"
            elementName = "Beryllium"
        ElseIf el = "B" Or el = "b" Then
            am = "10.811"
            type = "Semi-Conductors"
            elementName = "Boron"
        ElseIf el = "C" Or el = "c" Then
            am = "12.011"
            type = "Non-Metals"
            elementName = "Carbon"
        ElseIf el = "N" Or el = "n" Then
            am = "14.007"
            type = "Non-Metals"
            elementName = "Nitrogen"
        ElseIf el = "O" Or el = "o" Then
            am = "15.999"
            type = "Non-Metals"
            elementName = "Oxygen"
        ElseIf el = "F" Or el = "f" Then
            am = "18.998"
            type = "Non-Metals"
            elementName = "Flourine"
        ElseIf el = "Ne" Or el = "ne" Then
            am = "20.180"
            type = "Inert Gasses"
            elementName = "Neon"
        ElseIf el = "Na" Or el = "na" Then
            am = "22.990"
            type = "Metals"
            elementName = "Sodium"
        ElseIf el = "Mg" Or el = "mg" Then
            am = "24.305"
            type = "Metals"
            elementName = "Magnesium"
        ElseIf el = "Al" Or el = "al" Then
            am = "26.982"
            type = "Metals"
            elementName = "Aluminum"
        ElseIf el = "Si" Or el = "si" Then
            am = "28.086"
            type = "Semi-Conductors"
            elementName = "Silicon"
        ElseIf el = "P" Or el = "p" Then
            am = "30.974"
            type = "Non-Metals"
            elementName = "Phosphorus"
        ElseIf el = "S" Or el = "s" Then
            am = "32.065"
            type = "Non-Metals"
            elementName = "Sulphur"
        ElseIf el = "Cl" Or el = "cl" Then
            am = "35.453"
            type = "Non-Metals"
            elementName = "Chlorine"
        ElseIf el = "Ar" Or el = "ar" Then
            am = "39.948"
            type = "Inert Gasses"
            elementName = "Argon"
        ElseIf el = "K" Or el = "k" Then
            am = "39.098"
            type = "Metals"
            elementName = "Potassium"
        ElseIf el = "Ca" Or el = "ca" Then
            am = "40.078"
            type = "Metals"
            elementName = "Calcium"
        ElseIf el = "Sc" Or el = "sc" Then
            am = "44.956"
            type = "Metals"
            elementName = "Scandium"
        ElseIf el = "Ti" Or el = "ti" Then
            am = "47.867"
            type = "Metals"
            elementName = "Titanium"
        ElseIf el = "V" Or el = "v" Then
            am = "50.942"
            type = "Metals"
            elementName = "Vanadium"
        ElseIf el = "Cr" Or el = "cr" Then
            am = "51.996"
            type = "Metals"
            elementName = "Chromium"
        ElseIf el = "Mn" Or el = "mn" Then
            am = "54.938"
            type = "Metals"
            elementName = "Manganese"
        ElseIf el = "Fe" Or el = "fe" Then
            am = "55.845"
            type = "Metals"
            elementName = "Iron"
        ElseIf el = "Co" Or el = "co" Then
            am = "58.933"
            type = "Metals"
            elementName = "Cobalt"
        ElseIf el = "Ni" Or el = "ni" Then
            am = "58.693"
            type = "Metals"
            elementName = "Nickel"
        ElseIf el = "Cu" Or el = "cu" Then
            am = "63.546"
            type = "Metals"
            elementName = "Copper"
        ElseIf el = "Zn" Or el = "zn" Then
            am = "65.39"
            type = "Metals"
            elementName = "Zinc"
        ElseIf el = "Ga" Or el = "ga" Then
            am = "69.723"
            type = "Metals"
            elementName = "Gallium"
        ElseIf el = "Ge" Or el = "ge" Then
            am = "72.61"
            type = "Semi-Conductors"
            elementName = "Germanium"
        ElseIf el = "As" Or el = "as" Then
            am = "74.922"
            type = "Semi-Conductors"
            elementName = "Arsenic"
        ElseIf el = "Se" Or el = "se" Then
            am = "78.96"
            type = "Non-Metals"
            elementName = "Selenium"
        ElseIf el = "Br" Or el = "br" Then
            am = "79.904"
            type = "Non-Metals"
            elementName = "Bromine"
        ElseIf el = "Kr" Or el = "kr" Then
            am = "83.80"
            type = "Inert Gasses"
            elementName = "Krypton"
        ElseIf el = "Rb" Or el = "rb" Then
            am = "85.468"
            type = "Metals"
            elementName = "Rubidium"
        ElseIf el = "Sr" Or el = "sr" Then
            am = "87.62"
            type = "Metals"
            elementName = "Strontium"
        ElseIf el = "Y" Or el = "y" Then
            am = "88.906"
            type = "Metals"
            elementName = "Yttrium"
        ElseIf el = "Zr" Or el = "zr" Then
            am = "91.224"
            type = "Metals"
            elementName = "Zirconium"
        ElseIf el = "Nb" Or el = "nb" Then
            am = "92.906"
            type = "Metals"
            elementName = "Niobium"
        ElseIf el = "Mo" Or el = "mo" Then
            am = "95.94"
            type = "Metals"
            elementName = "Molybdenum"
        ElseIf el = "Tc" Or el = "tc" Then
            am = "98.00"
            type = "Metals"
            elementName = "Technetium"
        ElseIf el = "Ru" Or el = "ru" Then
            am = "101.07"
            type = "Metals"
            elementName = "Ruthenium"
        ElseIf el = "Rh" Or el = "rh" Then
            am = "102.91"
            type = "Metals"
            elementName = "Rhodium"
        ElseIf el = "Pd" Or el = "pd" Then
            am = "106.42"
            type = "Metals"
            elementName = "Palladium"
        ElseIf el = "Ag" Or el = "ag" Then
            am = "107.87"
            type = "Metals"
            elementName = "Silver"
        ElseIf el = "Cd" Or el = "cd" Then
            am = "112.41"
            type = "Metals"
            elementName = "Cadmium"
        ElseIf el = "In" Or el = "in" Then
            am = "114.82"
            type = "Metals"
            elementName = "Indium"
        ElseIf el = "Sn" Or el = "sn" Then
            am = "118.71"
            type = "Metals"
            elementName = "Tin"
        ElseIf el = "Sb" Or el = "sb" Then
            am = "121.76"
            type = "Semi-Conductors"
            elementName = "Antimony"
        ElseIf el = "Te" Or el = "te" Then
            am = "127.60"
            type = "Semi-Conductors"
            elementName = "Tellurium"
        ElseIf el = "I" Or el = "i" Then
            am = "126.90"
            type = "Non-Metals"
            elementName = "Iodine"
        ElseIf el = "Xe" Or el = "xe" Then
            am = "131.29"
            type = "Inert Gasses"
            elementName = "Xenon"
        ElseIf el = "Cs" Or el = "cs" Then
            am = "132.91"
            type = "Metals"
            elementName = "Cesium"
        ElseIf el = "Ba" Or el = "ba" Then
            am = "137.33"
            type = "Metals"
            elementName = "Barium"
        ElseIf el = "La" Or el = "la" Then
            am = "138.91"
            type = "Metals"
            elementName = "Lanthanum"
        ElseIf el = "Hf" Or el = "hf" Then
            am = "178.49"
            type = "Metals"
            elementName = "Hafnium"
        ElseIf el = "Ta" Or el = "ta" Then
            am = "180.95"
            type = "Metals"
            elementName = "Tantalum"
        ElseIf el = "W" Or el = "w" Then
            am = "183.84"
            type = "Metals"
            elementName = "Tungsten"
        ElseIf el = "Re" Or el = "re" Then
            am = "186.21"
            type = "Metals"
            elementName = "Rhenium"
        ElseIf el = "Os" Or el = "os" Then
            am = "190.23"
            type = "Metals"
            elementName = "Osmium"
        ElseIf el = "Ir" Or el = "ir" Then
            am = "192.22"
            type = "Metals"
            elementName = "Iridium"
        ElseIf el = "Pt" Or el = "pt" Then
            am = "195.08"
            type = "Metals"
            elementName = "Platinum"
        ElseIf el = "Au" Or el = "au" Then
            am = "196.97"
            type = "Metals"
            elementName = "Gold"
        ElseIf el = "Hg" Or el = "hg" Then
            am = "200.59"
            type = "Metals"
            elementName = "Mercury"
        ElseIf el = "Tl" Or el = "tl" Then
            am = "204.38"
            type = "Metals"
            elementName = "Thallium"
        ElseIf el = "Pb" Or el = "pb" Then
            am = "207.2"
            type = "Metals"
            elementName = "Lead"
        ElseIf el = "Bi" Or el = "bi" Then
            am = "208.98"
            type = "Metals"
            elementName = "Bismuth"
        ElseIf el = "Po" Or el = "po" Then
            am = "209.00"
            type = "Semi-Conductors"
            elementName = "Polonium"
        ElseIf el = "At" Or el = "at" Then
            am = "210.00"
            type = "Semi-Conductors"
            elementName = "Astatine"
        ElseIf el = "Rn" Or el = "rn" Then
            am = "222.00"
            type = "Inert Gasses"
            elementName = "Radon"
        ElseIf el = "Fr" Or el = "fr" Then
            am = "223.00"
            type = "Metals"
            elementName = "Francium"
        ElseIf el = "Ra" Or el = "ra" Then
            am = "226.00"
            type = "Metals"
            elementName = "Radium"
        ElseIf el = "Lr" Or el = "lr" Then
            am = "262.00"
            ' This text is shown in TextBox3 exactly as written, parenthesis included. It differs
            ' from the five category strings that every other branch uses.
            type = "Metals(presumably)"
            elementName = "Lawrencium"
        ElseIf el = "Ac" Or el = "ac" Then
            am = "227.00"
            type = "Metals"
            elementName = "Actinium"
        ElseIf el = "Rf" Or el = "rf" Then
            am = "261.00"
            type = "Metals"
            elementName = "Ruherfordium"
        ElseIf el = "Db" Or el = "db" Then
            am = "262.00"
            type = "Metals"
            elementName = "Dubnium"
        ElseIf el = "Sg" Or el = "sg" Then
            am = "266.00"
            type = "Metals"
            elementName = "Seaborgium"
        ElseIf el = "Bh" Or el = "bh" Then
            am = "264.00"
            type = "Metals"
            elementName = "Bohrium"
        ElseIf el = "Hs" Or el = "hs" Then
            am = "269.00"
            type = "Metals"
            elementName = "Hessium"
        ElseIf el = "Mt" Or el = "mt" Then
            am = "268.00"
            type = "Metals"
            elementName = "Meltnerium"
        ElseIf el = "Uun" Or el = "uun" Then
            ' Three-letter symbols follow the same two-spelling rule: "Uun" and "uun" match, while
            ' "UUN" or "UuN" falls to the error message.
            am = "271.00"
            type = "Metals"
            elementName = "Ununnilium"
        ElseIf el = "Uuu" Or el = "uuu" Then
            am = "272.00"
            type = "Metals"
            elementName = "Unununium"
        ElseIf el = "Uub" Or el = "uub" Then
            am = "277.00"
            type = "Metals"
            elementName = "Ununbium"
        ElseIf el = "Uuq" Or el = "uuq" Then
            am = "289.00"
            type = "Metals"
            elementName = "Ununquadium"
        ElseIf el = "Uup" Or el = "uup" Then
            notfound = "Unknown"
            ' Val also turns this "000" into 0, so Ununpentium shows a mass of 0 as well.
            am = "000"
            type = "Metals"
            elementName = "Ununpentium"
        ElseIf el = "Uuh" Or el = "uuh" Then
            ' "000" converts to 0, so this element and the next show a mass of 0.
            am = "000"
            type = "Metals"
            elementName = "Ununhexium"
        ElseIf el = "Uuo" Or el = "uuo" Then
            am = "000"
            type = "Inert Gasses"
            elementName = "Ununoctium"
        ElseIf el = "Ce" Or el = "ce" Then
            am = "140.12"
            ' Cerium through Lutetium and Thorium through Nobelium all use this one category
            ' string, so TextBox3 shows the same text for both series. Lanthanum and Actinium are
            ' not in this group; they are set to "Metals" earlier in the chain.
            type = "Lanthanides and actinides"
            elementName = "Cerium"
        ElseIf el = "Pr" Or el = "pr" Then
            am = "140.91"
            type = "Lanthanides and actinides"
            elementName = "Praseodymium"
        ElseIf el = "Nd" Or el = "nd" Then
            am = "144.24"
            type = "Lanthanides and actinides"
            elementName = "Neodymium"
        ElseIf el = "Pm" Or el = "pm" Then
            ' This is whole-number text with no decimal part. Val("145") gives 145, which is the
            ' same display that "145.00" would produce.
            am = "145"
            type = "Lanthanides and actinides"
            elementName = "Promethium"
        ElseIf el = "Sm" Or el = "sm" Then
            am = "150.36"
            type = "Lanthanides and actinides"
            elementName = "Samarium"
        ElseIf el = "Eu" Or el = "eu" Then
            am = "151.96"
            type = "Lanthanides and actinides"
            elementName = "Europium"
        ElseIf el = "Gd" Or el = "gd" Then
            am = "157.25"
            type = "Lanthanides and actinides"
            elementName = "Gadolinium"
        ElseIf el = "Tb" Or el = "tb" Then
            am = "158.93"
            type = "Lanthanides and actinides"
            elementName = "Terbium"
        ElseIf el = "Dy" Or el = "dy" Then
            am = "162.50"
            type = "Lanthanides and actinides"
            elementName = "Dysprosium"
        ElseIf el = "Ho" Or el = "ho" Then
            am = "164.93"
            type = "Lanthanides and actinides"
            elementName = "Holmium"
        ElseIf el = "Er" Or el = "er" Then
            am = "167.26"
            type = "Lanthanides and actinides"
            elementName = "Erbium"
        ElseIf el = "Tm" Or el = "tm" Then
            am = "168.93"
            type = "Lanthanides and actinides"
            elementName = "Thulium"
        ElseIf el = "Yb" Or el = "yb" Then
            am = "173.04"
            type = "Lanthanides and actinides"
            elementName = "Ytterbium"
        ElseIf el = "Lu" Or el = "lu" Then
            am = "174.97"
            type = "Lanthanides and actinides"
            elementName = "Lutetium"
        ElseIf el = "Th" Or el = "th" Then
            am = "232.04"
            type = "Lanthanides and actinides"
            elementName = "Thorium"
        ElseIf el = "Pa" Or el = "pa" Then
            am = "231.04"
            type = "Lanthanides and actinides"
            elementName = "Protactinium"
        ElseIf el = "U" Or el = "u" Then
            am = "238.03"
            type = "Lanthanides and actinides"
            elementName = "Uranium"
        ElseIf el = "Np" Or el = "np" Then
            am = "237.00"
            type = "Lanthanides and actinides"
            elementName = "Neptunium"
        ElseIf el = "Pu" Or el = "pu" Then
            am = "244.00"
            type = "Lanthanides and actinides"
            elementName = "Plutonium"
        ElseIf el = "Am" Or el = "am" Then
            am = "243.00"
            type = "Lanthanides and actinides"
            elementName = "Americium"
        ElseIf el = "Cm" Or el = "cm" Then
            am = "247.00"
            type = "Lanthanides and actinides"
            elementName = "Curium"
        ElseIf el = "Bk" Or el = "bk" Then
            am = "247.00"
            type = "Lanthanides and actinides"
            elementName = "Berkelium"
        ElseIf el = "Cf" Or el = "cf" Then
            am = "251.00"
            type = "Lanthanides and actinides"
            elementName = "Californium"
        ElseIf el = "Es" Or el = "es" Then
            am = "252.00"
            type = "Lanthanides and actinides"
            elementName = "Einsteinium"
        ElseIf el = "Fm" Or el = "fm" Then
            am = "257.00"
            type = "Lanthanides and actinides"
            elementName = "Fermium"
        ElseIf el = "Md" Or el = "md" Then
            am = "258.00"
            type = "Lanthanides and actinides"
            elementName = "Mendelevium"
        ElseIf el = "No" Or el = "no" Then
            am = "259.00"
            type = "Lanthanides and actinides"
            elementName = "Nobelium"
        Else
            ' MsgBox is modal, so the three text boxes are cleared only after the user dismisses
            ' the message. Any text that matches no branch ends here, for example "CA", "Xx" or a
            ' symbol with a trailing space.
            MsgBox("Element not found! Please make sure that the element you are looking for does exist, or check your characters case." & vbNewLine & vbNewLine & "If you don't find the element you are looking for here, please report back to me." & vbNewLine & vbNewLine & "Or if you are a developer, you can add it yourself. The source code is available within the application's folder", MsgBoxStyle.Critical, "Error! Element not found.")
            ' The output boxes are emptied so that a previous result is not left beside the error.
            ' The am, type and elementName fields are not reset, and they still hold the values
            ' from the last successful lookup.
            TextBox2.Clear()
            TextBox3.Clear()
            TextBox4.Clear()
            ' Leaving here skips the display lines below. Without it, those lines would write the
            ' stale field values from the last successful lookup back into the boxes that were
            ' just cleared.
            Exit Sub
        End If
        ' The Double from Val is turned into text implicitly on assignment. For example, Lead's
        ' "207.2" shows as 207.2 and Promethium's "145" as 145. Under a culture whose decimal
        ' separator is a comma, Lead would show as 207,2.
        TextBox2.Text = Val(am)
        ' Category and name are plain strings and are shown exactly as the matching branch set
        ' them. Only the mass goes through a conversion.
        TextBox3.Text = type
        TextBox4.Text = elementName
    End Sub

    Private Sub HowToUseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseToolStripMenuItem.Click
        ' The file is taken from the program's own folder, whatever the working directory, and
        ' opened with the program associated with its file type. If the file is missing there,
        ' Process.Start throws, and nothing here catches it.
        Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Read Me.txt"))
    End Sub

    ''' <summary>
    ''' As with the read-me, a missing image makes Process.Start throw, and nothing in this handler
    ''' catches it.
    ''' </summary>
    Private Sub ViewPeriodicTableToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewPeriodicTableToolStripMenuItem.Click
        ' Opened by file association from the program's folder, like the read-me file.
        Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "periodic_table.jpg"))
    End Sub

 
    ''' <summary>
    ''' Process.Start returns as soon as the shell has been asked to open the address. This handler
    ''' neither waits for nor tracks the browser, and any error from the shell reaches the caller
    ''' uncaught.
    ''' </summary>
    Private Sub VisitWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitWebsiteToolStripMenuItem.Click
        ' The URL is handed to the shell, which opens it in the user's default browser.
        Process.Start("http://www.chemistry-tools.example")
    End Sub

    Private Sub SimpleCalculatorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleCalculatorToolStripMenuItem.Click
        ' No new instance is created here, unlike New Window for Form1, so repeated clicks call
        ' Show on the same Calc object.
        Calc.Show()
    End Sub

    Private Sub NotepadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotepadToolStripMenuItem.Click
        ' As with Calc, this calls Show on an existing Notepad object rather than creating a new
        ' window each time.
        Notepad.Show()
    End Sub

    ''' <summary>
    ''' Same file as the "How to use" item, so the two menu entries behave identically.
    ''' </summary>
    Private Sub ReadMefirstTimeUsersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMefirstTimeUsersToolStripMenuItem.Click
        ' Both this item and How to use build the path the same way. A change to the file name or
        ' its location has to be made in both handlers, or the two menu entries will open
        ' different files.
        Process.Start(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Read Me.txt"))
    End Sub

    ''' <summary>
    ''' Like the other menu handlers, this leaves this window's lookup fields and text boxes
    ''' untouched, so the current result stays on screen.
    ''' </summary>
    Private Sub DeveloperToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeveloperToolStripMenuItem.Click
        ' As with Calc, this calls Show on an existing About object.
        About.Show()
    End Sub
End Class
