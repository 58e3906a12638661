' Three click handlers each narrow the form's buttons to one category and show that category's
' name in Label3. Each one calls visualizzatasti first, then sets Label3.Text, then hides every
' UiButton from 4 through 123 except a short run it skips, and finally hides PictureBox1. The
' handlers keep no fields of their own, so what is visible after a click depends on the latest
' handler and on whatever visualizzatasti sets. The skipped runs are UiButton70 to 76 for
' Metalloid, UiButton27 plus 77 to 82 for Nonmetal, and UiButton5 plus 83 to 87 for Halogen. None
' of the handlers sets Visible to True on any control.
Partial Public Class Form1
    Inherits SlideUI.UIForm

    ''' <summary>
    ''' Runs when UiRadioButton8 is clicked. Of UiButton4 to UiButton123 it hides all but UiButton70
    ''' to UiButton76. Those seven keep whatever visibility visualizzatasti gave them. That makes
    ''' 113 hides in all, plus PictureBox1.
    ''' </summary>
    Private Sub UiRadioButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton8.Click
        ' Comes before every hide, so the False settings below always have the last word for each
        ' listed button. If this call were moved after the list, it could undo those hides
        ' wherever it touches the same controls.
        visualizzatasti()
        ' The caption only changes the label. The buttons hidden are fixed by the list that
        ' follows, so the text and the list have to be kept in step by hand.
        Label3.Text = "Metalloid"
        ' The first run goes unbroken from 4 to 69. No handler here touches a button numbered
        ' below 4. A button numbered above 123 would also stay in whatever state visualizzatasti
        ' left it.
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
        ' The list resumes here after a gap, skipping 70 through 76. Trace: button 70 matches no
        ' line in this handler, so it stays as set; button 77 is hidden by this line.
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
        ' All three handlers hide PictureBox1. After any of these filters it stays hidden until
        ' other code shows it again.
        PictureBox1.Visible = False
    End Sub
    ''' <summary>
    ''' Handler for UiRadioButton9, built the same way as the Metalloid one. Its gaps are UiButton27
    ''' alone and UiButton77 to UiButton82, seven buttons left alone, and 113 buttons are hidden.
    ''' </summary>
    Private Sub UiRadioButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton9.Click
        ' The hides below rely on coming after this call. If Metalloid was chosen before, it hid
        ' 77 to 82, and those buttons come back here only if this call makes them visible, because
        ' nothing below sets Visible to True.
        visualizzatasti()
        ' Only the label differs from the other handlers at this point; the category shown here is
        ' decided by the gaps in the list below.
        Label3.Text = "Nonmetal"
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
        UiButton21.Visible = False
        UiButton22.Visible = False
        UiButton23.Visible = False
        UiButton24.Visible = False
        UiButton25.Visible = False
        UiButton26.Visible = False
        ' UiButton27 is the one skipped in the first run, so 26 is followed directly by 28.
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
        ' After 76 the list jumps to 83, leaving UiButton77 through UiButton82 untouched by this
        ' handler.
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
        ' Same final step as the other two handlers, so PictureBox1 ends hidden whichever of the
        ' three filters was clicked last.
        PictureBox1.Visible = False
    End Sub
    ''' <summary>
    ''' Handler for UiRadioButton10. It hides 114 buttons and leaves six alone: UiButton5 and
    ''' UiButton83 to UiButton87. It follows the same call, caption, hide order as the two handlers
    ''' above.
    ''' </summary>
    Private Sub UiRadioButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton10.Click
        ' As in the handlers above, this call has to run before the hides, or it could bring back
        ' buttons this filter is meant to remove.
        visualizzatasti()
        Label3.Text = "Halogen"
        UiButton4.Visible = False
        ' UiButton5 is skipped, so 4 is followed directly by 6. This is the only handler whose
        ' skipped buttons include one from the low end of the range.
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
        ' The list jumps from 82 to 88, so buttons 83 through 87 are the run this filter keeps.
        ' Trace: UiButton85 matches no line here and keeps its state, while UiButton88 is hidden.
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
        ' The closing PictureBox1 hide is the same in all three handlers, so the order in which
        ' the filters are clicked does not change its state.
        PictureBox1.Visible = False
    End Sub

End Class
