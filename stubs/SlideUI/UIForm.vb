' Stand-in for the SlideUI control library: the form that the program's window inherits.
Public Class UIForm
    Inherits Form
End Class
