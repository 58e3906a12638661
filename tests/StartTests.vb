''' <summary>
''' Runs the program's own Main inside InMessageLoop, copies the panels' docks, Panel5's visibility
''' and the count of shown element buttons into locals on the first tick, closes the form, and
''' asserts only after the loop returns. panel5Visible starts True, so the test fails if the
''' callback never ran. The screen check passes only on a display taller than wide, whatever the
''' form does.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainShowsTheWholeTableWithDockedPanels()
        Dim shown As Form1 = Nothing
        Dim docks As New List(Of DockStyle)
        Dim panel5Visible As Boolean = True
        Dim buttonsVisible As Integer
        InMessageLoop(AddressOf Form1.Main,
                      Sub(form)
                          shown = DirectCast(form, Form1)
                          docks = {shown.Panel1, shown.Panel2, shown.Panel3, shown.Panel4, shown.Panel5}.Select(Function(p) p.Dock).ToList()
                          panel5Visible = shown.Panel5.Visible
                          buttonsVisible = VisibleButtonNames(shown).Count
                          form.Close()
                      End Sub)
        Assert.All(docks, Sub(dock) Assert.Equal(DockStyle.Fill, dock))
        Assert.True(Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width)
        Assert.False(panel5Visible)
        Assert.Equal(120, buttonsVisible)
        Assert.Equal("89", shown.UiButton19.Text)
        Assert.Equal("57", shown.UiButton33.Text)
        Assert.Equal("?", shown.UiButton124.Text)
    End Sub
End Class
