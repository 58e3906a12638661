Partial Class Form1
    Inherits SlideUI.UIForm

    Friend WithEvents UiButton1 As SlideUI.UIButton
    Friend WithEvents UiButton2 As SlideUI.UIButton
    Friend WithEvents UiButton3 As SlideUI.UIButton
    Friend WithEvents UiButton4 As SlideUI.UIButton
    Friend WithEvents UiButton5 As SlideUI.UIButton
    Friend WithEvents UiButton6 As SlideUI.UIButton
    Friend WithEvents UiButton7 As SlideUI.UIButton
    Friend WithEvents UiButton8 As SlideUI.UIButton
    Friend WithEvents UiButton9 As SlideUI.UIButton
    Friend WithEvents UiButton10 As SlideUI.UIButton
    Friend WithEvents UiButton11 As SlideUI.UIButton
    Friend WithEvents UiButton12 As SlideUI.UIButton
    Friend WithEvents UiButton13 As SlideUI.UIButton
    Friend WithEvents UiButton14 As SlideUI.UIButton
    Friend WithEvents UiButton15 As SlideUI.UIButton
    Friend WithEvents UiButton16 As SlideUI.UIButton
    Friend WithEvents UiButton17 As SlideUI.UIButton
    Friend WithEvents UiButton18 As SlideUI.UIButton
    Friend WithEvents UiButton19 As SlideUI.UIButton
    Friend WithEvents UiButton20 As SlideUI.UIButton
    Friend WithEvents UiButton21 As SlideUI.UIButton
    Friend WithEvents UiButton22 As SlideUI.UIButton
    Friend WithEvents UiButton23 As SlideUI.UIButton
    Friend WithEvents UiButton24 As SlideUI.UIButton
    Friend WithEvents UiButton25 As SlideUI.UIButton
    Friend WithEvents UiButton26 As SlideUI.UIButton
    Friend WithEvents UiButton27 As SlideUI.UIButton
    Friend WithEvents UiButton28 As SlideUI.UIButton
    Friend WithEvents UiButton29 As SlideUI.UIButton
    Friend WithEvents UiButton30 As SlideUI.UIButton
    Friend WithEvents UiButton31 As SlideUI.UIButton
    Friend WithEvents UiButton32 As SlideUI.UIButton
    Friend WithEvents UiButton33 As SlideUI.UIButton
    Friend WithEvents UiButton34 As SlideUI.UIButton
    Friend WithEvents UiButton35 As SlideUI.UIButton
    Friend WithEvents UiButton36 As SlideUI.UIButton
    Friend WithEvents UiButton37 As SlideUI.UIButton
    Friend WithEvents UiButton38 As SlideUI.UIButton
    Friend WithEvents UiButton39 As SlideUI.UIButton
    Friend WithEvents UiButton40 As SlideUI.UIButton
    Friend WithEvents UiButton41 As SlideUI.UIButton
    Friend WithEvents UiButton42 As SlideUI.UIButton
    Friend WithEvents UiButton43 As SlideUI.UIButton
End Class
