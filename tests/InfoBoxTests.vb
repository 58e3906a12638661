''' <summary>
''' The jobs that read the program's data files: the info box, the element list, the glossary and
''' the photos.
''' </summary>
Public Class InfoBoxTests
    ''' <summary>
    ''' Reads the file from the test run's base directory, so the data files must sit beside the
    ''' test assembly, and the box must show their whole text unaltered.
    ''' </summary>
    Private Shared Function FileText(name As String) As String
        Return File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name))
    End Function

    ''' <summary>Checks that the info box is open with title and the text of fileName.</summary>
    Private Shared Sub AssertInfoBox(form As Form1, title As String, fileName As String)
        Assert.True(form.Panel3.Visible)
        Assert.Equal(title, form.Label9.Text)
        Assert.Equal(FileText(fileName), form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TileOpensTheShownElementsText()
        Using form As Form1 = ShowForm()
            ' The test expects UiButton27 to be hydrogen's button; the tile UiButton124 then opens
            ' its box, which needs an element picked first.
            form.UiButton27.PerformClick()
            form.UiButton124.PerformClick()
            AssertInfoBox(form, "Hydrogen", "Hydrogen.txt")
            Assert.False(form.Label10.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ListOpensTheChosenElementAndListItemsDoesNothing()
        Using form As Form1 = ShowForm()
            ' With the options open, setting SelectedItem alone is expected to open Neon's box,
            ' with no tile click.
            form.UiButton2.PerformClick()
            form.ComboBox1.SelectedItem = "Neon"
            AssertInfoBox(form, "Neon", "Neon.txt")
            form.UiButton127.PerformClick()
            ' After the box is closed, choosing the placeholder entry must neither reopen it nor
            ' clear the last choice, so elemento keeps "Neon".
            form.ComboBox1.SelectedItem = "LIST ITEMS"
            Assert.False(form.Panel3.Visible)
            Assert.Equal("Neon", form.elemento)
        End Using
    End Sub

    <Fact>
    Public Sub GlossaryHidesThePhotoButtonsAndXBringsThemBack()
        Using form As Form1 = ShowForm()
            form.UiButton2.PerformClick()
            form.UiButton131.PerformClick()
            AssertInfoBox(form, "Glossary", "glossario.txt")
            Assert.False(form.UiButton129.Visible OrElse form.UiButton130.Visible)
            form.UiButton127.PerformClick()
            Assert.False(form.Panel3.Visible)
            Assert.False(form.Label10.Visible)

            ' Closes the options, then opens an element's box to check that the photo buttons the
            ' glossary hid come back.
            form.UiButton126.PerformClick()
            form.UiButton27.PerformClick()
            form.UiButton124.PerformClick()
            Assert.True(form.UiButton129.Visible AndAlso form.UiButton130.Visible)
            form.UiButton127.PerformClick()
            ' Closing an element's box brings Label10 back, whereas closing the glossary left it
            ' hidden.
            Assert.True(form.Label10.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PhotoButtonsShowTheElementsImages()
        Using form As Form1 = ShowForm()
            form.UiButton27.PerformClick()
            form.UiButton124.PerformClick()
            For Each photo As Button In {form.UiButton129, form.UiButton130}
                ' Clearing the image first makes the NotNull check prove that this click loaded a
                ' picture, not the one before it.
                form.PictureBox3.Image = Nothing
                photo.PerformClick()
                Assert.True(form.Panel4.Visible)
                Assert.Equal("Hydrogen", form.Label11.Text)
                Assert.NotNull(form.PictureBox3.Image)
                form.UiButton128.PerformClick()
                Assert.False(form.Panel4.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EveryListedElementHasItsTextAndBothPhotos()
        Using form As Form1 = ShowForm()
            form.UiButton2.PerformClick()
            ' Skip(1) leaves out the first entry, so each entry after it must have a matching .txt
            ' file and two photos.
            For Each name As String In form.ComboBox1.Items.Cast(Of String).Skip(1)
                form.ComboBox1.SelectedItem = name
                AssertInfoBox(form, name, name & ".txt")
                ' The photos are opened and closed without checking the image, so this part fails
                ' only if a click throws.
                form.UiButton129.PerformClick()
                form.UiButton128.PerformClick()
                form.UiButton130.PerformClick()
                form.UiButton128.PerformClick()
                form.UiButton127.PerformClick()
            Next
        End Using
    End Sub
End Class
