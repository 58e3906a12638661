' Shows one chemical element at a time on a shared preview tile, UiButton124, plus Label1, Label2,
' Label3 and Label10, using SlideUI controls. Each of the 45 element handlers here writes the same
' six things: the tile's start and end colors and its symbol, then the atomic number, name, family
' and mass as text, with one color pair per family (transition metal, lanthanide, actinide). No
' handler reads what was shown before, so the last button clicked decides the tile's content.
' Clicking the tile only works after an element has been chosen: it copies the name from Label2
' into the shared field elemento, hides Label10 and calls visualizzatesto. UiButton2 instead hides
' Label10, shows Panel2 and selects the "LIST ITEMS" entry of ComboBox1.
Imports SlideUI
Partial Public Class Form1
    Inherits UIForm

    ''' <summary>
    ''' Transition-metal handlers run from here through UiButton10_Click and share one color pair.
    ''' Because all six tile properties are overwritten in full, nothing from a previously chosen
    ''' element can remain. For example, clicking this button leaves the tile reading "Rh" with
    ''' "45", "Rhodium", "Transition metal" and "102.905".
    ''' </summary>
    Private Sub UiButton52_Click(sender As Object, e As EventArgs) Handles UiButton52.Click
        ' The three-argument FromArgb takes red, green and blue and gives an opaque color, so
        ' 255,192,255 is a pale magenta that starts the tile before the Fuchsia end color.
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        ' Putting a symbol on the tile replaces the "?" placeholder, which is what lets a later
        ' click on UiButton124 pass its check and open the detail view.
        UiButton124.Text = "Rh"
        ' The atomic number is kept only as display text, and nothing in these handlers parses it
        ' back into a number.
        Label1.Text = "45"
        ' Label2 is the value UiButton124_Click copies into elemento, so the exact spelling
        ' written here becomes elemento when the tile is clicked.
        Label2.Text = "Rhodium"
        ' Label3 gets one of three family strings in this code: "Transition metal", "Lanthanide"
        ' or "Actinide", each always paired with its own tile colors.
        Label3.Text = "Transition metal"
        ' Label10 is updated even while it is hidden. No handler here sets Label10.Visible back to
        ' True, so after the tile or UiButton2 hides it, these handlers change its text without
        ' showing it again.
        Label10.Text = "102.905"
    End Sub

    ''' <summary>
    ''' Handler numbers do not follow element order: UiButton53 shows iridium, while meitnerium, the
    ''' next element down this column, belongs to UiButton13.
    ''' </summary>
    Private Sub UiButton53_Click(sender As Object, e As EventArgs) Handles UiButton53.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Ir"
        Label1.Text = "77"
        Label2.Text = "Iridium"
        Label3.Text = "Transition metal"
        Label10.Text = "192.217"
    End Sub

    ''' <summary>
    ''' Heavy elements get a whole number with no decimal part, such as "278", because the mass is
    ''' written as plain text rather than formatted from a numeric value.
    ''' </summary>
    Private Sub UiButton13_Click(sender As Object, e As EventArgs) Handles UiButton13.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Mt"
        Label1.Text = "109"
        Label2.Text = "Meitnerium"
        Label3.Text = "Transition metal"
        Label10.Text = "278"
    End Sub

    ''' <summary>
    ''' Nickel, palladium, platinum and darmstadtium come from UiButton54, UiButton55, UiButton56
    ''' and UiButton12, in that order down the column.
    ''' </summary>
    Private Sub UiButton54_Click(sender As Object, e As EventArgs) Handles UiButton54.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Ni"
        Label1.Text = "28"
        Label2.Text = "Nickel"
        Label3.Text = "Transition metal"
        Label10.Text = "58.693"
    End Sub

    Private Sub UiButton55_Click(sender As Object, e As EventArgs) Handles UiButton55.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Pd"
        Label1.Text = "46"
        Label2.Text = "Palladium"
        Label3.Text = "Transition metal"
        Label10.Text = "106.42"
    End Sub

    Private Sub UiButton56_Click(sender As Object, e As EventArgs) Handles UiButton56.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Pt"
        Label1.Text = "78"
        Label2.Text = "Platinum"
        Label3.Text = "Transition metal"
        Label10.Text = "195.078"
    End Sub

    ''' <summary>
    ''' Darmstadtium keeps the transition-metal colors and family text, like the other elements from
    ''' 104 upward that are handled here.
    ''' </summary>
    Private Sub UiButton12_Click(sender As Object, e As EventArgs) Handles UiButton12.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Ds"
        Label1.Text = "110"
        Label2.Text = "Darmstadtium"
        Label3.Text = "Transition metal"
        Label10.Text = "271"
    End Sub

    ''' <summary>
    ''' Copper, silver, gold and roentgenium are handled by UiButton57, UiButton58, UiButton59 and
    ''' UiButton11.
    ''' </summary>
    Private Sub UiButton57_Click(sender As Object, e As EventArgs) Handles UiButton57.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Cu"
        Label1.Text = "29"
        Label2.Text = "Copper"
        Label3.Text = "Transition metal"
        Label10.Text = "63.546"
    End Sub

    Private Sub UiButton58_Click(sender As Object, e As EventArgs) Handles UiButton58.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Ag"
        Label1.Text = "47"
        Label2.Text = "Silver"
        Label3.Text = "Transition metal"
        Label10.Text = "107.868"
    End Sub

    Private Sub UiButton59_Click(sender As Object, e As EventArgs) Handles UiButton59.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Au"
        Label1.Text = "79"
        Label2.Text = "Gold"
        Label3.Text = "Transition metal"
        Label10.Text = "196.966"
    End Sub

    Private Sub UiButton11_Click(sender As Object, e As EventArgs) Handles UiButton11.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Rg"
        Label1.Text = "111"
        Label2.Text = "Roentgenium"
        Label3.Text = "Transition metal"
        Label10.Text = "272"
    End Sub

    ''' <summary>
    ''' Zinc, cadmium, mercury and copernicium, from UiButton60, UiButton61, UiButton62 and
    ''' UiButton10, are also labeled "Transition metal" and use the same colors as the columns
    ''' before them.
    ''' </summary>
    Private Sub UiButton60_Click(sender As Object, e As EventArgs) Handles UiButton60.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Zn"
        Label1.Text = "30"
        Label2.Text = "Zinc"
        Label3.Text = "Transition metal"
        Label10.Text = "65.409"
    End Sub

    Private Sub UiButton61_Click(sender As Object, e As EventArgs) Handles UiButton61.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Cd"
        Label1.Text = "48"
        Label2.Text = "Cadmium"
        Label3.Text = "Transition metal"
        Label10.Text = "112.411"
    End Sub

    Private Sub UiButton62_Click(sender As Object, e As EventArgs) Handles UiButton62.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Hg"
        Label1.Text = "80"
        Label2.Text = "Mercury"
        Label3.Text = "Transition metal"
        Label10.Text = "200.59"
    End Sub

    ''' <summary>
    ''' Last of the transition-metal handlers here. A change to that family's look has to be
    ''' repeated in all 15 of these handlers, because the colors are written inline each time.
    ''' </summary>
    Private Sub UiButton10_Click(sender As Object, e As EventArgs) Handles UiButton10.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        UiButton124.NormalEndColor = Color.Fuchsia
        UiButton124.Text = "Cn"
        Label1.Text = "112"
        Label2.Text = "Copernicium"
        Label3.Text = "Transition metal"
        Label10.Text = "285"
    End Sub

    ''' <summary>
    ''' Lanthanide handlers run from here through UiButton108_Click. They use red 255, green 192,
    ''' blue 192 as the start color and 255,128,128 as the end color, a light and a stronger pink.
    ''' </summary>
    Private Sub UiButton94_Click(sender As Object, e As EventArgs) Handles UiButton94.Click
        ' The start color changes from the transition-metal value in its blue part only, 255 down
        ' to 192. That is enough to turn the magenta tint into pink.
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "La"
        Label1.Text = "57"
        Label2.Text = "Lanthanum"
        Label3.Text = "Lanthanide"
        Label10.Text = "138.905"
    End Sub

    Private Sub UiButton95_Click(sender As Object, e As EventArgs) Handles UiButton95.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Ce"
        Label1.Text = "58"
        Label2.Text = "Cerium"
        Label3.Text = "Lanthanide"
        Label10.Text = "140.116"
    End Sub

    Private Sub UiButton96_Click(sender As Object, e As EventArgs) Handles UiButton96.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Pr"
        Label1.Text = "59"
        Label2.Text = "Praseodymium"
        Label3.Text = "Lanthanide"
        Label10.Text = "140.907"
    End Sub

    Private Sub UiButton97_Click(sender As Object, e As EventArgs) Handles UiButton97.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Nd"
        Label1.Text = "60"
        Label2.Text = "Neodymium"
        Label3.Text = "Lanthanide"
        Label10.Text = "144.24"
    End Sub

    ''' <summary>
    ''' Promethium's mass is written as "145", a whole number like the heavy transition metals, so
    ''' Label10 width varies between elements.
    ''' </summary>
    Private Sub UiButton98_Click(sender As Object, e As EventArgs) Handles UiButton98.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Pm"
        Label1.Text = "61"
        Label2.Text = "Promethium"
        Label3.Text = "Lanthanide"
        Label10.Text = "145"
    End Sub

    ''' <summary>
    ''' Button numbers are swapped here: UiButton100 shows samarium (62) and UiButton99 below shows
    ''' europium (63).
    ''' </summary>
    Private Sub UiButton100_Click(sender As Object, e As EventArgs) Handles UiButton100.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Sm"
        Label1.Text = "62"
        Label2.Text = "Samarium"
        Label3.Text = "Lanthanide"
        Label10.Text = "150.36"
    End Sub

    Private Sub UiButton99_Click(sender As Object, e As EventArgs) Handles UiButton99.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Eu"
        Label1.Text = "63"
        Label2.Text = "Europium"
        Label3.Text = "Lanthanide"
        Label10.Text = "151.96"
    End Sub

    Private Sub UiButton101_Click(sender As Object, e As EventArgs) Handles UiButton101.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Gd"
        Label1.Text = "64"
        Label2.Text = "Gadolinium"
        Label3.Text = "Lanthanide"
        Label10.Text = "157.25"
    End Sub

    Private Sub UiButton102_Click(sender As Object, e As EventArgs) Handles UiButton102.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Tb"
        Label1.Text = "65"
        Label2.Text = "Terbium"
        Label3.Text = "Lanthanide"
        Label10.Text = "158.92"
    End Sub

    ''' <summary>
    ''' Masses carry different numbers of decimals, for example "162.5" here against "167.259" for
    ''' erbium, because each string is shown exactly as written.
    ''' </summary>
    Private Sub UiButton103_Click(sender As Object, e As EventArgs) Handles UiButton103.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Dy"
        Label1.Text = "66"
        Label2.Text = "Dysprosium"
        Label3.Text = "Lanthanide"
        Label10.Text = "162.5"
    End Sub

    Private Sub UiButton104_Click(sender As Object, e As EventArgs) Handles UiButton104.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Ho"
        Label1.Text = "67"
        Label2.Text = "Holmium"
        Label3.Text = "Lanthanide"
        Label10.Text = "164.93"
    End Sub

    Private Sub UiButton105_Click(sender As Object, e As EventArgs) Handles UiButton105.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Er"
        Label1.Text = "68"
        Label2.Text = "Erbium"
        Label3.Text = "Lanthanide"
        Label10.Text = "167.259"
    End Sub

    Private Sub UiButton106_Click(sender As Object, e As EventArgs) Handles UiButton106.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Tm"
        Label1.Text = "69"
        Label2.Text = "Thulium"
        Label3.Text = "Lanthanide"
        Label10.Text = "168.93"
    End Sub

    Private Sub UiButton107_Click(sender As Object, e As EventArgs) Handles UiButton107.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Yb"
        Label1.Text = "70"
        Label2.Text = "Ytterbium"
        Label3.Text = "Lanthanide"
        Label10.Text = "173.04"
    End Sub

    ''' <summary>
    ''' Lutetium, number 71, is the last lanthanide handler and ends this color scheme.
    ''' </summary>
    Private Sub UiButton108_Click(sender As Object, e As EventArgs) Handles UiButton108.Click
        UiButton124.NormalStartColor = Color.FromArgb(255, 192, 192)
        UiButton124.NormalEndColor = Color.FromArgb(255, 128, 128)
        UiButton124.Text = "Lu"
        Label1.Text = "71"
        Label2.Text = "Lutetium"
        Label3.Text = "Lanthanide"
        Label10.Text = "174.967"
    End Sub

    ''' <summary>
    ''' Actinide handlers run from here through UiButton123_Click. They use the named colors
    ''' BlueViolet to Thistle instead of RGB values.
    ''' </summary>
    Private Sub UiButton109_Click(sender As Object, e As EventArgs) Handles UiButton109.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Ac"
        Label1.Text = "89"
        Label2.Text = "Actinium"
        Label3.Text = "Actinide"
        Label10.Text = "227"
    End Sub

    Private Sub UiButton110_Click(sender As Object, e As EventArgs) Handles UiButton110.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Th"
        Label1.Text = "90"
        Label2.Text = "Thorium"
        Label3.Text = "Actinide"
        Label10.Text = "232.03"
    End Sub

    Private Sub UiButton111_Click(sender As Object, e As EventArgs) Handles UiButton111.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Pa"
        Label1.Text = "91"
        Label2.Text = "Protactinium"
        Label3.Text = "Actinide"
        Label10.Text = "231.035"
    End Sub

    ''' <summary>
    ''' Uranium's symbol is a single letter, so the tile text may be one or two characters long.
    ''' </summary>
    Private Sub UiButton112_Click(sender As Object, e As EventArgs) Handles UiButton112.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "U"
        Label1.Text = "92"
        Label2.Text = "Uranium"
        Label3.Text = "Actinide"
        Label10.Text = "238.02"
    End Sub

    Private Sub UiButton113_Click(sender As Object, e As EventArgs) Handles UiButton113.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Np"
        Label1.Text = "93"
        Label2.Text = "Neptunium"
        Label3.Text = "Actinide"
        Label10.Text = "237"
    End Sub

    Private Sub UiButton114_Click(sender As Object, e As EventArgs) Handles UiButton114.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Pu"
        Label1.Text = "94"
        Label2.Text = "Plutonium"
        Label3.Text = "Actinide"
        Label10.Text = "244.06"
    End Sub

    Private Sub UiButton115_Click(sender As Object, e As EventArgs) Handles UiButton115.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Am"
        Label1.Text = "95"
        Label2.Text = "Americium"
        Label3.Text = "Actinide"
        Label10.Text = "243 "
    End Sub

    Private Sub UiButton116_Click(sender As Object, e As EventArgs) Handles UiButton116.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Cm"
        Label1.Text = "96"
        Label2.Text = "Curium"
        Label3.Text = "Actinide"
        Label10.Text = "247"
    End Sub

    ''' <summary>
    ''' Curium and berkelium both show "247", so Label10 alone cannot tell these two elements apart.
    ''' Label1 and Label2 can.
    ''' </summary>
    Private Sub UiButton117_Click(sender As Object, e As EventArgs) Handles UiButton117.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Bk"
        Label1.Text = "97"
        Label2.Text = "Berkelium"
        Label3.Text = "Actinide"
        Label10.Text = "247"
    End Sub

    Private Sub UiButton118_Click(sender As Object, e As EventArgs) Handles UiButton118.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Cf"
        Label1.Text = "98"
        Label2.Text = "Californium"
        Label3.Text = "Actinide"
        Label10.Text = "251"
    End Sub

    Private Sub UiButton119_Click(sender As Object, e As EventArgs) Handles UiButton119.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Es"
        Label1.Text = "99"
        Label2.Text = "Einsteinium"
        Label3.Text = "Actinide"
        Label10.Text = "252"
    End Sub

    Private Sub UiButton120_Click(sender As Object, e As EventArgs) Handles UiButton120.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Fm"
        Label1.Text = "100"
        Label2.Text = "Fermium"
        Label3.Text = "Actinide"
        Label10.Text = "257"
    End Sub

    Private Sub UiButton121_Click(sender As Object, e As EventArgs) Handles UiButton121.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Md"
        Label1.Text = "101"
        Label2.Text = "Mendelevium"
        Label3.Text = "Actinide"
        Label10.Text = "258"
    End Sub

    Private Sub UiButton122_Click(sender As Object, e As EventArgs) Handles UiButton122.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "No"
        Label1.Text = "102"
        Label2.Text = "Nobelium"
        Label3.Text = "Actinide"
        Label10.Text = "259"
    End Sub

    ''' <summary>
    ''' Lawrencium, number 103, is the last actinide handler and the highest atomic number among the
    ''' lanthanides and actinides here.
    ''' </summary>
    Private Sub UiButton123_Click(sender As Object, e As EventArgs) Handles UiButton123.Click
        UiButton124.NormalStartColor = Color.BlueViolet
        UiButton124.NormalEndColor = Color.Thistle
        UiButton124.Text = "Lr"
        Label1.Text = "103"
        Label2.Text = "Lawrencium"
        Label3.Text = "Actinide"
        Label10.Text = "262"
    End Sub

    ''' <summary>
    ''' The tile doubles as the button that opens the detail view. It acts on whatever element the
    ''' last handler above wrote, and it reads Label2 rather than its own symbol text.
    ''' </summary>
    Private Sub UiButton124_Click(sender As Object, e As EventArgs) Handles UiButton124.Click
        ' The comparison is an exact string match against "?". Every element handler overwrites
        ' Text with a symbol, and none of the handlers here set it back to "?". Only
        ' visualizzatasti does, so after a family filter or All items this warning appears again.
        If UiButton124.Text = "?" Then
            ' When nothing is chosen, this shows an error-icon popup owned by this form, and
            ' elemento and Label10 are left unchanged.
            UIMessageBoxPopup.Show(Me, "To view the information you need to select an item", UIMessageIcons.ICON_MESSAGE_ERROR)
        Else
            ' This must come before visualizzatesto, which is called next. For example, after
            ' UiButton94 is clicked, elemento becomes "Lanthanum".
            elemento = Label2.Text
            ' The mass label is hidden when the detail view opens. The element handlers do not
            ' make it visible again, although they keep updating its text.
            Label10.Visible = False
            ' This is called last, so it runs with elemento already set to the current name and
            ' Label10 already hidden.
            visualizzatesto()
        End If
    End Sub
    ''' <summary>
    ''' Opens the list view instead of a single element's details, and needs no element to be chosen
    ''' first.
    ''' </summary>
    Private Sub UiButton2_Click(sender As Object, e As EventArgs) Handles UiButton2.Click
        ' Label10 is hidden here too, as in the tile click, so the mass does not show alongside
        ' Panel2.
        Label10.Visible = False
        ' Panel2 is made visible here. Nothing in this code hides it again.
        Panel2.Visible = True
        ' The item is matched by the exact string "LIST ITEMS". When the selection changes, the
        ' combo box raises its selection events, so handlers attached to ComboBox1 run from this
        ' line.
        ComboBox1.SelectedItem = "LIST ITEMS"

    End Sub

End Class
