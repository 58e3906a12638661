' Declares the controls of a form built on SlideUI.UIForm and supplies the program's entry point.
' Main hands the form to Application.Run, the constructor builds the controls through
' InitializeComponent, and Dispose frees the components container before the base form releases
' its own resources.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits SlideUI.UIForm

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events, and assigning a
    ''' different control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents UiRadioButton10 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton9 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton8 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton7 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton6 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton5 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton4 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton3 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton2 As SlideUI.UIRadioButton
    Friend WithEvents UiRadioButton11 As SlideUI.UIRadioButton
    Friend WithEvents UiButton126 As SlideUI.UIButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UiButton125 As SlideUI.UIButton
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents UiButton127 As SlideUI.UIButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents UiButton128 As SlideUI.UIButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents UiButton130 As SlideUI.UIButton
    Friend WithEvents UiButton129 As SlideUI.UIButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents UiButton131 As SlideUI.UIButton
    Friend WithEvents Label10 As System.Windows.Forms.Label

    Public dir As String
    Public elemento As String

    ''' <summary>
    ''' The debugger steps over this constructor. InitializeComponent must run before anything else
    ''' here, because every WithEvents field of the form stays Nothing until it creates and wires
    ''' the controls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Shared Sub Main()
        ' Passing the type name uses Visual Basic's default form instance, so the window shown is
        ' that shared instance rather than one made with New; Application.Run returns only once it
        ' closes.
        Application.Run(Form1)
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when called from a finalizer, where other managed objects must not be
        ' touched, so components is disposed only on an explicit Dispose call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last so UIForm tears down its own state after the container is
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
