Partial Public Class Form1
    Inherits SlideUI.UIForm

    ''' <summary>
    ''' All element handlers follow one pattern: set the tile's two colours, then the symbol, then
    ''' the four labels. Each handler writes every field, so nothing from an earlier click stays on
    ''' screen. A new element handler must also set all seven values.
    ''' </summary>
    Private Sub UiButton83_Click(sender As Object, e As EventArgs) Handles UiButton83.Click
        ' The start and end colour pair stands for the category, not the element. Every handler
        ' with the same Label3 text uses the same pair. Changing a category's colours means
        ' editing every handler of that category, or the tile will disagree with the category
        ' label.
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 255, 255)
        ' The end colour is written on every click, just like the start colour. A tile that last
        ' showed another category therefore never keeps half of that category's gradient.
        Me.UiButton124.NormalEndColor = Color.Cyan
        ' The tile text is the symbol only. The full name goes to Label2.
        Me.UiButton124.Text = "At"
        ' The atomic number is a string literal. No arithmetic or lookup uses it, so it must be
        ' typed to match the element by hand.
        Me.Label1.Text = "85"
        ' Label2 and Label3 are plain Text writes that replace whatever the previous click left.
        ' Clicking Astatine after Boron, for example, turns Boron and Metalloid into Astatine and
        ' Halogen.
        Me.Label2.Text = "Astatine"
        ' "Halogen" is the same text the Ununseptium handler writes. That shared string is the
        ' only link between the two handlers, so the two must be kept spelt the same.
        Me.Label3.Text = "Halogen"
        ' The mass is only displayed text and is never converted to a number here. Its format,
        ' digits and decimal mark are shown exactly as written in each handler.
        Me.Label10.Text = "210"
    End Sub

    ''' <summary>
    ''' Button numbers do not follow atomic number or table position. The Handles clause binds each
    ''' handler to its button, so the element comes from this body, not from the button's name.
    ''' </summary>
    Private Sub UiButton5_Click(sender As Object, e As EventArgs) Handles UiButton5.Click
        ' Same colour pair as the Astatine handler because the category text is the same.
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 255, 255)
        Me.UiButton124.NormalEndColor = Color.Cyan
        ' "Uus" has three letters while most symbols here have one or two. The text goes onto the
        ' tile as written, and this code does no trimming, padding or length check.
        Me.UiButton124.Text = "Uus"
        Me.Label1.Text = "117"
        Me.Label2.Text = "Ununseptium"
        Me.Label3.Text = "Halogen"
        ' A whole-number mass with no decimal part, like Astatine's "210". Label10 shows "310"
        ' unchanged.
        Me.Label10.Text = "310"
    End Sub

    ''' <summary>
    ''' Metalloid handlers share the PaleTurquoise to DarkOliveGreen pair.
    ''' </summary>
    Private Sub UiButton70_Click(sender As Object, e As EventArgs) Handles UiButton70.Click
        ' These are named colours, while other categories use FromArgb values. Both resolve to a
        ' fixed Color, so the choice makes no difference to how the tile is set.
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        ' DarkOliveGreen is the end of the Metalloid gradient. Every Metalloid handler below
        ' repeats this exact pair, so each one must be edited to change it.
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        Me.UiButton124.Text = "B"
        Me.Label1.Text = "5"
        Me.Label2.Text = "Boron"
        Me.Label3.Text = "Metalloid"
        ' "10.811" uses a period as the decimal mark. Other handlers in this file use a comma, and
        ' each string reaches Label10 unchanged.
        Me.Label10.Text = "10.811"
    End Sub

    ''' <summary>
    ''' UiButton72 shows Silicon (14) while UiButton71 shows Germanium (32). The button numbers run
    ''' in a different order from the atomic numbers, so this body, not the name, decides which
    ''' element appears.
    ''' </summary>
    Private Sub UiButton72_Click(sender As Object, e As EventArgs) Handles UiButton72.Click
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        ' Setting Text to "Si" replaces the whole tile caption. A longer symbol such as "Uus" from
        ' an earlier click leaves no trailing letters behind.
        Me.UiButton124.Text = "Si"
        Me.Label1.Text = "14"
        Me.Label2.Text = "Silicon"
        Me.Label3.Text = "Metalloid"
        ' Silicon's mass carries three decimals. Like every mass here, it is not rounded or padded
        ' before display.
        Me.Label10.Text = "28.085"

    End Sub

    ''' <summary>
    ''' The order in which handlers appear in this file has no effect. Each one runs only when its
    ''' own button is clicked.
    ''' </summary>
    Private Sub UiButton71_Click(sender As Object, e As EventArgs) Handles UiButton71.Click
        ' Germanium uses the same Metalloid pair as Boron and Silicon. Its tile looks the same as
        ' theirs, and only the caption and labels tell them apart.
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        Me.UiButton124.Text = "Ge"
        Me.Label1.Text = "32"
        Me.Label2.Text = "Germanium"
        Me.Label3.Text = "Metalloid"
        ' "72.64" has two decimals, while Arsenic's "74.9216" below has four. Label10 shows each
        ' exactly, so the number of digits differs from tile to tile.
        Me.Label10.Text = "72.64"
    End Sub

    ''' <summary>
    ''' Arsenic is bound to UiButton73, which sits between the Germanium (71) and Antimony (74)
    ''' buttons by number. Here the button order and the atomic-number order happen to agree.
    ''' </summary>
    Private Sub UiButton73_Click(sender As Object, e As EventArgs) Handles UiButton73.Click
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        Me.UiButton124.Text = "As"
        Me.Label1.Text = "33"
        Me.Label2.Text = "Arsenic"
        Me.Label3.Text = "Metalloid"
        ' "74.9216" is stored as text, so all four decimals are kept. A numeric conversion and
        ' default formatting would not be guaranteed to show them the same way.
        Me.Label10.Text = "74.9216"
    End Sub

    ''' <summary>
    ''' Antimony follows the same seven-write sequence, so a click fully replaces whatever Arsenic
    ''' or any other element left on the tile.
    ''' </summary>
    Private Sub UiButton74_Click(sender As Object, e As EventArgs) Handles UiButton74.Click
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        Me.UiButton124.Text = "Sb"
        Me.Label1.Text = "51"
        Me.Label2.Text = "Antimony"
        Me.Label3.Text = "Metalloid"
        ' The trailing zero in "121.760" survives because the value is never turned into a number.
        ' Converting it to Double would give 121.76.
        Me.Label10.Text = "121.760"
    End Sub

    ''' <summary>
    ''' Tellurium is bound to UiButton76, while Polonium below is bound to UiButton75. Swapping the
    ''' two Handles clauses would swap which button shows which element.
    ''' </summary>
    Private Sub UiButton76_Click(sender As Object, e As EventArgs) Handles UiButton76.Click
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        Me.UiButton124.Text = "Te"
        Me.Label1.Text = "52"
        Me.Label2.Text = "Tellurium"
        Me.Label3.Text = "Metalloid"
        ' "127,60" is written with a comma, so Label10 shows the comma. Any code that later parses
        ' this text would have to handle both marks, since Boron's "10.811" uses a period.
        Me.Label10.Text = "127,60"
    End Sub

    ''' <summary>
    ''' Polonium (84) ends the Metalloid block, and its colour pair is identical to Boron's. Moving
    ''' an element to another category means changing both colour lines and Label3 together.
    ''' </summary>
    Private Sub UiButton75_Click(sender As Object, e As EventArgs) Handles UiButton75.Click
        Me.UiButton124.NormalStartColor = Color.PaleTurquoise
        Me.UiButton124.NormalEndColor = Color.DarkOliveGreen
        Me.UiButton124.Text = "Po"
        Me.Label1.Text = "84"
        Me.Label2.Text = "Polonium"
        Me.Label3.Text = "Metalloid"
        ' Polonium's mass is a whole number, "209". It is shown with no decimal part, unlike the
        ' other Metalloid entries.
        Me.Label10.Text = "209"
    End Sub

    ''' <summary>
    ''' Post transition metal handlers share the pair (192, 192, 255) to (128, 128, 255). For
    ''' example, Aluminium and Lead set identical colours and differ only in symbol, number, name
    ''' and mass.
    ''' </summary>
    Private Sub UiButton66_Click(sender As Object, e As EventArgs) Handles UiButton66.Click
        ' Each FromArgb call here takes three arguments, which gives a fully opaque colour.
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Al"
        Me.Label1.Text = "13"
        Me.Label2.Text = "Aluminium"
        Me.Label3.Text = "Post transition metal"
        ' Aluminium's mass uses a comma, as in "26,981", while Gallium's "69.723" just below uses
        ' a period. Both are displayed as typed.
        Me.Label10.Text = "26,981"
    End Sub

    ''' <summary>
    ''' Gallium repeats Aluminium's colour pair and category text exactly. Only the symbol, number,
    ''' name and mass strings differ.
    ''' </summary>
    Private Sub UiButton65_Click(sender As Object, e As EventArgs) Handles UiButton65.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Ga"
        Me.Label1.Text = "31"
        Me.Label2.Text = "Gallium"
        Me.Label3.Text = "Post transition metal"
        ' Three decimals with a period mark. Nothing checks that this text matches Label1's atomic
        ' number.
        Me.Label10.Text = "69.723"
    End Sub

    ''' <summary>
    ''' Indium (49) is bound to UiButton64. Button numbers in this group fall from 66 to 63 as the
    ''' atomic number rises from 13 to 81.
    ''' </summary>
    Private Sub UiButton64_Click(sender As Object, e As EventArgs) Handles UiButton64.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "In"
        Me.Label1.Text = "49"
        Me.Label2.Text = "Indium"
        Me.Label3.Text = "Post transition metal"
        ' This text is shown as typed, with its three decimals kept.
        Me.Label10.Text = "114.818"
    End Sub

    ''' <summary>
    ''' Thallium uses the same post transition pair as Indium. The category label and tile colours
    ''' stay consistent only because both are copied by hand.
    ''' </summary>
    Private Sub UiButton63_Click(sender As Object, e As EventArgs) Handles UiButton63.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Tl"
        Me.Label1.Text = "81"
        Me.Label2.Text = "Thallium"
        Me.Label3.Text = "Post transition metal"
        ' A three-decimal mass. Label10 keeps whatever text the previous handler wrote until this
        ' line runs.
        Me.Label10.Text = "204.383"
    End Sub

    ''' <summary>
    ''' The category text must be typed exactly the same in every handler of a group. Nothing ties
    ''' this string to the colour pair above, so a misspelt category would still get this group's
    ''' colours.
    ''' </summary>
    Private Sub UiButton9_Click(sender As Object, e As EventArgs) Handles UiButton9.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Uut"
        Me.Label1.Text = "113"
        Me.Label2.Text = "Ununtrium"
        Me.Label3.Text = "Post transition metal"
        Me.Label10.Text = "284"
    End Sub

    ''' <summary>
    ''' Tin is bound to UiButton68. It is one of several handlers whose mass uses a comma decimal
    ''' mark.
    ''' </summary>
    Private Sub UiButton68_Click(sender As Object, e As EventArgs) Handles UiButton68.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Sn"
        Me.Label1.Text = "50"
        Me.Label2.Text = "Tin"
        Me.Label3.Text = "Post transition metal"
        ' "118,710" keeps both the comma and the trailing zero. Neither would survive a numeric
        ' round trip unchanged.
        Me.Label10.Text = "118,710"
    End Sub

    ''' <summary>
    ''' Lead (82) is bound to UiButton67, one number below Tin's button. Its seven writes match
    ''' Tin's except for the four element-specific strings.
    ''' </summary>
    Private Sub UiButton67_Click(sender As Object, e As EventArgs) Handles UiButton67.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Pb"
        Me.Label1.Text = "82"
        Me.Label2.Text = "Lead"
        Me.Label3.Text = "Post transition metal"
        ' "207.2" has only one decimal. Label10 does not pad it to match the three-decimal masses
        ' elsewhere.
        Me.Label10.Text = "207.2"
    End Sub

    ''' <summary>
    ''' This handler repeats the same seven writes as the other Post transition metal entries. Only
    ''' the symbol, number, name and mass differ.
    ''' </summary>
    Private Sub UiButton8_Click(sender As Object, e As EventArgs) Handles UiButton8.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        ' "Uuq" is a three-letter symbol. The tile receives it the same way as a one-letter symbol
        ' such as "V" or "W".
        Me.UiButton124.Text = "Uuq"
        Me.Label1.Text = "114"
        Me.Label2.Text = "Ununquadium"
        Me.Label3.Text = "Post transition metal"
        Me.Label10.Text = "289"
    End Sub

    ''' <summary>
    ''' Bismuth (83) is bound to UiButton69, even though its atomic number lies between Lead (82)
    ''' and Polonium (84), whose buttons are 67 and 75.
    ''' </summary>
    Private Sub UiButton69_Click(sender As Object, e As EventArgs) Handles UiButton69.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Bi"
        Me.Label1.Text = "83"
        Me.Label2.Text = "Bismuth"
        Me.Label3.Text = "Post transition metal"
        ' A two-decimal mass, shown as written.
        Me.Label10.Text = "208.98"
    End Sub

    ''' <summary>
    ''' UiButton7 handles atomic number 115 and UiButton8 handles 114. The low button numbers here
    ''' do not follow the atomic numbers either.
    ''' </summary>
    Private Sub UiButton7_Click(sender As Object, e As EventArgs) Handles UiButton7.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Uup"
        Me.Label1.Text = "115"
        Me.Label2.Text = "Ununpentium"
        Me.Label3.Text = "Post transition metal"
        ' The mass "288" is lower than Ununquadium's "289", even though the atomic number is
        ' higher. Label10 just shows each handler's own string, and no ordering is enforced.
        Me.Label10.Text = "288"
    End Sub

    ''' <summary>
    ''' Ununhexium completes this group's run of three-letter symbols. Like the rest, it writes all
    ''' seven values, so nothing from Ununpentium remains.
    ''' </summary>
    Private Sub UiButton6_Click(sender As Object, e As EventArgs) Handles UiButton6.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(192, 192, 255)
        Me.UiButton124.NormalEndColor = Color.FromArgb(128, 128, 255)
        Me.UiButton124.Text = "Uuh"
        Me.Label1.Text = "116"
        Me.Label2.Text = "Ununhexium"
        Me.Label3.Text = "Post transition metal"
        ' A whole-number mass string.
        Me.Label10.Text = "292"
    End Sub

    ''' <summary>
    ''' Alkali metal handlers share OliveDrab to (255, 255, 128).
    ''' </summary>
    Private Sub UiButton26_Click(sender As Object, e As EventArgs) Handles UiButton26.Click
        ' OliveDrab is the start colour and the light yellow is the end colour. Swapping the two
        ' would reverse the tile's gradient for this category only.
        Me.UiButton124.NormalStartColor = Color.OliveDrab
        ' This is a three-argument FromArgb, so the light yellow end colour is fully opaque, like
        ' the other FromArgb colours in this file.
        Me.UiButton124.NormalEndColor = Color.FromArgb(255, 255, 128)
        Me.UiButton124.Text = "Li"
        Me.Label1.Text = "3"
        Me.Label2.Text = "Lithium"
        Me.Label3.Text = "Alkali metal"
        ' Lithium's mass "6.941" has a single digit before the decimal mark. Label10 takes strings
        ' of any length, from "6.941" to "226.025".
        Me.Label10.Text = "6.941"
    End Sub

    ''' <summary>
    ''' Sodium repeats Lithium's OliveDrab pair. UiButton25 maps to atomic number 11 and UiButton26
    ''' to 3, so the numbers fall as the elements get heavier.
    ''' </summary>
    Private Sub UiButton25_Click(sender As Object, e As EventArgs) Handles UiButton25.Click
        Me.UiButton124.NormalStartColor = Color.OliveDrab
        Me.UiButton124.NormalEndColor = Color.FromArgb(255, 255, 128)
        Me.UiButton124.Text = "Na"
        Me.Label1.Text = "11"
        Me.Label2.Text = "Sodium"
        Me.Label3.Text = "Alkali metal"
        ' Three decimals with a period mark.
        Me.Label10.Text = "22.989"
    End Sub

    ''' <summary>
    ''' Potassium is bound to UiButton24, continuing the falling button numbers of this group: 26,
    ''' 25, 24, 23, 22, 21.
    ''' </summary>
    Private Sub UiButton24_Click(sender As Object, e As EventArgs) Handles UiButton24.Click
        Me.UiButton124.NormalStartColor = Color.OliveDrab
        Me.UiButton124.NormalEndColor = Color.FromArgb(255, 255, 128)
        Me.UiButton124.Text = "K"
        Me.Label1.Text = "19"
        Me.Label2.Text = "Potassium"
        Me.Label3.Text = "Alkali metal"
        ' Shown as written, with no rounding.
        Me.Label10.Text = "39.098"
    End Sub

    ''' <summary>
    ''' Rubidium follows the same pattern. Only the four element-specific strings change from
    ''' Potassium.
    ''' </summary>
    Private Sub UiButton23_Click(sender As Object, e As EventArgs) Handles UiButton23.Click
        Me.UiButton124.NormalStartColor = Color.OliveDrab
        Me.UiButton124.NormalEndColor = Color.FromArgb(255, 255, 128)
        Me.UiButton124.Text = "Rb"
        Me.Label1.Text = "37"
        Me.Label2.Text = "Rubidium"
        Me.Label3.Text = "Alkali metal"
        Me.Label10.Text = "85.467"
    End Sub

    ''' <summary>
    ''' Caesium uses the OliveDrab pair like the rest of the group. The name text "Caesium" goes to
    ''' Label2 as written.
    ''' </summary>
    Private Sub UiButton22_Click(sender As Object, e As EventArgs) Handles UiButton22.Click
        Me.UiButton124.NormalStartColor = Color.OliveDrab
        Me.UiButton124.NormalEndColor = Color.FromArgb(255, 255, 128)
        Me.UiButton124.Text = "Cs"
        Me.Label1.Text = "55"
        Me.Label2.Text = "Caesium"
        Me.Label3.Text = "Alkali metal"
        ' "132.90" keeps its trailing zero because it stays text.
        Me.Label10.Text = "132.90"
    End Sub

    ''' <summary>
    ''' Francium (87) is bound to UiButton21, the last of this group's descending button numbers.
    ''' </summary>
    Private Sub UiButton21_Click(sender As Object, e As EventArgs) Handles UiButton21.Click
        Me.UiButton124.NormalStartColor = Color.OliveDrab
        Me.UiButton124.NormalEndColor = Color.FromArgb(255, 255, 128)
        Me.UiButton124.Text = "Fr"
        Me.Label1.Text = "87"
        Me.Label2.Text = "Francium"
        Me.Label3.Text = "Alkali metal"
        Me.Label10.Text = "223.02"
    End Sub

    ''' <summary>
    ''' Alkaline earth metal handlers share (255, 255, 192) to Yellow.
    ''' </summary>
    Private Sub UiButton32_Click(sender As Object, e As EventArgs) Handles UiButton32.Click
        ' The Alkaline earth start colour (255, 255, 192) sits next to the Alkali end colour (255,
        ' 255, 128). Both groups have yellow in their gradients, and only the exact values tell
        ' them apart.
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 255, 192)
        Me.UiButton124.NormalEndColor = Color.Yellow
        Me.UiButton124.Text = "Be"
        Me.Label1.Text = "4"
        Me.Label2.Text = "Beryllium"
        Me.Label3.Text = "Alkaline earth metal"
        Me.Label10.Text = "9.012"
    End Sub

    ''' <summary>
    ''' Magnesium repeats Beryllium's pair. UiButton31 maps to 12 and UiButton32 to 4, so this group
    ''' also runs its button numbers downward as the atomic number rises.
    ''' </summary>
    Private Sub UiButton31_Click(sender As Object, e As EventArgs) Handles UiButton31.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 255, 192)
        Me.UiButton124.NormalEndColor = Color.Yellow
        Me.UiButton124.Text = "Mg"
        Me.Label1.Text = "12"
        Me.Label2.Text = "Magnesium"
        Me.Label3.Text = "Alkaline earth metal"
        Me.Label10.Text = "24.305"
    End Sub

    ''' <summary>
    ''' Calcium is bound to UiButton30. The category text "Alkaline earth metal" must match its
    ''' siblings letter for letter.
    ''' </summary>
    Private Sub UiButton30_Click(sender As Object, e As EventArgs) Handles UiButton30.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 255, 192)
        Me.UiButton124.NormalEndColor = Color.Yellow
        Me.UiButton124.Text = "Ca"
        Me.Label1.Text = "20"
        Me.Label2.Text = "Calcium"
        Me.Label3.Text = "Alkaline earth metal"
        Me.Label10.Text = "40.078"
    End Sub

    Private Sub UiButton29_Click(sender As Object, e As EventArgs) Handles UiButton29.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 255, 192)
        Me.UiButton124.NormalEndColor = Color.Yellow
        Me.UiButton124.Text = "Sr"
        Me.Label1.Text = "38"
        Me.Label2.Text = "Strontium"
        Me.Label3.Text = "Alkaline earth metal"
        ' A two-decimal mass, while Barium's just below has three.
        Me.Label10.Text = "87.62"
    End Sub

    ''' <summary>
    ''' Barium is bound to UiButton28. After UiButton29 for Strontium, the next handler jumps to
    ''' UiButton20 for Radium.
    ''' </summary>
    Private Sub UiButton28_Click(sender As Object, e As EventArgs) Handles UiButton28.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 255, 192)
        Me.UiButton124.NormalEndColor = Color.Yellow
        Me.UiButton124.Text = "Ba"
        Me.Label1.Text = "56"
        Me.Label2.Text = "Barium"
        Me.Label3.Text = "Alkaline earth metal"
        Me.Label10.Text = "137.327"
    End Sub

    ''' <summary>
    ''' Radium (88) uses UiButton20, breaking the run 32, 31, 30, 29, 28. Only the Handles clause
    ''' ties this body to that button.
    ''' </summary>
    Private Sub UiButton20_Click(sender As Object, e As EventArgs) Handles UiButton20.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 255, 192)
        Me.UiButton124.NormalEndColor = Color.Yellow
        Me.UiButton124.Text = "Ra"
        Me.Label1.Text = "88"
        Me.Label2.Text = "Radium"
        Me.Label3.Text = "Alkaline earth metal"
        Me.Label10.Text = "226.025"
    End Sub

    ''' <summary>
    ''' Transition metal handlers share (255, 192, 255) to Fuchsia. This is the largest group here,
    ''' so a colour change for it touches the most handlers.
    ''' </summary>
    Private Sub UiButton35_Click(sender As Object, e As EventArgs) Handles UiButton35.Click
        ' The Transition metal pair starts from (255, 192, 255) and ends at the named Fuchsia. A
        ' colour change for this category must be repeated in every handler whose Label3 reads
        ' "Transition metal".
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Sc"
        Me.Label1.Text = "21"
        Me.Label2.Text = "Scandium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "44.955"
    End Sub

    ''' <summary>
    ''' Yttrium (39) is bound to UiButton34, one below Scandium's UiButton35, while Titanium below
    ''' jumps up to UiButton38.
    ''' </summary>
    Private Sub UiButton34_Click(sender As Object, e As EventArgs) Handles UiButton34.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Y"
        Me.Label1.Text = "39"
        Me.Label2.Text = "Yttrium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "88.905"
    End Sub

    ''' <summary>
    ''' Titanium is bound to UiButton38. This begins a run of 38, 37, 36 for atomic numbers 22, 40
    ''' and 72, followed by UiButton18 for 104.
    ''' </summary>
    Private Sub UiButton38_Click(sender As Object, e As EventArgs) Handles UiButton38.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Ti"
        Me.Label1.Text = "22"
        Me.Label2.Text = "Titanium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "47.867"
    End Sub

    Private Sub UiButton37_Click(sender As Object, e As EventArgs) Handles UiButton37.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Zr"
        Me.Label1.Text = "40"
        Me.Label2.Text = "Zirconium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "91.224"
    End Sub

    ''' <summary>
    ''' Hafnium uses the same Fuchsia pair. Its mass "178.49" has two decimals, while Zirconium's
    ''' above has three.
    ''' </summary>
    Private Sub UiButton36_Click(sender As Object, e As EventArgs) Handles UiButton36.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Hf"
        Me.Label1.Text = "72"
        Me.Label2.Text = "Hafnium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "178.49"
    End Sub

    ''' <summary>
    ''' Whole-number masses such as 261 are written without a decimal part. They are shown exactly
    ''' as written, so no rounding applies.
    ''' </summary>
    Private Sub UiButton18_Click(sender As Object, e As EventArgs) Handles UiButton18.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Rf"
        Me.Label1.Text = "104"
        Me.Label2.Text = "Rutherfordium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "261"
    End Sub

    ''' <summary>
    ''' Vanadium is bound to UiButton39. From here the button numbers rise (39, 40, 41) as the
    ''' atomic number rises (23, 41, 73), the reverse of the Titanium column.
    ''' </summary>
    Private Sub UiButton39_Click(sender As Object, e As EventArgs) Handles UiButton39.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "V"
        Me.Label1.Text = "23"
        Me.Label2.Text = "Vanadium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "50.94"
    End Sub

    Private Sub UiButton40_Click(sender As Object, e As EventArgs) Handles UiButton40.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Nb"
        Me.Label1.Text = "41"
        Me.Label2.Text = "Niobium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "92.906"
    End Sub

    Private Sub UiButton41_Click(sender As Object, e As EventArgs) Handles UiButton41.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Ta"
        Me.Label1.Text = "73"
        Me.Label2.Text = "Tantalum"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "180.947"
    End Sub

    ''' <summary>
    ''' Dubnium (105) is bound to UiButton17. As with Rutherfordium's UiButton18, this handler sits
    ''' in the low-numbered buttons.
    ''' </summary>
    Private Sub UiButton17_Click(sender As Object, e As EventArgs) Handles UiButton17.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Db"
        Me.Label1.Text = "105"
        Me.Label2.Text = "Dubnium"
        Me.Label3.Text = "Transition metal"
        ' A whole-number mass, shown with no decimal part.
        Me.Label10.Text = "262"
    End Sub

    ''' <summary>
    ''' Chromium is bound to UiButton42. The next two handlers continue with 43 and 44.
    ''' </summary>
    Private Sub UiButton42_Click(sender As Object, e As EventArgs) Handles UiButton42.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Cr"
        Me.Label1.Text = "24"
        Me.Label2.Text = "Chromium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "51.996"
    End Sub

    Private Sub UiButton43_Click(sender As Object, e As EventArgs) Handles UiButton43.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Mo"
        Me.Label1.Text = "42"
        Me.Label2.Text = "Molybdenum"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "95.94"
    End Sub

    Private Sub UiButton44_Click(sender As Object, e As EventArgs) Handles UiButton44.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "W"
        Me.Label1.Text = "74"
        Me.Label2.Text = "Tungsten"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "183.84"
    End Sub

    ''' <summary>
    ''' Seaborgium (106) is bound to UiButton16. The low-numbered buttons 18, 17, 16, 15 and 14
    ''' carry atomic numbers 104 to 108 in this file.
    ''' </summary>
    Private Sub UiButton16_Click(sender As Object, e As EventArgs) Handles UiButton16.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Sg"
        Me.Label1.Text = "106"
        Me.Label2.Text = "Seaborgium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "271"
    End Sub

    ''' <summary>
    ''' Manganese is bound to UiButton45. Its seven writes match every other Transition metal
    ''' handler except for the element strings.
    ''' </summary>
    Private Sub UiButton45_Click(sender As Object, e As EventArgs) Handles UiButton45.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Mn"
        Me.Label1.Text = "25"
        Me.Label2.Text = "Manganese"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "54.93"
    End Sub

    Private Sub UiButton46_Click(sender As Object, e As EventArgs) Handles UiButton46.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Tc"
        Me.Label1.Text = "43"
        Me.Label2.Text = "Technetium"
        Me.Label3.Text = "Transition metal"
        ' Technetium's mass is the whole number "98". No decimal or padding is added.
        Me.Label10.Text = "98"
    End Sub

    Private Sub UiButton47_Click(sender As Object, e As EventArgs) Handles UiButton47.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Re"
        Me.Label1.Text = "75"
        Me.Label2.Text = "Rhenium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "186.207"
    End Sub

    ''' <summary>
    ''' Bohrium (107) is bound to UiButton15 and writes the same Fuchsia pair as Iron and Cobalt.
    ''' </summary>
    Private Sub UiButton15_Click(sender As Object, e As EventArgs) Handles UiButton15.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Bh"
        Me.Label1.Text = "107"
        Me.Label2.Text = "Bohrium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "264"
    End Sub

    ''' <summary>
    ''' Iron is bound to UiButton48. Its atomic number 26 is shown from the literal "26", which must
    ''' be kept in step with the symbol by hand.
    ''' </summary>
    Private Sub UiButton48_Click(sender As Object, e As EventArgs) Handles UiButton48.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Fe"
        Me.Label1.Text = "26"
        Me.Label2.Text = "Iron"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "55.845"
    End Sub

    Private Sub UiButton49_Click(sender As Object, e As EventArgs) Handles UiButton49.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Ru"
        Me.Label1.Text = "44"
        Me.Label2.Text = "Ruthenium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "101.07"
    End Sub

    ''' <summary>
    ''' Osmium (76) is bound to UiButton50, after Ruthenium's UiButton49. The buttons rise with the
    ''' atomic number in this run.
    ''' </summary>
    Private Sub UiButton50_Click(sender As Object, e As EventArgs) Handles UiButton50.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Os"
        Me.Label1.Text = "76"
        Me.Label2.Text = "Osmium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "190.23"
    End Sub

    ''' <summary>
    ''' Hassium (108) is bound to UiButton14, the lowest button number in the Transition metal
    ''' group.
    ''' </summary>
    Private Sub UiButton14_Click(sender As Object, e As EventArgs) Handles UiButton14.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Hs"
        Me.Label1.Text = "108"
        Me.Label2.Text = "Hassium"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "269"
    End Sub

    ''' <summary>
    ''' Cobalt is the last handler in the file but can be clicked at any time. Like every handler
    ''' above, it overwrites all seven values on UiButton124 and the four labels.
    ''' </summary>
    Private Sub UiButton51_Click(sender As Object, e As EventArgs) Handles UiButton51.Click
        Me.UiButton124.NormalStartColor = Color.FromArgb(255, 192, 255)
        Me.UiButton124.NormalEndColor = Color.Fuchsia
        Me.UiButton124.Text = "Co"
        Me.Label1.Text = "27"
        Me.Label2.Text = "Cobalt"
        Me.Label3.Text = "Transition metal"
        Me.Label10.Text = "58.933"
    End Sub

End Class
