''' <summary>
''' The jobs that run on the table alone, driven through the controls' Click as a user would.
''' </summary>
Public Class TableTests
    <Fact>
    Public Sub PickingAnElementShowsOnlyThatElementOnTheTile()
        Using form As Form1 = ShowForm()
            ' Picking two elements in a row checks that the second pick fully replaces the first
            ' on the tile and labels.
            form.UiButton27.PerformClick()
            form.UiButton52.PerformClick()
            Assert.Equal(Color.FromArgb(255, 192, 255), form.UiButton124.NormalStartColor)
            Assert.Equal(Color.Fuchsia, form.UiButton124.NormalEndColor)
            ' Comparing arrays puts all five values into one assertion and one failure report.
            Assert.Equal({"Rh", "45", "Rhodium", "Transition metal", "102.905"},
                         {form.UiButton124.Text, form.Label1.Text, form.Label2.Text, form.Label3.Text, form.Label10.Text})
        End Using
    End Sub

    <Fact>
    Public Sub FamilyFilterResetsTheTableThenHidesTheOtherFamilies()
        Using form As Form1 = ShowForm()
            form.UiButton2.PerformClick()
            ' Applying one filter before another checks that each filter starts from the full
            ' table rather than narrowing the last result.
            form.UiRadioButton2.PerformClick()
            form.UiRadioButton11.PerformClick()
            ' Order does not matter here, since both sides are sorted by name before comparing.
            Dim nobleGases = {form.UiButton93, form.UiButton92, form.UiButton90, form.UiButton91, form.UiButton89, form.UiButton88, form.UiButton4}
            Assert.Equal(nobleGases.Select(Function(b) b.Name).OrderBy(Function(n) n),
                         VisibleButtonNames(form))
            Assert.False(form.PictureBox1.Visible)
            Assert.Equal("Noble gas", form.Label3.Text)

            ' UiRadioButton1 is expected to bring back all 120 buttons, UiButton4 to UiButton123,
            ' and the picture.
            form.UiRadioButton1.PerformClick()
            Assert.Equal(120, VisibleButtonNames(form).Count)
            Assert.True(form.PictureBox1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EachFilterLeavesExactlyTheButtonsWhoseHandlerWritesItsFamily()
        Using form As Form1 = ShowForm()
            Dim families As New Dictionary(Of String, String)
            For Each button As SlideUI.UIButton In ElementButtons(form)
                ' Clearing Label3 before each click makes a button that writes no family record ""
                ' rather than the previous button's family.
                form.Label3.Text = ""
                button.PerformClick()
                families(button.Name) = form.Label3.Text
            Next
            Dim filters = {form.UiRadioButton2, form.UiRadioButton3, form.UiRadioButton4, form.UiRadioButton5, form.UiRadioButton6,
                           form.UiRadioButton7, form.UiRadioButton8, form.UiRadioButton9, form.UiRadioButton10, form.UiRadioButton11}
            For Each filter As SlideUI.UIRadioButton In filters
                ' The options are reopened each round because the round ends by closing them with
                ' UiButton126.
                form.UiButton2.PerformClick()
                filter.PerformClick()
                Dim family As String = form.Label3.Text
                ' Without this check, a filter that writes no family would be compared against the
                ' buttons that wrote nothing.
                Assert.NotEqual("", family)
                ' The expected set is every button whose own click wrote the same text, so the
                ' filter and those handlers must spell the family identically.
                Assert.Equal(families.Where(Function(f) f.Value = family).Select(Function(f) f.Key).OrderBy(Function(n) n),
                             VisibleButtonNames(form))
                form.UiButton126.PerformClick()
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OptionsOpenWithTheListResetAndOkClosesThem()
        Using form As Form1 = ShowForm()
            OpenThenClose(form, form.UiButton2, form.Panel2, form.UiButton126,
                          Sub() Assert.Equal("LIST ITEMS", form.ComboBox1.SelectedItem))
        End Using
    End Sub

    <Fact>
    Public Sub TileWithoutAnElementShowsTheErrorPopupAndChangesNothing()
        Using form As Form1 = ShowForm()
            Dim labels = {form.Label1.Text, form.Label2.Text, form.Label3.Text, form.Label10.Text}
            Dim popup As Form = Nothing
            ' Clicking the empty tile blocks inside the popup's modal loop; this timer, started
            ' before the click, fires inside that loop, stops itself so it acts once, and closes
            ' the form that is not the main one, which lets PerformClick return.
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick, Sub()
                                           timer.Stop()
                                           popup = Application.OpenForms.Cast(Of Form).First(Function(f) f IsNot form)
                                           popup.Close()
                                       End Sub
                timer.Start()
                form.UiButton124.PerformClick()
            End Using
            ' A non-null popup proves a second form was open when the tick fired.
            Assert.NotNull(popup)
            Assert.False(form.Panel3.Visible)
            Assert.Equal(labels, {form.Label1.Text, form.Label2.Text, form.Label3.Text, form.Label10.Text})
            Assert.Null(form.elemento)
        End Using
    End Sub

    <Fact>
    Public Sub InfoOpensAboutAndItsXClosesIt()
        Using form As Form1 = ShowForm()
            OpenThenClose(form, form.UiButton3, form.Panel1, form.UiButton125)
        End Using
    End Sub

    ''' <summary>
    ''' Clicks open and checks that panel shows with Label10 hidden, runs whileOpen, then clicks
    ''' close and checks that panel hides with Label10 back.
    ''' </summary>
    Private Shared Sub OpenThenClose(form As Form1, open As Button, panel As Panel, close As Button,
                                     Optional whileOpen As Action = Nothing)
        open.PerformClick()
        Assert.True(panel.Visible)
        Assert.False(form.Label10.Visible)
        ' whileOpen runs between the two clicks, so its checks see the panel open.
        whileOpen?.Invoke()
        close.PerformClick()
        Assert.False(panel.Visible)
        Assert.True(form.Label10.Visible)
    End Sub

    <Fact>
    Public Sub XEndsTheProgram()
        Dim form As New Form1()
        ' InMessageLoop returns True only if UiButton1 ended Application.Run before the second
        ' tick, which otherwise closes the form itself.
        Assert.True(InMessageLoop(Sub() Application.Run(form), Sub(shown) form.UiButton1.PerformClick()))
    End Sub
End Class
