' Drives a periodic-table style form: loading records the program folder and docks five panels,
' one button reveals Panel1, and another ends the application. Every other handler shows one
' element in a shared display. UiButton124 gets a pair of group colors and the symbol, Label1 the
' atomic number, Label2 the name, Label3 the group, and Label10 one more figure. The handlers
' share no state beyond these controls, so each click overwrites all five outputs and clicks may
' come in any order. Handlers in one group repeat the same color pair and group text.
Imports System.IO
Partial Public Class Form1
    Inherits SlideUI.UIForm

    ''' <summary>
    ''' Load runs once before the form is first shown, so dir and the panel layout are set before
    ''' any button can be clicked.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Location is the assembly's plain file path, so dir holds the program's folder, where
        ' the element files lie.
        dir = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)

        ' Each panel fills its parent container, so panels that share a parent overlap exactly and
        ' only their Visible settings decide which one the user sees.
        Panel1.Dock = DockStyle.Fill
        Panel2.Dock = DockStyle.Fill
        Panel3.Dock = DockStyle.Fill
        Panel4.Dock = DockStyle.Fill
        Panel5.Dock = DockStyle.Fill
    End Sub

    Private Sub UiButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiButton3.Click
        ' The element handlers below set only Label10's text, never its visibility, so after this
        ' click the figure they write stays hidden.
        Label10.Visible = False
        Panel1.Visible = True
    End Sub

    Private Sub UiButton1_Click(sender As System.Object, e As System.EventArgs) Handles UiButton1.Click
        ' Application.Exit closes every open form and stops the message loop, rather than closing
        ' just this form.
        Application.Exit()
    End Sub

    Private Sub UiButton27_Click(sender As System.Object, e As System.EventArgs) Handles UiButton27.Click
        ' Every nonmetal handler repeats this Lime to (128, 255, 128) pair and the text
        ' "Nonmetal". To recolor the group, each handler in it must be edited.
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "H"
        Label1.Text = "1"
        Label2.Text = "Hydrogen"
        Label3.Text = "Nonmetal"
        ' Label10 receives the string exactly as typed. Nothing parses or formats it, so the
        ' separator and digits written here are what appears.
        Label10.Text = "1,0079"
    End Sub

    Private Sub UiButton77_Click(sender As System.Object, e As System.EventArgs) Handles UiButton77.Click
        ' Only the symbol and the three label texts differ from the hydrogen handler. The colors
        ' and group text are copied unchanged.
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "C"
        Label1.Text = "6"
        Label2.Text = "Carbon"
        Label3.Text = "Nonmetal"
        Label10.Text = "12.010"
    End Sub

    Private Sub UiButton79_Click(sender As System.Object, e As System.EventArgs) Handles UiButton79.Click
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "N"
        Label1.Text = "7"
        Label2.Text = "Nitrogen"
        Label3.Text = "Nonmetal"
        Label10.Text = "14.0067"
    End Sub

    Private Sub UiButton78_Click(sender As System.Object, e As System.EventArgs) Handles UiButton78.Click
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "P"
        Label1.Text = "15"
        Label2.Text = "Phosphorus"
        Label3.Text = "Nonmetal"
        Label10.Text = "30.973"
    End Sub

    Private Sub UiButton82_Click(sender As System.Object, e As System.EventArgs) Handles UiButton82.Click
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "O"
        Label1.Text = "8"
        Label2.Text = "Oxygen"
        Label3.Text = "Nonmetal"
        Label10.Text = "15.999"
    End Sub

    Private Sub UiButton81_Click(sender As System.Object, e As System.EventArgs) Handles UiButton81.Click
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "S"
        Label1.Text = "16"
        Label2.Text = "Sulfur"
        Label3.Text = "Nonmetal"
        Label10.Text = "32.065"
    End Sub

    Private Sub UiButton80_Click(sender As System.Object, e As System.EventArgs) Handles UiButton80.Click
        UiButton124.NormalStartColor = Color.Lime
        UiButton124.NormalEndColor = Color.FromArgb(128, 255, 128)
        UiButton124.Text = "Se"
        Label1.Text = "34"
        Label2.Text = "Selenium"
        Label3.Text = "Nonmetal"
        Label10.Text = "78.96"
    End Sub

    Private Sub UiButton93_Click(sender As System.Object, e As System.EventArgs) Handles UiButton93.Click
        ' Noble gases use a blue pair, start (0, 128, 255) and end (64, 64, 128). This keeps the
        ' group visually distinct from the lime nonmetal pair and the cyan halogen pair.
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        UiButton124.Text = "He"
        Label1.Text = "2"
        Label2.Text = "Helium"
        Label3.Text = "Noble gas"
        Label10.Text = "4,002"
    End Sub

    Private Sub UiButton92_Click(sender As System.Object, e As System.EventArgs) Handles UiButton92.Click
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        UiButton124.Text = "Ne"
        Label1.Text = "10"
        Label2.Text = "Neon"
        Label3.Text = "Noble gas"
        Label10.Text = "20.179"
    End Sub

    Private Sub UiButton90_Click(sender As System.Object, e As System.EventArgs) Handles UiButton90.Click
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        UiButton124.Text = "Ar"
        Label1.Text = "18"
        Label2.Text = "Argon"
        Label3.Text = "Noble gas"
        Label10.Text = "39.948"
    End Sub

    Private Sub UiButton91_Click(sender As System.Object, e As System.EventArgs) Handles UiButton91.Click
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        UiButton124.Text = "Kr"
        Label1.Text = "36"
        Label2.Text = "Krypton"
        Label3.Text = "Noble gas"
        Label10.Text = "83.798"
    End Sub

    Private Sub UiButton89_Click(sender As System.Object, e As System.EventArgs) Handles UiButton89.Click
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        UiButton124.Text = "Xe"
        Label1.Text = "54"
        Label2.Text = "Xenon"
        Label3.Text = "Noble gas"
        Label10.Text = "131.29"
    End Sub

    Private Sub UiButton88_Click(sender As System.Object, e As System.EventArgs) Handles UiButton88.Click
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        UiButton124.Text = "Rn"
        Label1.Text = "86"
        Label2.Text = "Radon"
        Label3.Text = "Noble gas"
        ' All five outputs are overwritten in this handler as in the others. No field records
        ' which element was clicked last.
        Label10.Text = "222"
    End Sub

    Private Sub UiButton4_Click(sender As System.Object, e As System.EventArgs) Handles UiButton4.Click
        UiButton124.NormalStartColor = Color.FromArgb(0, 128, 255)
        UiButton124.NormalEndColor = Color.FromArgb(64, 64, 128)
        ' This handler follows the same pattern as the other noble-gas handlers, with its own
        ' symbol, number, name and figure. Label3 still reads "Noble gas".
        UiButton124.Text = "Uuo"
        Label1.Text = "118"
        Label2.Text = "Ununoctium"
        Label3.Text = "Noble gas"
        Label10.Text = "314"
    End Sub

    Private Sub UiButton87_Click(sender As System.Object, e As System.EventArgs) Handles UiButton87.Click
        ' Halogens start at (192, 255, 255) and end at Color.Cyan. This is the only group here
        ' whose end color is a named color rather than FromArgb.
        UiButton124.NormalStartColor = Color.FromArgb(192, 255, 255)
        UiButton124.NormalEndColor = Color.Cyan
        UiButton124.Text = "F"
        Label1.Text = "9"
        Label2.Text = "Fluorine"
        Label3.Text = "Halogen"
        Label10.Text = "18.998"
    End Sub

    Private Sub UiButton86_Click(sender As System.Object, e As System.EventArgs) Handles UiButton86.Click
        UiButton124.NormalStartColor = Color.FromArgb(192, 255, 255)
        UiButton124.NormalEndColor = Color.Cyan
        UiButton124.Text = "Cl"
        Label1.Text = "17"
        Label2.Text = "Chlorine"
        Label3.Text = "Halogen"
        Label10.Text = "35.453"
    End Sub

    Private Sub UiButton85_Click(sender As System.Object, e As System.EventArgs) Handles UiButton85.Click
        UiButton124.NormalStartColor = Color.FromArgb(192, 255, 255)
        UiButton124.NormalEndColor = Color.Cyan
        UiButton124.Text = "Br"
        Label1.Text = "35"
        Label2.Text = "Bromine"
        Label3.Text = "Halogen"
        Label10.Text = "79.904"
    End Sub

    Private Sub UiButton84_Click(sender As System.Object, e As System.EventArgs) Handles UiButton84.Click
        UiButton124.NormalStartColor = Color.FromArgb(192, 255, 255)
        UiButton124.NormalEndColor = Color.Cyan
        UiButton124.Text = "I"
        Label1.Text = "53"
        Label2.Text = "Iodine"
        Label3.Text = "Halogen"
        ' Like every handler here, this one leaves Panel visibility and Label10.Visible untouched.
        ' It changes only the shared display's colors and texts.
        Label10.Text = "126.90"
    End Sub
End Class
