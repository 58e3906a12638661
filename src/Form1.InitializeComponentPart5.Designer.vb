Partial Class Form1
    Inherits SlideUI.UIForm

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.ComboBox1.Items.Add("Roentgenium")
        Me.ComboBox1.Items.Add("Rubidium")
        Me.ComboBox1.Items.Add("Ruthenium")
        Me.ComboBox1.Items.Add("Rutherfordium")
        Me.ComboBox1.Items.Add("Samarium")
        Me.ComboBox1.Items.Add("Scandium")
        Me.ComboBox1.Items.Add("Seaborgium")
        Me.ComboBox1.Items.Add("Selenium")
        Me.ComboBox1.Items.Add("Silicon")
        Me.ComboBox1.Items.Add("Silver")
        Me.ComboBox1.Items.Add("Sodium")
        Me.ComboBox1.Items.Add("Strontium")
        Me.ComboBox1.Items.Add("Sulfur")
        Me.ComboBox1.Items.Add("Tantalum")
        Me.ComboBox1.Items.Add("Technetium")
        Me.ComboBox1.Items.Add("Tellurium")
        Me.ComboBox1.Items.Add("Terbium")
        Me.ComboBox1.Items.Add("Thallium")
        Me.ComboBox1.Items.Add("Thorium")
        Me.ComboBox1.Items.Add("Thulium")
        Me.ComboBox1.Items.Add("Tin")
        Me.ComboBox1.Items.Add("Titanium")
        Me.ComboBox1.Items.Add("Tungsten")
        Me.ComboBox1.Items.Add("Ununhexium")
        Me.ComboBox1.Items.Add("Ununoctium")
        Me.ComboBox1.Items.Add("Ununpentium")
        Me.ComboBox1.Items.Add("Ununquadium")
        Me.ComboBox1.Items.Add("Ununseptium")
        Me.ComboBox1.Items.Add("Ununtrium")
        Me.ComboBox1.Items.Add("Uranium")
        Me.ComboBox1.Items.Add("Vanadium")
        Me.ComboBox1.Items.Add("Xenon")
        Me.ComboBox1.Items.Add("Ytterbium")
        Me.ComboBox1.Items.Add("Yttrium")
        Me.ComboBox1.Items.Add("Zinc")
        Me.ComboBox1.Items.Add("Zirconium")
        Me.ComboBox1.Location = New System.Drawing.Point(0, 322)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(240, 30)
        Me.ComboBox1.TabIndex = 16
        '
        'UiRadioButton11
        '
        Me.UiRadioButton11.Checked = False
        Me.UiRadioButton11.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton11.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton11.Location = New System.Drawing.Point(11, 276)
        Me.UiRadioButton11.Name = "UiRadioButton11"
        Me.UiRadioButton11.Size = New System.Drawing.Size(98, 19)
        Me.UiRadioButton11.TabIndex = 12
        Me.UiRadioButton11.Text = "Noble gas"
        Me.UiRadioButton11.Transparent = False
        Me.UiRadioButton11.VirtualBufferRendered = False
        '
        'UiRadioButton10
        '
        Me.UiRadioButton10.Checked = False
        Me.UiRadioButton10.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton10.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton10.Location = New System.Drawing.Point(118, 276)
        Me.UiRadioButton10.Name = "UiRadioButton10"
        Me.UiRadioButton10.Size = New System.Drawing.Size(93, 19)
        Me.UiRadioButton10.TabIndex = 11
        Me.UiRadioButton10.Text = "Halogen"
        Me.UiRadioButton10.Transparent = False
        Me.UiRadioButton10.VirtualBufferRendered = False
        '
        'UiRadioButton9
        '
        Me.UiRadioButton9.Checked = False
        Me.UiRadioButton9.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton9.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton9.Location = New System.Drawing.Point(11, 218)
        Me.UiRadioButton9.Name = "UiRadioButton9"
        Me.UiRadioButton9.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton9.TabIndex = 10
        Me.UiRadioButton9.Text = "Nonmetal"
        Me.UiRadioButton9.Transparent = False
        Me.UiRadioButton9.VirtualBufferRendered = False
        '
        'UiRadioButton8
        '
        Me.UiRadioButton8.Checked = False
        Me.UiRadioButton8.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton8.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton8.Location = New System.Drawing.Point(11, 189)
        Me.UiRadioButton8.Name = "UiRadioButton8"
        Me.UiRadioButton8.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton8.TabIndex = 9
        Me.UiRadioButton8.Text = "Metalloid"
        Me.UiRadioButton8.Transparent = False
        Me.UiRadioButton8.VirtualBufferRendered = False
        '
        'UiRadioButton7
        '
        Me.UiRadioButton7.Checked = False
        Me.UiRadioButton7.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton7.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton7.Location = New System.Drawing.Point(11, 131)
        Me.UiRadioButton7.Name = "UiRadioButton7"
        Me.UiRadioButton7.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton7.TabIndex = 8
        Me.UiRadioButton7.Text = "Post-transition metal"
        Me.UiRadioButton7.Transparent = False
        Me.UiRadioButton7.VirtualBufferRendered = False
        '
        'UiRadioButton6
        '
        Me.UiRadioButton6.Checked = False
        Me.UiRadioButton6.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton6.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton6.Location = New System.Drawing.Point(11, 102)
        Me.UiRadioButton6.Name = "UiRadioButton6"
        Me.UiRadioButton6.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton6.TabIndex = 7
        Me.UiRadioButton6.Text = "Transition metal"
        Me.UiRadioButton6.Transparent = False
        Me.UiRadioButton6.VirtualBufferRendered = False
        '
        'UiRadioButton5
        '
        Me.UiRadioButton5.Checked = False
        Me.UiRadioButton5.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton5.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton5.Location = New System.Drawing.Point(11, 247)
        Me.UiRadioButton5.Name = "UiRadioButton5"
        Me.UiRadioButton5.Size = New System.Drawing.Size(96, 19)
        Me.UiRadioButton5.TabIndex = 6
        Me.UiRadioButton5.Text = "Actinide"
        Me.UiRadioButton5.Transparent = False
        Me.UiRadioButton5.VirtualBufferRendered = False
        '
        'UiRadioButton4
        '
        Me.UiRadioButton4.Checked = False
        Me.UiRadioButton4.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton4.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton4.Location = New System.Drawing.Point(118, 245)
        Me.UiRadioButton4.Name = "UiRadioButton4"
        Me.UiRadioButton4.Size = New System.Drawing.Size(106, 19)
        Me.UiRadioButton4.TabIndex = 5
        Me.UiRadioButton4.Text = "Lanthanide"
        Me.UiRadioButton4.Transparent = False
        Me.UiRadioButton4.VirtualBufferRendered = False
        '
        'UiRadioButton3
        '
        Me.UiRadioButton3.Checked = False
        Me.UiRadioButton3.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton3.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton3.Location = New System.Drawing.Point(11, 73)
        Me.UiRadioButton3.Name = "UiRadioButton3"
        Me.UiRadioButton3.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton3.TabIndex = 4
        Me.UiRadioButton3.Text = "Alkaline earth metal"
        Me.UiRadioButton3.Transparent = False
        Me.UiRadioButton3.VirtualBufferRendered = False
        '
        'UiRadioButton2
        '
        Me.UiRadioButton2.Checked = False
        Me.UiRadioButton2.ColorScheme = SlideUI.UIColorSchemes.Style2
        Me.UiRadioButton2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton2.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton2.Location = New System.Drawing.Point(11, 160)
        Me.UiRadioButton2.Name = "UiRadioButton2"
        Me.UiRadioButton2.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton2.TabIndex = 3
        Me.UiRadioButton2.Text = "Alkali metals"
        Me.UiRadioButton2.Transparent = False
        Me.UiRadioButton2.VirtualBufferRendered = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Coral
        Me.Label8.Location = New System.Drawing.Point(11, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(218, 20)
        Me.Label8.Text = "Table Display"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiRadioButton1
        '
        Me.UiRadioButton1.Checked = True
        Me.UiRadioButton1.ColorScheme = SlideUI.UIColorSchemes.Style1
        Me.UiRadioButton1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiRadioButton1.ForeColor = System.Drawing.Color.White
        Me.UiRadioButton1.Location = New System.Drawing.Point(11, 44)
        Me.UiRadioButton1.Name = "UiRadioButton1"
        Me.UiRadioButton1.Size = New System.Drawing.Size(218, 19)
        Me.UiRadioButton1.TabIndex = 1
        Me.UiRadioButton1.Text = "All items"
        Me.UiRadioButton1.Transparent = False
        Me.UiRadioButton1.VirtualBufferRendered = False
        '
        'UiButton126
        '
        Me.UiButton126.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.UiButton126.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.UiButton126.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiButton126.ClickedStartColor = System.Drawing.Color.White
        Me.UiButton126.ColorScheme = SlideUI.UIColorSchemesCustom.Custom7
        Me.UiButton126.CornerRadius = 6
        Me.UiButton126.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton126.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton126.GradientButton = True
        Me.UiButton126.HideClickedBg = False
        Me.UiButton126.HideNormalBg = False
        Me.UiButton126.Location = New System.Drawing.Point(19, 365)
        Me.UiButton126.Name = "UiButton126"
        Me.UiButton126.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton126.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton126.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton126.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton126.Size = New System.Drawing.Size(50, 32)
        Me.UiButton126.TabIndex = 0
        Me.UiButton126.Text = "OK"
        Me.UiButton126.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton126.TextPadding = 5
        Me.UiButton126.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton126.Transparent = True
        Me.UiButton126.VirtualBufferRendered = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.UiButton125)
        Me.Panel1.Location = New System.Drawing.Point(11, 63)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(21, 21)
        Me.Panel1.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(234, 30)
        Me.Label7.Text = "Free software V1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "By J.D."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(3, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(234, 177)
        Me.Label6.Text = "Tap an item to select in the left pane will show the basic data. Tap the box to a" & _
            "ccess detailed information and pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or select the item fro" & _
            "m the Options menu."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(234, 37)
        Me.Label5.Text = "PERIODIC TABLE"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label4.Location = New System.Drawing.Point(3, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(234, 17)
        Me.Label4.Text = "http://software.example/"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiButton125
        '
        Me.UiButton125.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton125.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton125.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton125.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton125.ColorScheme = SlideUI.UIColorSchemesCustom.Custom5
        Me.UiButton125.CornerRadius = 6
        Me.UiButton125.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton125.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton125.GradientButton = True
        Me.UiButton125.HideClickedBg = False
        Me.UiButton125.HideNormalBg = False
        Me.UiButton125.Location = New System.Drawing.Point(95, 364)
        Me.UiButton125.Name = "UiButton125"
        Me.UiButton125.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.UiButton125.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.UiButton125.NormalForeColor = System.Drawing.Color.White
        Me.UiButton125.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.UiButton125.Size = New System.Drawing.Size(50, 32)
        Me.UiButton125.TabIndex = 9
        Me.UiButton125.Text = "X"
        Me.UiButton125.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton125.TextPadding = 5
        Me.UiButton125.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton125.Transparent = True
        Me.UiButton125.VirtualBufferRendered = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.Controls.Add(Me.UiButton130)
        Me.Panel3.Controls.Add(Me.UiButton129)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.UiButton127)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Location = New System.Drawing.Point(16, 111)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(24, 24)
        Me.Panel3.Visible = False
        '
        'UiButton130
        '
        Me.UiButton130.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.UiButton130.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.UiButton130.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiButton130.ClickedStartColor = System.Drawing.Color.White
        Me.UiButton130.ColorScheme = SlideUI.UIColorSchemesCustom.Custom7
        Me.UiButton130.CornerRadius = 6
        Me.UiButton130.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton130.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton130.GradientButton = True
        Me.UiButton130.HideClickedBg = False
        Me.UiButton130.HideNormalBg = False
        Me.UiButton130.Location = New System.Drawing.Point(161, 367)
        Me.UiButton130.Name = "UiButton130"
        Me.UiButton130.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton130.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton130.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton130.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton130.Size = New System.Drawing.Size(75, 30)
        Me.UiButton130.TabIndex = 3
        Me.UiButton130.Text = "Electronic Config."
        Me.UiButton130.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton130.TextPadding = 5
        Me.UiButton130.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton130.Transparent = True
        Me.UiButton130.VirtualBufferRendered = False
        '
        'UiButton129
        '
        Me.UiButton129.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.UiButton129.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.UiButton129.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UiButton129.ClickedStartColor = System.Drawing.Color.White
        Me.UiButton129.ColorScheme = SlideUI.UIColorSchemesCustom.Custom7
        Me.UiButton129.CornerRadius = 6
        Me.UiButton129.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton129.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton129.GradientButton = True
        Me.UiButton129.HideClickedBg = False
        Me.UiButton129.HideNormalBg = False
        Me.UiButton129.Location = New System.Drawing.Point(83, 367)
        Me.UiButton129.Name = "UiButton129"
        Me.UiButton129.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton129.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton129.NormalForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton129.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton129.Size = New System.Drawing.Size(75, 30)
        Me.UiButton129.TabIndex = 2
        Me.UiButton129.Text = "Image"
        Me.UiButton129.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton129.TextPadding = 5
        Me.UiButton129.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton129.Transparent = True
        Me.UiButton129.VirtualBufferRendered = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Coral
        Me.Label9.Location = New System.Drawing.Point(0, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(240, 25)
        Me.Label9.Text = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiButton127
        '
        Me.UiButton127.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton127.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton127.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton127.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton127.ColorScheme = SlideUI.UIColorSchemesCustom.Custom5
        Me.UiButton127.CornerRadius = 6
        Me.UiButton127.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton127.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton127.GradientButton = True
        Me.UiButton127.HideClickedBg = False
        Me.UiButton127.HideNormalBg = False
        Me.UiButton127.Location = New System.Drawing.Point(4, 367)
        Me.UiButton127.Name = "UiButton127"
        Me.UiButton127.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.UiButton127.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.UiButton127.NormalForeColor = System.Drawing.Color.White
        Me.UiButton127.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.UiButton127.Size = New System.Drawing.Size(60, 30)
        Me.UiButton127.TabIndex = 1
        Me.UiButton127.Text = "X"
        Me.UiButton127.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton127.TextPadding = 5
        Me.UiButton127.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton127.Transparent = True
        Me.UiButton127.VirtualBufferRendered = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Black
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkOrange
        Me.TextBox1.HideSelection = False
        Me.TextBox1.Location = New System.Drawing.Point(0, 40)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(240, 319)
        Me.TextBox1.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.UiButton128)
        Me.Panel4.Location = New System.Drawing.Point(187, 327)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(20, 25)
        Me.Panel4.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(0, 40)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(240, 240)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Coral
        Me.Label11.Location = New System.Drawing.Point(0, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(240, 25)
        Me.Label11.Text = "Prova"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UiButton128
        '
        Me.UiButton128.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton128.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton128.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton128.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton128.ColorScheme = SlideUI.UIColorSchemesCustom.Custom5
        Me.UiButton128.CornerRadius = 6
        Me.UiButton128.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton128.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton128.GradientButton = True
        Me.UiButton128.HideClickedBg = False
        Me.UiButton128.HideNormalBg = False
        Me.UiButton128.Location = New System.Drawing.Point(90, 365)
        Me.UiButton128.Name = "UiButton128"
        Me.UiButton128.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(174, Byte), Integer), CType(CType(48, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.UiButton128.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(21, Byte), Integer), CType(CType(12, Byte), Integer))
        Me.UiButton128.NormalForeColor = System.Drawing.Color.White
        Me.UiButton128.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.UiButton128.Size = New System.Drawing.Size(60, 30)
        Me.UiButton128.TabIndex = 0
        Me.UiButton128.Text = "X"
        Me.UiButton128.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton128.TextPadding = 5
        Me.UiButton128.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton128.Transparent = True
        Me.UiButton128.VirtualBufferRendered = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Location = New System.Drawing.Point(57, 127)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(19, 19)
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Coral
        Me.Label13.Location = New System.Drawing.Point(86, 110)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(228, 20)
        Me.Label13.Text = "http://software.example"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Coral
        Me.Label12.Location = New System.Drawing.Point(40, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(321, 35)
        Me.Label12.Text = "Periodic Table"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 302)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 20)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 400)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.UiButton124)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.UiButton123)
        Me.Controls.Add(Me.UiButton122)
        Me.Controls.Add(Me.UiButton121)
        Me.Controls.Add(Me.UiButton120)
        Me.Controls.Add(Me.UiButton119)
        Me.Controls.Add(Me.UiButton118)
        Me.Controls.Add(Me.UiButton117)
        Me.Controls.Add(Me.UiButton116)
        Me.Controls.Add(Me.UiButton115)
        Me.Controls.Add(Me.UiButton114)
        Me.Controls.Add(Me.UiButton113)
        Me.Controls.Add(Me.UiButton112)
        Me.Controls.Add(Me.UiButton111)
        Me.Controls.Add(Me.UiButton110)
        Me.Controls.Add(Me.UiButton109)
        Me.Controls.Add(Me.UiButton108)
        Me.Controls.Add(Me.UiButton107)
        Me.Controls.Add(Me.UiButton106)
        Me.Controls.Add(Me.UiButton105)
        Me.Controls.Add(Me.UiButton104)
        Me.Controls.Add(Me.UiButton103)
        Me.Controls.Add(Me.UiButton102)
        Me.Controls.Add(Me.UiButton101)
        Me.Controls.Add(Me.UiButton100)
        Me.Controls.Add(Me.UiButton99)
        Me.Controls.Add(Me.UiButton98)
        Me.Controls.Add(Me.UiButton97)
        Me.Controls.Add(Me.UiButton96)
        Me.Controls.Add(Me.UiButton95)
        Me.Controls.Add(Me.UiButton94)
        Me.Controls.Add(Me.UiButton93)
        Me.Controls.Add(Me.UiButton92)
        Me.Controls.Add(Me.UiButton91)
        Me.Controls.Add(Me.UiButton90)
        Me.Controls.Add(Me.UiButton89)
        Me.Controls.Add(Me.UiButton88)
        Me.Controls.Add(Me.UiButton87)
        Me.Controls.Add(Me.UiButton86)
        Me.Controls.Add(Me.UiButton85)
        Me.Controls.Add(Me.UiButton84)
        Me.Controls.Add(Me.UiButton83)
        Me.Controls.Add(Me.UiButton82)
        Me.Controls.Add(Me.UiButton81)
        Me.Controls.Add(Me.UiButton80)
        Me.Controls.Add(Me.UiButton79)
        Me.Controls.Add(Me.UiButton78)
        Me.Controls.Add(Me.UiButton77)
        Me.Controls.Add(Me.UiButton76)
        Me.Controls.Add(Me.UiButton75)
        Me.Controls.Add(Me.UiButton74)
        Me.Controls.Add(Me.UiButton73)
        Me.Controls.Add(Me.UiButton72)
        Me.Controls.Add(Me.UiButton71)
        Me.Controls.Add(Me.UiButton70)
        Me.Controls.Add(Me.UiButton69)
        Me.Controls.Add(Me.UiButton68)
        Me.Controls.Add(Me.UiButton67)
        Me.Controls.Add(Me.UiButton66)
        Me.Controls.Add(Me.UiButton65)
        Me.Controls.Add(Me.UiButton64)
        Me.Controls.Add(Me.UiButton63)
        Me.Controls.Add(Me.UiButton60)
        Me.Controls.Add(Me.UiButton61)
        Me.Controls.Add(Me.UiButton62)
        Me.Controls.Add(Me.UiButton57)
        Me.Controls.Add(Me.UiButton58)
        Me.Controls.Add(Me.UiButton59)
        Me.Controls.Add(Me.UiButton54)
        Me.Controls.Add(Me.UiButton55)
        Me.Controls.Add(Me.UiButton56)
        Me.Controls.Add(Me.UiButton51)
        Me.Controls.Add(Me.UiButton52)
        Me.Controls.Add(Me.UiButton53)
        Me.Controls.Add(Me.UiButton48)
        Me.Controls.Add(Me.UiButton49)
        Me.Controls.Add(Me.UiButton50)
        Me.Controls.Add(Me.UiButton45)
        Me.Controls.Add(Me.UiButton46)
        Me.Controls.Add(Me.UiButton47)
        Me.Controls.Add(Me.UiButton42)
        Me.Controls.Add(Me.UiButton43)
        Me.Controls.Add(Me.UiButton44)
        Me.Controls.Add(Me.UiButton39)
        Me.Controls.Add(Me.UiButton40)
        Me.Controls.Add(Me.UiButton41)
        Me.Controls.Add(Me.UiButton38)
        Me.Controls.Add(Me.UiButton37)
        Me.Controls.Add(Me.UiButton36)
        Me.Controls.Add(Me.UiButton35)
        Me.Controls.Add(Me.UiButton34)
        Me.Controls.Add(Me.UiButton33)
        Me.Controls.Add(Me.UiButton32)
        Me.Controls.Add(Me.UiButton31)
        Me.Controls.Add(Me.UiButton30)
        Me.Controls.Add(Me.UiButton29)
        Me.Controls.Add(Me.UiButton28)
        Me.Controls.Add(Me.UiButton27)
        Me.Controls.Add(Me.UiButton26)
        Me.Controls.Add(Me.UiButton25)
        Me.Controls.Add(Me.UiButton24)
        Me.Controls.Add(Me.UiButton23)
        Me.Controls.Add(Me.UiButton22)
        Me.Controls.Add(Me.UiButton21)
        Me.Controls.Add(Me.UiButton20)
        Me.Controls.Add(Me.UiButton19)
        Me.Controls.Add(Me.UiButton18)
        Me.Controls.Add(Me.UiButton17)
        Me.Controls.Add(Me.UiButton16)
        Me.Controls.Add(Me.UiButton15)
        Me.Controls.Add(Me.UiButton14)
        Me.Controls.Add(Me.UiButton13)
        Me.Controls.Add(Me.UiButton12)
        Me.Controls.Add(Me.UiButton11)
        Me.Controls.Add(Me.UiButton10)
        Me.Controls.Add(Me.UiButton9)
        Me.Controls.Add(Me.UiButton8)
        Me.Controls.Add(Me.UiButton7)
        Me.Controls.Add(Me.UiButton6)
        Me.Controls.Add(Me.UiButton5)
        Me.Controls.Add(Me.UiButton4)
        Me.Controls.Add(Me.UiButton3)
        Me.Controls.Add(Me.UiButton2)
        Me.Controls.Add(Me.UiButton1)
        Me.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Periodic Table"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
