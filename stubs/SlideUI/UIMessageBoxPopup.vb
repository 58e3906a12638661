' Stand-in for the SlideUI control library: a modal message over its owner, closed with OK.
Public Class UIMessageBoxPopup
    Public Shared Sub Show(owner As Form, text As String, icon As UIMessageIcons)
        MessageBox.Show(owner, text, owner.Text, MessageBoxButtons.OK,
                        If(icon = UIMessageIcons.ICON_MESSAGE_ERROR, MessageBoxIcon.Error, MessageBoxIcon.None))
    End Sub
End Class
