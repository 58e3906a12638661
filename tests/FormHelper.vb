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
    ''' form. Returns whether act ended the loop; if it did not, the form is closed a tick later.
    ''' </summary>
    Friend Function InMessageLoop(start As Action, act As Action(Of Form)) As Boolean
        Dim ticks As Integer
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       ticks += 1
                                       If ticks = 1 Then
                                           act(Application.OpenForms(0))
                                       Else
                                           Application.OpenForms(0).Close()
                                       End If
                                   End Sub
            timer.Start()
            start()
        End Using
        Return ticks = 1
    End Function

    Friend Function ElementButtons(form As Form1) As List(Of SlideUI.UIButton)
        Dim buttons As New List(Of SlideUI.UIButton)
        For number As Integer = 4 To 123
            buttons.Add(DirectCast(form.Controls("UiButton" & number), SlideUI.UIButton))
        Next
        Return buttons
    End Function

    ''' <summary>The names of the element buttons and markers that show, in order.</summary>
    Friend Function VisibleButtonNames(form As Form1) As List(Of String)
        Return ElementButtons(form).Where(Function(b) b.Visible).Select(Function(b) b.Name).OrderBy(Function(n) n).ToList()
    End Function
End Module
