' Four radio-button click handlers filter a grid of numbered UiButton controls by category. Each
' one calls visualizzatasti, writes a category caption into Label3, sets Visible = False on a
' fixed, hard-coded set of buttons numbered between UiButton4 and UiButton123, and finally hides
' PictureBox1. A category is defined only by which numbers are left out of its hide list. The
' buttons that stay on screen are those the handler skips, in whatever state earlier code or
' visualizzatasti left them. The handlers share no fields and touch only controls of the partial
' class Form1, whose base is SlideUI.UIForm. No handler sets Visible = True itself, so the order
' inside each handler matters: visualizzatasti comes first and the hides follow.
Partial Public Class Form1
    Inherits SlideUI.UIForm

#Region "radiobutton"
    ''' <summary>
    ''' Leaves UiButton94 through UiButton108 untouched. The hides cover 4–93 (90 buttons) and
    ''' 109–123 (15 buttons), so 105 of the 120 buttons numbered 4 to 123 are hidden and 15 keep
    ''' their current state. Because this handles Click rather than a checked-state change, clicking
    ''' the radio button again while it is already selected reruns the whole sequence.
    ''' </summary>
    Private Sub UiRadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton4.Click
        ' Runs before any hide, so whatever it does to these controls' visibility is overridden by
        ' the assignments below. Moving it after them could change which buttons end up visible.
        visualizzatasti()
        ' Label3 is the only place the selected category is recorded; no field in this file stores
        ' it.
        Label3.Text = "Lanthanide"


        ' First hide run, 4 through 93. The gap after 93 is what keeps the 94–108 group on screen.
        ' Renumbering or adding buttons in the designer means editing this list, and the matching
        ' lists in the other handlers, by hand.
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
        ' Second run, 109 through 123, resumes after the 15 skipped numbers. 123 is the highest
        ' button number any handler in this file touches.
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
        ' Every handler here hides PictureBox1, so selecting any of these four filters removes it,
        ' and none of them shows it again.
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Hides one continuous run, UiButton4 through UiButton108 (105 buttons), and leaves 109–123 as
    ''' they are. That untouched 15-button block is exactly the one the Lanthanide handler hides.
    ''' The Lanthanide handler's untouched 94–108 block is hidden here, so the two filters leave
    ''' disjoint groups visible.
    ''' </summary>
    Private Sub UiRadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton5.Click
        ' Same ordering rule as the other handlers: it must precede the hides, or it could undo
        ' them.
        visualizzatasti()
        ' Caption only; the filtering itself is done entirely by the Visible assignments that
        ' follow.
        Label3.Text = "Actinide"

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
        ' From here the run continues past 93 up to 108, which is the only place this list differs
        ' from the first run of the Lanthanide handler.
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
        ' Hidden last, after the button run, as in the other three handlers.
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Hides three runs: 4–9 (6 buttons), 19–33 (15) and 63–123 (61), 82 buttons in all. Two
    ''' separate blocks are left untouched, 10–18 (9 buttons) and 34–62 (29 buttons), so 38 of the
    ''' 120 remain. This is the largest set any of the four filters leaves alone.
    ''' </summary>
    Private Sub UiRadioButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton6.Click
        visualizzatasti()
        Label3.Text = "Transition metal"

        ' The first run stops at 9, so 10 through 18 stay as they are.
        UiButton4.Visible = False
        UiButton5.Visible = False
        UiButton6.Visible = False
        UiButton7.Visible = False
        UiButton8.Visible = False
        UiButton9.Visible = False
        ' Resumes at 19 after the first kept block, then stops at 33 so that 34 onward is skipped
        ' until 63.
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
        ' The final run covers both 94–108 and 109–123. The blocks that the Lanthanide and
        ' Actinide filters keep are therefore hidden here.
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
        ' Hidden after the buttons, consistent with the other handlers; the order between this
        ' line and the button lines has no effect on the result.
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Hides 4–5, 10–62 and 70–123, 109 buttons in all, leaving only 6–9 (4 buttons) and 63–69 (7
    ''' buttons), 11 in total. That is the smallest set among the four filters. Its handling of 6–18
    ''' is the reverse of the Transition metal handler's: there 6–9 are hidden and 10–18 kept; here
    ''' 6–9 are kept and 10–18 hidden.
    ''' </summary>
    Private Sub UiRadioButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UiRadioButton7.Click
        ' As elsewhere, it runs before the hides so that this handler's assignments have the final
        ' word on these buttons.
        visualizzatasti()
        ' Caption replaces whatever the previous filter wrote into Label3.
        Label3.Text = "Post transition metal"

        ' Only 4 and 5 are hidden at the start, so 6 through 9 remain.
        UiButton4.Visible = False
        UiButton5.Visible = False
        ' The long run from 10 through 62 spans both blocks the Transition metal filter keeps,
        ' 10–18 and 34–62.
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
        ' Jumps from 62 to 70, which is what leaves 63 through 69 untouched.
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
        ' PictureBox1 goes last here too. Since this handler only hides controls, switching from
        ' this filter to another never restores PictureBox1 either.
        PictureBox1.Visible = False
    End Sub
#End Region
End Class
