Partial Class Form1
    Inherits SlideUI.UIForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.UiButton1 = New SlideUI.UIButton
        Me.UiButton2 = New SlideUI.UIButton
        Me.UiButton3 = New SlideUI.UIButton
        Me.UiButton4 = New SlideUI.UIButton
        Me.UiButton5 = New SlideUI.UIButton
        Me.UiButton6 = New SlideUI.UIButton
        Me.UiButton7 = New SlideUI.UIButton
        Me.UiButton8 = New SlideUI.UIButton
        Me.UiButton9 = New SlideUI.UIButton
        Me.UiButton10 = New SlideUI.UIButton
        Me.UiButton11 = New SlideUI.UIButton
        Me.UiButton12 = New SlideUI.UIButton
        Me.UiButton13 = New SlideUI.UIButton
        Me.UiButton14 = New SlideUI.UIButton
        Me.UiButton15 = New SlideUI.UIButton
        Me.UiButton16 = New SlideUI.UIButton
        Me.UiButton17 = New SlideUI.UIButton
        Me.UiButton18 = New SlideUI.UIButton
        Me.UiButton19 = New SlideUI.UIButton
        Me.UiButton20 = New SlideUI.UIButton
        Me.UiButton21 = New SlideUI.UIButton
        Me.UiButton22 = New SlideUI.UIButton
        Me.UiButton23 = New SlideUI.UIButton
        Me.UiButton24 = New SlideUI.UIButton
        Me.UiButton25 = New SlideUI.UIButton
        Me.UiButton26 = New SlideUI.UIButton
        Me.UiButton27 = New SlideUI.UIButton
        Me.UiButton28 = New SlideUI.UIButton
        Me.UiButton29 = New SlideUI.UIButton
        Me.UiButton30 = New SlideUI.UIButton
        Me.UiButton31 = New SlideUI.UIButton
        Me.UiButton32 = New SlideUI.UIButton
        Me.UiButton33 = New SlideUI.UIButton
        Me.UiButton34 = New SlideUI.UIButton
        Me.UiButton35 = New SlideUI.UIButton
        Me.UiButton36 = New SlideUI.UIButton
        Me.UiButton37 = New SlideUI.UIButton
        Me.UiButton38 = New SlideUI.UIButton
        Me.UiButton39 = New SlideUI.UIButton
        Me.UiButton40 = New SlideUI.UIButton
        Me.UiButton41 = New SlideUI.UIButton
        Me.UiButton42 = New SlideUI.UIButton
        Me.UiButton43 = New SlideUI.UIButton
        Me.UiButton44 = New SlideUI.UIButton
        Me.UiButton45 = New SlideUI.UIButton
        Me.UiButton46 = New SlideUI.UIButton
        Me.UiButton47 = New SlideUI.UIButton
        Me.UiButton48 = New SlideUI.UIButton
        Me.UiButton49 = New SlideUI.UIButton
        Me.UiButton50 = New SlideUI.UIButton
        Me.UiButton51 = New SlideUI.UIButton
        Me.UiButton52 = New SlideUI.UIButton
        Me.UiButton53 = New SlideUI.UIButton
        Me.UiButton54 = New SlideUI.UIButton
        Me.UiButton55 = New SlideUI.UIButton
        Me.UiButton56 = New SlideUI.UIButton
        Me.UiButton57 = New SlideUI.UIButton
        Me.UiButton58 = New SlideUI.UIButton
        Me.UiButton59 = New SlideUI.UIButton
        Me.UiButton60 = New SlideUI.UIButton
        Me.UiButton61 = New SlideUI.UIButton
        Me.UiButton62 = New SlideUI.UIButton
        Me.UiButton63 = New SlideUI.UIButton
        Me.UiButton64 = New SlideUI.UIButton
        Me.UiButton65 = New SlideUI.UIButton
        Me.UiButton66 = New SlideUI.UIButton
        Me.UiButton67 = New SlideUI.UIButton
        Me.UiButton68 = New SlideUI.UIButton
        Me.UiButton69 = New SlideUI.UIButton
        Me.UiButton70 = New SlideUI.UIButton
        Me.UiButton71 = New SlideUI.UIButton
        Me.UiButton72 = New SlideUI.UIButton
        Me.UiButton73 = New SlideUI.UIButton
        Me.UiButton74 = New SlideUI.UIButton
        Me.UiButton75 = New SlideUI.UIButton
        Me.UiButton76 = New SlideUI.UIButton
        Me.UiButton77 = New SlideUI.UIButton
        Me.UiButton78 = New SlideUI.UIButton
        Me.UiButton79 = New SlideUI.UIButton
        Me.UiButton80 = New SlideUI.UIButton
        Me.UiButton81 = New SlideUI.UIButton
        Me.UiButton82 = New SlideUI.UIButton
        Me.UiButton83 = New SlideUI.UIButton
        Me.UiButton84 = New SlideUI.UIButton
        Me.UiButton85 = New SlideUI.UIButton
        Me.UiButton86 = New SlideUI.UIButton
        Me.UiButton87 = New SlideUI.UIButton
        Me.UiButton88 = New SlideUI.UIButton
        Me.UiButton89 = New SlideUI.UIButton
        Me.UiButton90 = New SlideUI.UIButton
        Me.UiButton91 = New SlideUI.UIButton
        Me.UiButton92 = New SlideUI.UIButton
        Me.UiButton93 = New SlideUI.UIButton
        Me.UiButton94 = New SlideUI.UIButton
        Me.UiButton95 = New SlideUI.UIButton
        Me.UiButton96 = New SlideUI.UIButton
        Me.UiButton97 = New SlideUI.UIButton
        Me.UiButton98 = New SlideUI.UIButton
        Me.UiButton99 = New SlideUI.UIButton
        Me.UiButton100 = New SlideUI.UIButton
        Me.UiButton101 = New SlideUI.UIButton
        Me.UiButton102 = New SlideUI.UIButton
        Me.UiButton103 = New SlideUI.UIButton
        Me.UiButton104 = New SlideUI.UIButton
        Me.UiButton105 = New SlideUI.UIButton
        Me.UiButton106 = New SlideUI.UIButton
        Me.UiButton107 = New SlideUI.UIButton
        Me.UiButton108 = New SlideUI.UIButton
        Me.UiButton109 = New SlideUI.UIButton
        Me.UiButton110 = New SlideUI.UIButton
        Me.UiButton111 = New SlideUI.UIButton
        Me.UiButton112 = New SlideUI.UIButton
        Me.UiButton113 = New SlideUI.UIButton
        Me.UiButton114 = New SlideUI.UIButton
        Me.UiButton115 = New SlideUI.UIButton
        Me.UiButton116 = New SlideUI.UIButton
        Me.UiButton117 = New SlideUI.UIButton
        Me.UiButton118 = New SlideUI.UIButton
        Me.UiButton119 = New SlideUI.UIButton
        Me.UiButton120 = New SlideUI.UIButton
        Me.UiButton121 = New SlideUI.UIButton
        Me.UiButton122 = New SlideUI.UIButton
        Me.UiButton123 = New SlideUI.UIButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UiButton124 = New SlideUI.UIButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UiButton131 = New SlideUI.UIButton
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.UiRadioButton11 = New SlideUI.UIRadioButton
        Me.UiRadioButton10 = New SlideUI.UIRadioButton
        Me.UiRadioButton9 = New SlideUI.UIRadioButton
        Me.UiRadioButton8 = New SlideUI.UIRadioButton
        Me.UiRadioButton7 = New SlideUI.UIRadioButton
        Me.UiRadioButton6 = New SlideUI.UIRadioButton
        Me.UiRadioButton5 = New SlideUI.UIRadioButton
        Me.UiRadioButton4 = New SlideUI.UIRadioButton
        Me.UiRadioButton3 = New SlideUI.UIRadioButton
        Me.UiRadioButton2 = New SlideUI.UIRadioButton
        Me.Label8 = New System.Windows.Forms.Label
        Me.UiRadioButton1 = New SlideUI.UIRadioButton
        Me.UiButton126 = New SlideUI.UIButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.UiButton125 = New SlideUI.UIButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.UiButton130 = New SlideUI.UIButton
        Me.UiButton129 = New SlideUI.UIButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.UiButton127 = New SlideUI.UIButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.UiButton128 = New SlideUI.UIButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiButton1
        '
        Me.UiButton1.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton1.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton1.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton1.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton1.ColorScheme = SlideUI.UIColorSchemesCustom.Glacier
        Me.UiButton1.CornerRadius = 4
        Me.UiButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton1.GradientButton = True
        Me.UiButton1.HideClickedBg = False
        Me.UiButton1.HideNormalBg = False
        Me.UiButton1.Location = New System.Drawing.Point(3, 377)
        Me.UiButton1.Name = "UiButton1"
        Me.UiButton1.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.UiButton1.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.UiButton1.NormalForeColor = System.Drawing.Color.White
        Me.UiButton1.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.UiButton1.Size = New System.Drawing.Size(60, 20)
        Me.UiButton1.TabIndex = 0
        Me.UiButton1.Text = "X"
        Me.UiButton1.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton1.TextPadding = 5
        Me.UiButton1.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton1.Transparent = True
        Me.UiButton1.VirtualBufferRendered = False
        '
        'UiButton2
        '
        Me.UiButton2.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.UiButton2.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.UiButton2.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiButton2.ClickedStartColor = System.Drawing.Color.White
        Me.UiButton2.ColorScheme = SlideUI.UIColorSchemesCustom.BlackWhiteRed
        Me.UiButton2.CornerRadius = 4
        Me.UiButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton2.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton2.GradientButton = True
        Me.UiButton2.HideClickedBg = False
        Me.UiButton2.HideNormalBg = False
        Me.UiButton2.Location = New System.Drawing.Point(170, 377)
        Me.UiButton2.Name = "UiButton2"
        Me.UiButton2.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton2.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton2.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton2.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton2.Size = New System.Drawing.Size(66, 20)
        Me.UiButton2.TabIndex = 1
        Me.UiButton2.Text = "Options"
        Me.UiButton2.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton2.TextPadding = 5
        Me.UiButton2.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton2.Transparent = True
        Me.UiButton2.VirtualBufferRendered = False
        '
        'UiButton3
        '
        Me.UiButton3.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.UiButton3.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.UiButton3.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiButton3.ClickedStartColor = System.Drawing.Color.White
        Me.UiButton3.ColorScheme = SlideUI.UIColorSchemesCustom.BlackWhiteRed
        Me.UiButton3.CornerRadius = 4
        Me.UiButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton3.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton3.GradientButton = True
        Me.UiButton3.HideClickedBg = False
        Me.UiButton3.HideNormalBg = False
        Me.UiButton3.Location = New System.Drawing.Point(95, 377)
        Me.UiButton3.Name = "UiButton3"
        Me.UiButton3.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton3.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton3.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton3.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton3.Size = New System.Drawing.Size(50, 20)
        Me.UiButton3.TabIndex = 2
        Me.UiButton3.Text = "Info"
        Me.UiButton3.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton3.TextPadding = 5
        Me.UiButton3.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton3.Transparent = True
        Me.UiButton3.VirtualBufferRendered = False
        '
        'UiButton4
        '
        Me.UiButton4.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton4.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton4.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton4.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton4.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton4.CornerRadius = 2
        Me.UiButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton4.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton4.GradientButton = True
        Me.UiButton4.HideClickedBg = False
        Me.UiButton4.HideNormalBg = False
        Me.UiButton4.Location = New System.Drawing.Point(150, 5)
        Me.UiButton4.Name = "UiButton4"
        Me.UiButton4.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton4.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton4.NormalForeColor = System.Drawing.Color.White
        Me.UiButton4.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton4.Size = New System.Drawing.Size(19, 19)
        Me.UiButton4.TabIndex = 2
        Me.UiButton4.Text = "Uuo"
        Me.UiButton4.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton4.TextPadding = 5
        Me.UiButton4.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton4.Transparent = True
        Me.UiButton4.VirtualBufferRendered = False
        '
        'UiButton5
        '
        Me.UiButton5.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton5.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton5.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton5.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton5.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton5.CornerRadius = 2
        Me.UiButton5.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton5.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton5.GradientButton = True
        Me.UiButton5.HideClickedBg = False
        Me.UiButton5.HideNormalBg = False
        Me.UiButton5.Location = New System.Drawing.Point(150, 25)
        Me.UiButton5.Name = "UiButton5"
        Me.UiButton5.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton5.NormalEndColor = System.Drawing.Color.Cyan
        Me.UiButton5.NormalForeColor = System.Drawing.Color.Gray
        Me.UiButton5.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton5.Size = New System.Drawing.Size(19, 19)
        Me.UiButton5.TabIndex = 4
        Me.UiButton5.Text = "Uus"
        Me.UiButton5.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton5.TextPadding = 5
        Me.UiButton5.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton5.Transparent = True
        Me.UiButton5.VirtualBufferRendered = False
        '
        'UiButton6
        '
        Me.UiButton6.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton6.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton6.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton6.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton6.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton6.CornerRadius = 2
        Me.UiButton6.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton6.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton6.GradientButton = True
        Me.UiButton6.HideClickedBg = False
        Me.UiButton6.HideNormalBg = False
        Me.UiButton6.Location = New System.Drawing.Point(150, 45)
        Me.UiButton6.Name = "UiButton6"
        Me.UiButton6.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton6.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton6.NormalForeColor = System.Drawing.Color.White
        Me.UiButton6.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton6.Size = New System.Drawing.Size(19, 19)
        Me.UiButton6.TabIndex = 5
        Me.UiButton6.Text = "Uuh"
        Me.UiButton6.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton6.TextPadding = 5
        Me.UiButton6.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton6.Transparent = True
        Me.UiButton6.VirtualBufferRendered = False
        '
        'UiButton7
        '
        Me.UiButton7.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton7.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton7.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton7.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton7.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton7.CornerRadius = 2
        Me.UiButton7.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton7.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton7.GradientButton = True
        Me.UiButton7.HideClickedBg = False
        Me.UiButton7.HideNormalBg = False
        Me.UiButton7.Location = New System.Drawing.Point(150, 65)
        Me.UiButton7.Name = "UiButton7"
        Me.UiButton7.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton7.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton7.NormalForeColor = System.Drawing.Color.White
        Me.UiButton7.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton7.Size = New System.Drawing.Size(19, 19)
        Me.UiButton7.TabIndex = 6
        Me.UiButton7.Text = "Uup"
        Me.UiButton7.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton7.TextPadding = 5
        Me.UiButton7.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton7.Transparent = True
        Me.UiButton7.VirtualBufferRendered = False
        '
        'UiButton8
        '
        Me.UiButton8.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton8.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton8.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton8.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton8.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton8.CornerRadius = 2
        Me.UiButton8.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton8.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton8.GradientButton = True
        Me.UiButton8.HideClickedBg = False
        Me.UiButton8.HideNormalBg = False
        Me.UiButton8.Location = New System.Drawing.Point(150, 85)
        Me.UiButton8.Name = "UiButton8"
        Me.UiButton8.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton8.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton8.NormalForeColor = System.Drawing.Color.White
        Me.UiButton8.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton8.Size = New System.Drawing.Size(19, 19)
        Me.UiButton8.TabIndex = 7
        Me.UiButton8.Text = "Uuq"
        Me.UiButton8.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton8.TextPadding = 5
        Me.UiButton8.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton8.Transparent = True
        Me.UiButton8.VirtualBufferRendered = False
        '
        'UiButton9
        '
        Me.UiButton9.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton9.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton9.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton9.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton9.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton9.CornerRadius = 2
        Me.UiButton9.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton9.Font = New System.Drawing.Font("Tahoma", 5.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton9.GradientButton = True
        Me.UiButton9.HideClickedBg = False
        Me.UiButton9.HideNormalBg = False
        Me.UiButton9.Location = New System.Drawing.Point(150, 105)
        Me.UiButton9.Name = "UiButton9"
        Me.UiButton9.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton9.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton9.NormalForeColor = System.Drawing.Color.White
        Me.UiButton9.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton9.Size = New System.Drawing.Size(19, 19)
        Me.UiButton9.TabIndex = 8
        Me.UiButton9.Text = "Uut"
        Me.UiButton9.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton9.TextPadding = 5
        Me.UiButton9.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton9.Transparent = True
        Me.UiButton9.VirtualBufferRendered = False
        '
        'UiButton10
        '
        Me.UiButton10.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton10.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton10.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton10.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton10.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton10.CornerRadius = 2
        Me.UiButton10.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton10.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton10.GradientButton = True
        Me.UiButton10.HideClickedBg = False
        Me.UiButton10.HideNormalBg = False
        Me.UiButton10.Location = New System.Drawing.Point(150, 125)
        Me.UiButton10.Name = "UiButton10"
        Me.UiButton10.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton10.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton10.NormalForeColor = System.Drawing.Color.White
        Me.UiButton10.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton10.Size = New System.Drawing.Size(19, 19)
        Me.UiButton10.TabIndex = 9
        Me.UiButton10.Text = "Cn"
        Me.UiButton10.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton10.TextPadding = 5
        Me.UiButton10.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton10.Transparent = True
        Me.UiButton10.VirtualBufferRendered = False
        '
        'UiButton11
        '
        Me.UiButton11.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton11.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton11.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton11.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton11.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton11.CornerRadius = 2
        Me.UiButton11.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton11.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton11.GradientButton = True
        Me.UiButton11.HideClickedBg = False
        Me.UiButton11.HideNormalBg = False
        Me.UiButton11.Location = New System.Drawing.Point(150, 145)
        Me.UiButton11.Name = "UiButton11"
        Me.UiButton11.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton11.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton11.NormalForeColor = System.Drawing.Color.White
        Me.UiButton11.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton11.Size = New System.Drawing.Size(19, 19)
        Me.UiButton11.TabIndex = 10
        Me.UiButton11.Text = "Rg"
        Me.UiButton11.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton11.TextPadding = 5
        Me.UiButton11.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton11.Transparent = True
        Me.UiButton11.VirtualBufferRendered = False
        '
        'UiButton12
        '
        Me.UiButton12.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton12.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton12.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton12.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton12.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton12.CornerRadius = 2
        Me.UiButton12.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton12.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton12.GradientButton = True
        Me.UiButton12.HideClickedBg = False
        Me.UiButton12.HideNormalBg = False
        Me.UiButton12.Location = New System.Drawing.Point(150, 165)
        Me.UiButton12.Name = "UiButton12"
        Me.UiButton12.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton12.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton12.NormalForeColor = System.Drawing.Color.White
        Me.UiButton12.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton12.Size = New System.Drawing.Size(19, 19)
        Me.UiButton12.TabIndex = 11
        Me.UiButton12.Text = "Ds"
        Me.UiButton12.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton12.TextPadding = 5
        Me.UiButton12.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton12.Transparent = True
        Me.UiButton12.VirtualBufferRendered = False
        '
        'UiButton13
        '
        Me.UiButton13.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton13.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton13.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton13.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton13.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton13.CornerRadius = 2
        Me.UiButton13.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton13.GradientButton = True
        Me.UiButton13.HideClickedBg = False
        Me.UiButton13.HideNormalBg = False
        Me.UiButton13.Location = New System.Drawing.Point(150, 185)
        Me.UiButton13.Name = "UiButton13"
        Me.UiButton13.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton13.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton13.NormalForeColor = System.Drawing.Color.White
        Me.UiButton13.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton13.Size = New System.Drawing.Size(19, 19)
        Me.UiButton13.TabIndex = 12
        Me.UiButton13.Text = "Mt"
        Me.UiButton13.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton13.TextPadding = 5
        Me.UiButton13.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton13.Transparent = True
        Me.UiButton13.VirtualBufferRendered = False
        '
        'UiButton14
        '
        Me.UiButton14.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton14.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton14.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton14.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton14.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton14.CornerRadius = 2
        Me.UiButton14.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton14.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton14.GradientButton = True
        Me.UiButton14.HideClickedBg = False
        Me.UiButton14.HideNormalBg = False
        Me.UiButton14.Location = New System.Drawing.Point(150, 205)
        Me.UiButton14.Name = "UiButton14"
        Me.UiButton14.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton14.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton14.NormalForeColor = System.Drawing.Color.White
        Me.UiButton14.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton14.Size = New System.Drawing.Size(19, 19)
        Me.UiButton14.TabIndex = 13
        Me.UiButton14.Text = "Hs"
        Me.UiButton14.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton14.TextPadding = 5
        Me.UiButton14.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton14.Transparent = True
        Me.UiButton14.VirtualBufferRendered = False
        '
        'UiButton15
        '
        Me.UiButton15.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton15.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton15.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton15.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton15.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton15.CornerRadius = 2
        Me.UiButton15.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton15.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton15.GradientButton = True
        Me.UiButton15.HideClickedBg = False
        Me.UiButton15.HideNormalBg = False
        Me.UiButton15.Location = New System.Drawing.Point(150, 225)
        Me.UiButton15.Name = "UiButton15"
        Me.UiButton15.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton15.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton15.NormalForeColor = System.Drawing.Color.White
        Me.UiButton15.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton15.Size = New System.Drawing.Size(19, 19)
        Me.UiButton15.TabIndex = 14
        Me.UiButton15.Text = "Bh"
        Me.UiButton15.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton15.TextPadding = 5
        Me.UiButton15.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton15.Transparent = True
        Me.UiButton15.VirtualBufferRendered = False
        '
        'UiButton16
        '
        Me.UiButton16.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton16.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton16.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton16.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton16.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton16.CornerRadius = 2
        Me.UiButton16.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton16.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton16.GradientButton = True
        Me.UiButton16.HideClickedBg = False
        Me.UiButton16.HideNormalBg = False
        Me.UiButton16.Location = New System.Drawing.Point(150, 245)
        Me.UiButton16.Name = "UiButton16"
        Me.UiButton16.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton16.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton16.NormalForeColor = System.Drawing.Color.White
        Me.UiButton16.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton16.Size = New System.Drawing.Size(19, 19)
        Me.UiButton16.TabIndex = 15
        Me.UiButton16.Text = "Sg"
        Me.UiButton16.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton16.TextPadding = 5
        Me.UiButton16.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton16.Transparent = True
        Me.UiButton16.VirtualBufferRendered = False
        '
        'UiButton17
        '
        Me.UiButton17.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton17.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton17.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton17.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton17.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton17.CornerRadius = 2
        Me.UiButton17.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton17.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton17.GradientButton = True
        Me.UiButton17.HideClickedBg = False
        Me.UiButton17.HideNormalBg = False
        Me.UiButton17.Location = New System.Drawing.Point(150, 265)
        Me.UiButton17.Name = "UiButton17"
        Me.UiButton17.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton17.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton17.NormalForeColor = System.Drawing.Color.White
        Me.UiButton17.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton17.Size = New System.Drawing.Size(19, 19)
        Me.UiButton17.TabIndex = 16
        Me.UiButton17.Text = "Db"
        Me.UiButton17.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton17.TextPadding = 5
        Me.UiButton17.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton17.Transparent = True
        Me.UiButton17.VirtualBufferRendered = False
        '
        'UiButton18
        '
        Me.UiButton18.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton18.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton18.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton18.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton18.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton18.CornerRadius = 2
        Me.UiButton18.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton18.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton18.GradientButton = True
        Me.UiButton18.HideClickedBg = False
        Me.UiButton18.HideNormalBg = False
        Me.UiButton18.Location = New System.Drawing.Point(150, 285)
        Me.UiButton18.Name = "UiButton18"
        Me.UiButton18.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton18.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton18.NormalForeColor = System.Drawing.Color.White
        Me.UiButton18.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton18.Size = New System.Drawing.Size(19, 19)
        Me.UiButton18.TabIndex = 17
        Me.UiButton18.Text = "Rf"
        Me.UiButton18.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton18.TextPadding = 5
        Me.UiButton18.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton18.Transparent = True
        Me.UiButton18.VirtualBufferRendered = False
        '
        'UiButton19
        '
        Me.UiButton19.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton19.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton19.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton19.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton19.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton19.CornerRadius = 2
        Me.UiButton19.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton19.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.UiButton19.GradientButton = True
        Me.UiButton19.HideClickedBg = False
        Me.UiButton19.HideNormalBg = False
        Me.UiButton19.Location = New System.Drawing.Point(150, 305)
        Me.UiButton19.Name = "UiButton19"
        Me.UiButton19.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton19.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton19.NormalForeColor = System.Drawing.Color.White
        Me.UiButton19.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton19.Size = New System.Drawing.Size(19, 19)
        Me.UiButton19.TabIndex = 18
        Me.UiButton19.Text = "89"
        Me.UiButton19.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton19.TextPadding = 5
        Me.UiButton19.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton19.Transparent = True
        Me.UiButton19.VirtualBufferRendered = False
        '
        'UiButton20
        '
        Me.UiButton20.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton20.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton20.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton20.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton20.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton20.CornerRadius = 2
        Me.UiButton20.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton20.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton20.GradientButton = True
        Me.UiButton20.HideClickedBg = False
        Me.UiButton20.HideNormalBg = False
        Me.UiButton20.Location = New System.Drawing.Point(150, 325)
        Me.UiButton20.Name = "UiButton20"
        Me.UiButton20.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton20.NormalEndColor = System.Drawing.Color.Yellow
        Me.UiButton20.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton20.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton20.Size = New System.Drawing.Size(19, 19)
        Me.UiButton20.TabIndex = 19
        Me.UiButton20.Text = "Ra"
        Me.UiButton20.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton20.TextPadding = 5
        Me.UiButton20.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton20.Transparent = True
        Me.UiButton20.VirtualBufferRendered = False
        '
        'UiButton21
        '
        Me.UiButton21.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton21.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton21.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton21.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton21.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton21.CornerRadius = 2
        Me.UiButton21.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton21.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton21.GradientButton = True
        Me.UiButton21.HideClickedBg = False
        Me.UiButton21.HideNormalBg = False
        Me.UiButton21.Location = New System.Drawing.Point(150, 345)
        Me.UiButton21.Name = "UiButton21"
        Me.UiButton21.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton21.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton21.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton21.NormalStartColor = System.Drawing.Color.Olive
        Me.UiButton21.Size = New System.Drawing.Size(19, 19)
        Me.UiButton21.TabIndex = 20
        Me.UiButton21.Text = "Fr"
        Me.UiButton21.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton21.TextPadding = 5
        Me.UiButton21.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton21.Transparent = True
        Me.UiButton21.VirtualBufferRendered = False
        '
        'UiButton22
        '
        Me.UiButton22.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton22.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton22.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton22.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton22.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton22.CornerRadius = 2
        Me.UiButton22.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton22.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton22.GradientButton = True
        Me.UiButton22.HideClickedBg = False
        Me.UiButton22.HideNormalBg = False
        Me.UiButton22.Location = New System.Drawing.Point(130, 345)
        Me.UiButton22.Name = "UiButton22"
        Me.UiButton22.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton22.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton22.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton22.NormalStartColor = System.Drawing.Color.Olive
        Me.UiButton22.Size = New System.Drawing.Size(19, 19)
        Me.UiButton22.TabIndex = 21
        Me.UiButton22.Text = "Cs"
        Me.UiButton22.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton22.TextPadding = 5
        Me.UiButton22.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton22.Transparent = True
        Me.UiButton22.VirtualBufferRendered = False
        '
        'UiButton23
        '
        Me.UiButton23.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton23.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton23.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton23.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton23.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton23.CornerRadius = 2
        Me.UiButton23.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton23.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton23.GradientButton = True
        Me.UiButton23.HideClickedBg = False
        Me.UiButton23.HideNormalBg = False
        Me.UiButton23.Location = New System.Drawing.Point(110, 345)
        Me.UiButton23.Name = "UiButton23"
        Me.UiButton23.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton23.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton23.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton23.NormalStartColor = System.Drawing.Color.Olive
        Me.UiButton23.Size = New System.Drawing.Size(19, 19)
        Me.UiButton23.TabIndex = 22
        Me.UiButton23.Text = "Rb"
        Me.UiButton23.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton23.TextPadding = 5
        Me.UiButton23.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton23.Transparent = True
        Me.UiButton23.VirtualBufferRendered = False
        '
        'UiButton24
        '
        Me.UiButton24.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton24.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton24.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton24.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton24.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton24.CornerRadius = 2
        Me.UiButton24.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton24.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton24.GradientButton = True
        Me.UiButton24.HideClickedBg = False
        Me.UiButton24.HideNormalBg = False
        Me.UiButton24.Location = New System.Drawing.Point(90, 345)
        Me.UiButton24.Name = "UiButton24"
        Me.UiButton24.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton24.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton24.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton24.NormalStartColor = System.Drawing.Color.Olive
        Me.UiButton24.Size = New System.Drawing.Size(19, 19)
        Me.UiButton24.TabIndex = 23
        Me.UiButton24.Text = "K"
        Me.UiButton24.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton24.TextPadding = 5
        Me.UiButton24.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton24.Transparent = True
        Me.UiButton24.VirtualBufferRendered = False
        '
        'UiButton25
        '
        Me.UiButton25.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton25.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton25.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton25.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton25.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton25.CornerRadius = 2
        Me.UiButton25.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton25.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton25.GradientButton = True
        Me.UiButton25.HideClickedBg = False
        Me.UiButton25.HideNormalBg = False
        Me.UiButton25.Location = New System.Drawing.Point(70, 345)
        Me.UiButton25.Name = "UiButton25"
        Me.UiButton25.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton25.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton25.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton25.NormalStartColor = System.Drawing.Color.Olive
        Me.UiButton25.Size = New System.Drawing.Size(19, 19)
        Me.UiButton25.TabIndex = 24
        Me.UiButton25.Text = "Na"
        Me.UiButton25.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton25.TextPadding = 5
        Me.UiButton25.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton25.Transparent = True
        Me.UiButton25.VirtualBufferRendered = False
        '
        'UiButton26
        '
        Me.UiButton26.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton26.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton26.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton26.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton26.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton26.CornerRadius = 2
        Me.UiButton26.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton26.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton26.GradientButton = True
        Me.UiButton26.HideClickedBg = False
        Me.UiButton26.HideNormalBg = False
        Me.UiButton26.Location = New System.Drawing.Point(50, 345)
        Me.UiButton26.Name = "UiButton26"
        Me.UiButton26.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton26.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton26.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton26.NormalStartColor = System.Drawing.Color.Olive
        Me.UiButton26.Size = New System.Drawing.Size(19, 19)
        Me.UiButton26.TabIndex = 25
        Me.UiButton26.Text = "Li"
        Me.UiButton26.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton26.TextPadding = 5
        Me.UiButton26.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton26.Transparent = True
        Me.UiButton26.VirtualBufferRendered = False
        '
        'UiButton27
        '
        Me.UiButton27.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton27.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton27.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton27.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton27.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton27.CornerRadius = 2
        Me.UiButton27.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton27.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton27.GradientButton = True
        Me.UiButton27.HideClickedBg = False
        Me.UiButton27.HideNormalBg = False
        Me.UiButton27.Location = New System.Drawing.Point(30, 345)
        Me.UiButton27.Name = "UiButton27"
        Me.UiButton27.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton27.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton27.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton27.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton27.Size = New System.Drawing.Size(19, 19)
        Me.UiButton27.TabIndex = 26
        Me.UiButton27.Text = "H"
        Me.UiButton27.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton27.TextPadding = 5
        Me.UiButton27.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton27.Transparent = True
        Me.UiButton27.VirtualBufferRendered = False
        '
        'UiButton28
        '
        Me.UiButton28.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton28.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton28.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton28.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton28.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton28.CornerRadius = 2
        Me.UiButton28.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton28.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton28.GradientButton = True
        Me.UiButton28.HideClickedBg = False
        Me.UiButton28.HideNormalBg = False
        Me.UiButton28.Location = New System.Drawing.Point(130, 325)
        Me.UiButton28.Name = "UiButton28"
        Me.UiButton28.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton28.NormalEndColor = System.Drawing.Color.Yellow
        Me.UiButton28.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton28.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton28.Size = New System.Drawing.Size(19, 19)
        Me.UiButton28.TabIndex = 27
        Me.UiButton28.Text = "Ba"
        Me.UiButton28.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton28.TextPadding = 5
        Me.UiButton28.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton28.Transparent = True
        Me.UiButton28.VirtualBufferRendered = False
        '
        'UiButton29
        '
        Me.UiButton29.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton29.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton29.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton29.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton29.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora
        Me.UiButton29.CornerRadius = 2
        Me.UiButton29.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton29.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton29.GradientButton = True
        Me.UiButton29.HideClickedBg = False
        Me.UiButton29.HideNormalBg = False
        Me.UiButton29.Location = New System.Drawing.Point(110, 325)
        Me.UiButton29.Name = "UiButton29"
        Me.UiButton29.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton29.NormalEndColor = System.Drawing.Color.Yellow
        Me.UiButton29.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton29.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton29.Size = New System.Drawing.Size(19, 19)
        Me.UiButton29.TabIndex = 28
        Me.UiButton29.Text = "Sr"
        Me.UiButton29.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton29.TextPadding = 5
        Me.UiButton29.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton29.Transparent = True
        Me.UiButton29.VirtualBufferRendered = False
        '
        'UiButton30
        '
        Me.UiButton30.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton30.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton30.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton30.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton30.ColorScheme = SlideUI.UIColorSchemesCustom.Aurora

        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub
End Class
