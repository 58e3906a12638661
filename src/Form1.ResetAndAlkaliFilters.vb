' Resets and filters which of the buttons UiButton4 through UiButton123 are visible on the form.
' visualizzatasti is the shared reset: it restores UiButton124 to a white-to-grey gradient showing
' "?", empties Label1, Label2, Label3 and Label10, and makes every button in that range and
' PictureBox1 visible. All three radio-button handlers call it first, so each filter starts from
' the full set rather than from whatever an earlier filter left hidden. The two filter handlers
' then write a category name into Label3 and hide every button in the range except six, together
' with PictureBox1. UiButton126 separately hides Panel2 and re-shows Label10.
Partial Public Class Form1
    Inherits SlideUI.UIForm

    ''' <summary>
    ''' Brings the form back to its unfiltered state by assigning fixed values only, so calling it
    ''' twice in a row gives the same result as calling it once. It never hides anything and never
    ''' touches Panel2, so it undoes a filter but leaves the Options panel as it is.
    ''' </summary>
    Private Sub visualizzatasti()
        'Mette inizialmente "?" su UiButton124 e riporta i font nei colori originali
        UiButton124.NormalStartColor = Color.White
        ' Both gradient ends are assigned, so no earlier start or end color survives the reset;
        ' the end color is a light grey with 223 in each channel.
        UiButton124.NormalEndColor = Color.FromArgb(223, 223, 223)
        UiButton124.Text = "?"

        'Toglie i testi alle informazioni
        Label1.Text = ""
        ' Label3 is cleared here too, which is why the filter handlers must write their category
        ' text after calling this method, not before it.
        Label2.Text = ""
        Label3.Text = ""
        Label10.Text = ""

        'Visualizzazione pulsanti elementi
        UiButton4.Visible = True
        ' Together with UiButton4 just above, this run covers UiButton4 through UiButton123, 120
        ' buttons in all; a button outside that range is neither re-shown by this reset nor hidden
        ' by the filters below.
        UiButton5.Visible = True
        UiButton6.Visible = True
        UiButton7.Visible = True
        UiButton8.Visible = True
        UiButton9.Visible = True
        UiButton10.Visible = True
        UiButton11.Visible = True
        UiButton12.Visible = True
        UiButton13.Visible = True
        UiButton14.Visible = True
        UiButton15.Visible = True
        UiButton16.Visible = True
        UiButton17.Visible = True
        UiButton18.Visible = True
        UiButton19.Visible = True
        UiButton20.Visible = True
        UiButton21.Visible = True
        UiButton22.Visible = True
        UiButton23.Visible = True
        UiButton24.Visible = True
        UiButton25.Visible = True
        UiButton26.Visible = True
        UiButton27.Visible = True
        UiButton28.Visible = True
        UiButton29.Visible = True
        UiButton30.Visible = True
        UiButton31.Visible = True
        UiButton32.Visible = True
        UiButton33.Visible = True
        UiButton34.Visible = True
        UiButton35.Visible = True
        UiButton36.Visible = True
        UiButton37.Visible = True
        UiButton38.Visible = True
        UiButton39.Visible = True
        UiButton40.Visible = True
        UiButton41.Visible = True
        UiButton42.Visible = True
        UiButton43.Visible = True
        UiButton44.Visible = True
        UiButton45.Visible = True
        UiButton46.Visible = True
        UiButton47.Visible = True
        UiButton48.Visible = True
        UiButton49.Visible = True
        UiButton50.Visible = True
        UiButton51.Visible = True
        UiButton52.Visible = True
        UiButton53.Visible = True
        UiButton54.Visible = True
        UiButton55.Visible = True
        UiButton56.Visible = True
        UiButton57.Visible = True
        UiButton58.Visible = True
        UiButton59.Visible = True
        UiButton60.Visible = True
        UiButton61.Visible = True
        UiButton62.Visible = True
        UiButton63.Visible = True
        UiButton64.Visible = True
        UiButton65.Visible = True
        UiButton66.Visible = True
        UiButton67.Visible = True
        UiButton68.Visible = True
        UiButton69.Visible = True
        UiButton70.Visible = True
        UiButton71.Visible = True
        UiButton72.Visible = True
        UiButton73.Visible = True
        UiButton74.Visible = True
        UiButton75.Visible = True
        UiButton76.Visible = True
        UiButton77.Visible = True
        UiButton78.Visible = True
        UiButton79.Visible = True
        UiButton80.Visible = True
        UiButton81.Visible = True
        UiButton82.Visible = True
        UiButton83.Visible = True
        UiButton84.Visible = True
        UiButton85.Visible = True
        UiButton86.Visible = True
        UiButton87.Visible = True
        UiButton88.Visible = True
        UiButton89.Visible = True
        UiButton90.Visible = True
        UiButton91.Visible = True
        UiButton92.Visible = True
        UiButton93.Visible = True
        UiButton94.Visible = True
        UiButton95.Visible = True
        UiButton96.Visible = True
        UiButton97.Visible = True
        UiButton98.Visible = True
        UiButton99.Visible = True
        UiButton100.Visible = True
        UiButton101.Visible = True
        UiButton102.Visible = True
        UiButton103.Visible = True
        UiButton104.Visible = True
        UiButton105.Visible = True
        UiButton106.Visible = True
        UiButton107.Visible = True
        UiButton108.Visible = True
        UiButton109.Visible = True
        UiButton110.Visible = True
        UiButton111.Visible = True
        UiButton112.Visible = True
        UiButton113.Visible = True
        UiButton114.Visible = True
        UiButton115.Visible = True
        UiButton116.Visible = True
        UiButton117.Visible = True
        UiButton118.Visible = True
        UiButton119.Visible = True
        UiButton120.Visible = True
        UiButton121.Visible = True
        UiButton122.Visible = True
        ' The run ends here; UiButton124 is restyled above rather than shown, and this method
        ' changes nothing on UiButton125 or UiButton126.
        UiButton123.Visible = True

        'Visibilità immagine che sostituisce i link
        PictureBox1.Visible = True

    End Sub
    ''' <summary>
    ''' Closes the Options panel. visualizzatasti empties Label10's text but never changes its
    ''' visibility, so this handler makes it visible again.
    ''' </summary>
    Private Sub UiButton126_Click(sender As Object, e As EventArgs) Handles UiButton126.Click
        Panel2.Visible = False
        Label10.Visible = True
    End Sub
    ''' <summary>
    ''' Shows the complete set with no category: only the reset runs, so Label3 stays empty and
    ''' PictureBox1 stays visible.
    ''' </summary>
    Private Sub UiRadioButton1_Click(sender As Object, e As EventArgs) Handles UiRadioButton1.Click
        visualizzatasti()
    End Sub
    ''' <summary>
    ''' Filter that keeps six buttons, UiButton21 through UiButton26, visible and labels the view
    ''' "Alkali metal".
    ''' </summary>
    Private Sub UiRadioButton2_Click(sender As Object, e As EventArgs) Handles UiRadioButton2.Click
        ' The reset must come first. Coming from the UiRadioButton3 filter, UiButton21 to
        ' UiButton26 are hidden, and this handler never sets them visible itself, so without this
        ' call every button in the range would end up hidden.
        visualizzatasti()
        ' Written after the reset, since visualizzatasti empties Label3.
        Label3.Text = "Alkali metal"
        ' Hides 17 buttons, UiButton4 to UiButton20, and then 97 more, UiButton27 to UiButton123:
        ' 114 of the 120, leaving 6 shown.
        UiButton4.Visible = False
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
        ' The jump from UiButton20 to UiButton27 is what leaves UiButton21 through UiButton26
        ' visible; adding a number from that gap would hide that button from this category.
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
        UiButton88.Visible = False
        UiButton89.Visible = False
        UiButton90.Visible = False
        UiButton91.Visible = False
        UiButton92.Visible = False
        UiButton93.Visible = False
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

        ' Once hidden, the picture comes back only when visualizzatasti runs again, through any of
        ' the three radio buttons.
        PictureBox1.Visible = False 'nasconde l'immagine che sostituisce i link
    End Sub
    ''' <summary>
    ''' Filter that keeps six buttons visible, UiButton20 and UiButton28 through UiButton32, under
    ''' the text "Alkaline earth metal".
    ''' </summary>
    Private Sub UiRadioButton3_Click(sender As Object, e As EventArgs) Handles UiRadioButton3.Click
        ' Reset first for the same reason as the alkali filter: coming from that filter,
        ' UiButton20 and UiButton28 to UiButton32 are hidden and nothing below shows them again.
        visualizzatasti()
        Label3.Text = "Alkaline earth metal"
        UiButton4.Visible = False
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
        ' UiButton20 is skipped between the run ending at UiButton19 and this one, so it keeps the
        ' visibility the reset gave it.
        UiButton21.Visible = False
        UiButton22.Visible = False
        UiButton23.Visible = False
        UiButton24.Visible = False
        UiButton25.Visible = False
        UiButton26.Visible = False
        UiButton27.Visible = False
        ' The jump from UiButton27 to UiButton33 keeps UiButton28 through UiButton32 shown; hidden
        ' in total are 16 + 7 + 91 = 114 buttons, leaving 6 of the 120.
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
        UiButton88.Visible = False
        UiButton89.Visible = False
        UiButton90.Visible = False
        UiButton91.Visible = False
        UiButton92.Visible = False
        UiButton93.Visible = False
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
        ' As in the alkali filter, PictureBox1 is hidden whenever a category is chosen, and only
        ' visualizzatasti shows it again.
        PictureBox1.Visible = False
    End Sub

End Class
