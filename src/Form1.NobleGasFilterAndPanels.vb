' Filters the element buttons to one group and opens or closes the information, photo and glossary
' panels, loading text and images named after the current selection from the folder held in dir.
' The shared field elemento is set only when the combo box selection changes, and the photo
' buttons read it later, so a photo shows whatever name was last selected. The glossary reuses the
' information panel but hides the two photo buttons, and closing that panel shows them again.
' Panel5 depends on the orientation of the primary screen.
Imports System.IO
Partial Public Class Form1
    Inherits SlideUI.UIForm

#Region "Noble gas"

    ''' <summary>
    ''' After visualizzatasti runs, this hides PictureBox1 and every element button from UiButton5
    ''' to UiButton87 and from UiButton94 to UiButton123. UiButton88 to UiButton93 are not touched
    ''' here, so they keep whatever visibility visualizzatasti gave them.
    ''' </summary>
    Private Sub UiRadioButton11_Click(sender As Object, e As EventArgs) Handles UiRadioButton11.Click 'elementi nobili
        visualizzatasti()
        Label3.Text = "Noble gas"
        UiButton5.Visible = False
        UiButton6.Visible = False
        UiButton7.Visible = False
        UiButton8.Visible = False
        UiButton9.Visible = False
        UiButton10.Visible = False
        UiButton11.Visible = False
        UiButton12.Visible = False
        UiButton13.Visible = False
        UiButton14.Visible = False
        UiButton15.Visible = False
        UiButton16.Visible = False
        UiButton17.Visible = False
        UiButton18.Visible = False
        UiButton19.Visible = False
        UiButton20.Visible = False
        UiButton21.Visible = False
        UiButton22.Visible = False
        UiButton23.Visible = False
        UiButton24.Visible = False
        UiButton25.Visible = False
        UiButton26.Visible = False
        UiButton27.Visible = False
        UiButton28.Visible = False
        UiButton29.Visible = False
        UiButton30.Visible = False
        UiButton31.Visible = False
        UiButton32.Visible = False
        UiButton33.Visible = False
        UiButton34.Visible = False
        UiButton35.Visible = False
        UiButton36.Visible = False
        UiButton37.Visible = False
        UiButton38.Visible = False
        UiButton39.Visible = False
        UiButton40.Visible = False
        UiButton41.Visible = False
        UiButton42.Visible = False
        UiButton43.Visible = False
        UiButton44.Visible = False
        UiButton45.Visible = False
        UiButton46.Visible = False
        UiButton47.Visible = False
        UiButton48.Visible = False
        UiButton49.Visible = False
        UiButton50.Visible = False
        UiButton51.Visible = False
        UiButton52.Visible = False
        UiButton53.Visible = False
        UiButton54.Visible = False
        UiButton55.Visible = False
        UiButton56.Visible = False
        UiButton57.Visible = False
        UiButton58.Visible = False
        UiButton59.Visible = False
        UiButton60.Visible = False
        UiButton61.Visible = False
        UiButton62.Visible = False
        UiButton63.Visible = False
        UiButton64.Visible = False
        UiButton65.Visible = False
        UiButton66.Visible = False
        UiButton67.Visible = False
        UiButton68.Visible = False
        UiButton69.Visible = False
        UiButton70.Visible = False
        UiButton71.Visible = False
        UiButton72.Visible = False
        UiButton73.Visible = False
        UiButton74.Visible = False
        UiButton75.Visible = False
        UiButton76.Visible = False
        UiButton77.Visible = False
        UiButton78.Visible = False
        UiButton79.Visible = False
        UiButton80.Visible = False
        UiButton81.Visible = False
        UiButton82.Visible = False
        UiButton83.Visible = False
        UiButton84.Visible = False
        UiButton85.Visible = False
        UiButton86.Visible = False
        UiButton87.Visible = False
        UiButton94.Visible = False
        UiButton95.Visible = False
        UiButton96.Visible = False
        UiButton97.Visible = False
        UiButton98.Visible = False
        UiButton99.Visible = False
        UiButton100.Visible = False
        UiButton101.Visible = False
        UiButton102.Visible = False
        UiButton103.Visible = False
        UiButton104.Visible = False
        UiButton105.Visible = False
        UiButton106.Visible = False
        UiButton107.Visible = False
        UiButton108.Visible = False
        UiButton109.Visible = False
        UiButton110.Visible = False
        UiButton111.Visible = False
        UiButton112.Visible = False
        UiButton113.Visible = False
        UiButton114.Visible = False
        UiButton115.Visible = False
        UiButton116.Visible = False
        UiButton117.Visible = False
        UiButton118.Visible = False
        UiButton119.Visible = False
        UiButton120.Visible = False
        UiButton121.Visible = False
        UiButton122.Visible = False
        UiButton123.Visible = False
        PictureBox1.Visible = False
    End Sub

#End Region

#Region "chiudi Panel1"
    Private Sub UiButton125_Click(sender As Object, e As EventArgs) Handles UiButton125.Click 'edge button
        ' Label10 is shown in place of the closed Panel1.
        Panel1.Visible = False
        Label10.Visible = True
    End Sub

#End Region

#Region "ComboBox - visualizza informazioni box"
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The placeholder entry "LIST ITEMS" is ignored, so choosing it neither changes elemento
        ' nor opens the information box.
        If ComboBox1.SelectedItem = "LIST ITEMS" Then
        Else
            ' Stored in the shared field so the photo buttons can later build their file names
            ' from the same selection.
            elemento = ComboBox1.SelectedItem
            visualizzatesto()
        End If
    End Sub

#End Region
#Region "visualizza testo"
    Private Sub visualizzatesto()
        Panel3.Visible = True
        Label9.Text = elemento 'titolo box
        ' The file path is dir, a backslash, the selection and ".txt", so selecting "X" reads
        ' dir\X.txt. Panel3 and Label9 are updated before the file is opened, so if opening fails
        ' the box already shows the new title above the old text.
        Dim objReader As New StreamReader(dir & "\" & elemento & ".txt") 'STREAM READER PER LEGGERE IL DOCUMENTO
        TextBox1.Text = objReader.ReadToEnd() 'sborsa dentro al text box
        objReader.Close()
    End Sub
#End Region

#Region "chiudi box informativo"
    Private Sub UiButton127_Click(sender As Object, e As EventArgs) Handles UiButton127.Click
        Panel3.Visible = False
        ' The glossary hides these photo buttons, and closing the box restores them for the next
        ' element.
        UiButton129.Visible = True
        UiButton130.Visible = True
        ' Label10 comes back only when Panel2 is also closed.
        If Panel2.Visible = False Then
            Label10.Visible = True
        End If
    End Sub

#End Region
#Region "chiudi box foto"
    Private Sub UiButton128_Click(sender As Object, e As EventArgs) Handles UiButton128.Click
        Panel4.Visible = False
    End Sub

#End Region
#Region "Visualizza foto"
    Private Sub UiButton129_Click(sender As Object, e As EventArgs) Handles UiButton129.Click
        Panel4.Visible = True
        Label11.Text = elemento
        ' Loads the main picture, named after the selection plus ".jpg", so "X" loads dir\X.jpg.
        PictureBox3.Image = New Bitmap(Path.Combine(dir, elemento & ".jpg"))
    End Sub

    Private Sub UiButton130_Click(sender As Object, e As EventArgs) Handles UiButton130.Click
        Panel4.Visible = True
        Label11.Text = elemento
        ' Loads the alternate picture, which adds "A" before the extension, so "X" loads
        ' dir\XA.jpg.
        PictureBox3.Image = New Bitmap(Path.Combine(dir, elemento & "A.jpg"))
    End Sub

#End Region

#Region "controllo risoluzione"
    Private Sub Form1_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        ' The test uses the primary screen's bounds, not the form's size, so resizing the window
        ' changes nothing unless the screen itself changes. A 1080 by 1920 portrait screen hides
        ' Panel5, while landscape and square screens show it.
        If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
            Panel5.Visible = False
        Else
            Panel5.Visible = True
        End If
    End Sub

#End Region
#Region "glossario"
    Private Sub UiButton131_Click(sender As Object, e As EventArgs) Handles UiButton131.Click
        ' The photo buttons are hidden because the glossary has no matching pictures. elemento is
        ' left unchanged.
        UiButton129.Visible = False
        UiButton130.Visible = False
        Panel3.Visible = True
        Label9.Text = "Glossary"
        ' The glossary text is read from dir\glossario.txt into the same TextBox1 used for element
        ' descriptions, replacing any element text.
        Dim objReader As New StreamReader(dir & "\glossario.txt") 'STREAM READER PER LEGGERE IL DOCUMENTO
        TextBox1.Text = objReader.ReadToEnd() 'sborsa dentro al text box
        objReader.Close()


    End Sub

#End Region

End Class
