''' <summary>
''' Shows Form1 as the program does and lets the tests drive it through its controls.
''' </summary>
Friend Module FormHelper
    Friend Function ShowForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Calls start, which runs a message loop, and once inside that loop calls act with the open
    ''' form. act must end the loop.
    ''' </summary>
    Friend Sub InMessageLoop(start As Action, act As Action(Of Form))
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       timer.Stop()
                                       act(Application.OpenForms(0))
                                   End Sub
            timer.Start()
            start()
        End Using
    End Sub

    Friend Function ElementButtons(form As Form1) As List(Of SlideUI.UIButton)
        Dim buttons As New List(Of SlideUI.UIButton)
        For number As Integer = 4 To 123
            buttons.Add(DirectCast(form.Controls("UiButton" & number), SlideUI.UIButton))
        Next
        Return buttons
    End Function
End Module
