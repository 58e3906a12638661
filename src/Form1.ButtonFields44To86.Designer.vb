Partial Class Form1
    Inherits SlideUI.UIForm

    Friend WithEvents UiButton44 As SlideUI.UIButton
    Friend WithEvents UiButton45 As SlideUI.UIButton
    Friend WithEvents UiButton46 As SlideUI.UIButton
    Friend WithEvents UiButton47 As SlideUI.UIButton
    Friend WithEvents UiButton48 As SlideUI.UIButton
    Friend WithEvents UiButton49 As SlideUI.UIButton
    Friend WithEvents UiButton50 As SlideUI.UIButton
    Friend WithEvents UiButton51 As SlideUI.UIButton
    Friend WithEvents UiButton52 As SlideUI.UIButton
    Friend WithEvents UiButton53 As SlideUI.UIButton
    Friend WithEvents UiButton54 As SlideUI.UIButton
    Friend WithEvents UiButton55 As SlideUI.UIButton
    Friend WithEvents UiButton56 As SlideUI.UIButton
    Friend WithEvents UiButton57 As SlideUI.UIButton
    Friend WithEvents UiButton58 As SlideUI.UIButton
    Friend WithEvents UiButton59 As SlideUI.UIButton
    Friend WithEvents UiButton60 As SlideUI.UIButton
    Friend WithEvents UiButton61 As SlideUI.UIButton
    Friend WithEvents UiButton62 As SlideUI.UIButton
    Friend WithEvents UiButton63 As SlideUI.UIButton
    Friend WithEvents UiButton64 As SlideUI.UIButton
    Friend WithEvents UiButton65 As SlideUI.UIButton
    Friend WithEvents UiButton66 As SlideUI.UIButton
    Friend WithEvents UiButton67 As SlideUI.UIButton
    Friend WithEvents UiButton68 As SlideUI.UIButton
    Friend WithEvents UiButton69 As SlideUI.UIButton
    Friend WithEvents UiButton70 As SlideUI.UIButton
    Friend WithEvents UiButton71 As SlideUI.UIButton
    Friend WithEvents UiButton72 As SlideUI.UIButton
    Friend WithEvents UiButton73 As SlideUI.UIButton
    Friend WithEvents UiButton74 As SlideUI.UIButton
    Friend WithEvents UiButton75 As SlideUI.UIButton
    Friend WithEvents UiButton76 As SlideUI.UIButton
    Friend WithEvents UiButton77 As SlideUI.UIButton
    Friend WithEvents UiButton78 As SlideUI.UIButton
    Friend WithEvents UiButton79 As SlideUI.UIButton
    Friend WithEvents UiButton80 As SlideUI.UIButton
    Friend WithEvents UiButton81 As SlideUI.UIButton
    Friend WithEvents UiButton82 As SlideUI.UIButton
    Friend WithEvents UiButton83 As SlideUI.UIButton
    Friend WithEvents UiButton84 As SlideUI.UIButton
    Friend WithEvents UiButton85 As SlideUI.UIButton
    Friend WithEvents UiButton86 As SlideUI.UIButton
End Class
