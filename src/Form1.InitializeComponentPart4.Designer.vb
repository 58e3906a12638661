Partial Class Form1
    Inherits SlideUI.UIForm

    '''<summary>
    '''Metodo necessario per il supporto della finestra di progettazione. Non modificare
    '''il contenuto del metodo con l'editor di codice.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'UiButton97
        '
        Me.UiButton97.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton97.TextPadding = 5
        Me.UiButton97.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton97.Transparent = True
        Me.UiButton97.VirtualBufferRendered = False
        '
        'UiButton98
        '
        Me.UiButton98.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton98.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton98.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton98.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton98.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton98.CornerRadius = 2
        Me.UiButton98.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton98.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton98.GradientButton = True
        Me.UiButton98.HideClickedBg = False
        Me.UiButton98.HideNormalBg = False
        Me.UiButton98.Location = New System.Drawing.Point(177, 205)
        Me.UiButton98.Name = "UiButton98"
        Me.UiButton98.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton98.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton98.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton98.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton98.Size = New System.Drawing.Size(19, 19)
        Me.UiButton98.TabIndex = 97
        Me.UiButton98.Text = "Pm"
        Me.UiButton98.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton98.TextPadding = 5
        Me.UiButton98.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton98.Transparent = True
        Me.UiButton98.VirtualBufferRendered = False
        '
        'UiButton99
        '
        Me.UiButton99.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton99.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton99.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton99.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton99.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton99.CornerRadius = 2
        Me.UiButton99.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton99.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton99.GradientButton = True
        Me.UiButton99.HideClickedBg = False
        Me.UiButton99.HideNormalBg = False
        Me.UiButton99.Location = New System.Drawing.Point(177, 165)
        Me.UiButton99.Name = "UiButton99"
        Me.UiButton99.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton99.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton99.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton99.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton99.Size = New System.Drawing.Size(19, 19)
        Me.UiButton99.TabIndex = 98
        Me.UiButton99.Text = "Eu"
        Me.UiButton99.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton99.TextPadding = 5
        Me.UiButton99.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton99.Transparent = True
        Me.UiButton99.VirtualBufferRendered = False
        '
        'UiButton100
        '
        Me.UiButton100.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton100.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton100.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton100.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton100.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton100.CornerRadius = 2
        Me.UiButton100.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton100.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton100.GradientButton = True
        Me.UiButton100.HideClickedBg = False
        Me.UiButton100.HideNormalBg = False
        Me.UiButton100.Location = New System.Drawing.Point(177, 185)
        Me.UiButton100.Name = "UiButton100"
        Me.UiButton100.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton100.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton100.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton100.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton100.Size = New System.Drawing.Size(19, 19)
        Me.UiButton100.TabIndex = 99
        Me.UiButton100.Text = "Sm"
        Me.UiButton100.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton100.TextPadding = 5
        Me.UiButton100.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton100.Transparent = True
        Me.UiButton100.VirtualBufferRendered = False
        '
        'UiButton101
        '
        Me.UiButton101.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton101.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton101.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton101.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton101.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton101.CornerRadius = 2
        Me.UiButton101.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton101.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton101.GradientButton = True
        Me.UiButton101.HideClickedBg = False
        Me.UiButton101.HideNormalBg = False
        Me.UiButton101.Location = New System.Drawing.Point(177, 145)
        Me.UiButton101.Name = "UiButton101"
        Me.UiButton101.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton101.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton101.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton101.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton101.Size = New System.Drawing.Size(19, 19)
        Me.UiButton101.TabIndex = 100
        Me.UiButton101.Text = "Gd"
        Me.UiButton101.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton101.TextPadding = 5
        Me.UiButton101.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton101.Transparent = True
        Me.UiButton101.VirtualBufferRendered = False
        '
        'UiButton102
        '
        Me.UiButton102.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton102.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton102.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton102.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton102.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton102.CornerRadius = 2
        Me.UiButton102.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton102.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton102.GradientButton = True
        Me.UiButton102.HideClickedBg = False
        Me.UiButton102.HideNormalBg = False
        Me.UiButton102.Location = New System.Drawing.Point(177, 125)
        Me.UiButton102.Name = "UiButton102"
        Me.UiButton102.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton102.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton102.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton102.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton102.Size = New System.Drawing.Size(19, 19)
        Me.UiButton102.TabIndex = 101
        Me.UiButton102.Text = "Tb"
        Me.UiButton102.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton102.TextPadding = 5
        Me.UiButton102.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton102.Transparent = True
        Me.UiButton102.VirtualBufferRendered = False
        '
        'UiButton103
        '
        Me.UiButton103.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton103.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton103.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton103.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton103.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton103.CornerRadius = 2
        Me.UiButton103.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton103.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton103.GradientButton = True
        Me.UiButton103.HideClickedBg = False
        Me.UiButton103.HideNormalBg = False
        Me.UiButton103.Location = New System.Drawing.Point(177, 105)
        Me.UiButton103.Name = "UiButton103"
        Me.UiButton103.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton103.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton103.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton103.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton103.Size = New System.Drawing.Size(19, 19)
        Me.UiButton103.TabIndex = 102
        Me.UiButton103.Text = "Dy"
        Me.UiButton103.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton103.TextPadding = 5
        Me.UiButton103.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton103.Transparent = True
        Me.UiButton103.VirtualBufferRendered = False
        '
        'UiButton104
        '
        Me.UiButton104.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton104.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton104.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton104.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton104.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton104.CornerRadius = 2
        Me.UiButton104.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton104.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton104.GradientButton = True
        Me.UiButton104.HideClickedBg = False
        Me.UiButton104.HideNormalBg = False
        Me.UiButton104.Location = New System.Drawing.Point(177, 85)
        Me.UiButton104.Name = "UiButton104"
        Me.UiButton104.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton104.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton104.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton104.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton104.Size = New System.Drawing.Size(19, 19)
        Me.UiButton104.TabIndex = 103
        Me.UiButton104.Text = "Ho"
        Me.UiButton104.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton104.TextPadding = 5
        Me.UiButton104.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton104.Transparent = True
        Me.UiButton104.VirtualBufferRendered = False
        '
        'UiButton105
        '
        Me.UiButton105.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton105.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton105.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton105.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton105.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton105.CornerRadius = 2
        Me.UiButton105.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton105.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton105.GradientButton = True
        Me.UiButton105.HideClickedBg = False
        Me.UiButton105.HideNormalBg = False
        Me.UiButton105.Location = New System.Drawing.Point(177, 65)
        Me.UiButton105.Name = "UiButton105"
        Me.UiButton105.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton105.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton105.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton105.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton105.Size = New System.Drawing.Size(19, 19)
        Me.UiButton105.TabIndex = 104
        Me.UiButton105.Text = "Er"
        Me.UiButton105.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton105.TextPadding = 5
        Me.UiButton105.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton105.Transparent = True
        Me.UiButton105.VirtualBufferRendered = False
        '
        'UiButton106
        '
        Me.UiButton106.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton106.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton106.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton106.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton106.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton106.CornerRadius = 2
        Me.UiButton106.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton106.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton106.GradientButton = True
        Me.UiButton106.HideClickedBg = False
        Me.UiButton106.HideNormalBg = False
        Me.UiButton106.Location = New System.Drawing.Point(177, 45)
        Me.UiButton106.Name = "UiButton106"
        Me.UiButton106.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton106.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton106.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton106.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton106.Size = New System.Drawing.Size(19, 19)
        Me.UiButton106.TabIndex = 105
        Me.UiButton106.Text = "Tm"
        Me.UiButton106.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton106.TextPadding = 5
        Me.UiButton106.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton106.Transparent = True
        Me.UiButton106.VirtualBufferRendered = False
        '
        'UiButton107
        '
        Me.UiButton107.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton107.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton107.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton107.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton107.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton107.CornerRadius = 2
        Me.UiButton107.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton107.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton107.GradientButton = True
        Me.UiButton107.HideClickedBg = False
        Me.UiButton107.HideNormalBg = False
        Me.UiButton107.Location = New System.Drawing.Point(177, 25)
        Me.UiButton107.Name = "UiButton107"
        Me.UiButton107.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton107.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton107.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton107.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton107.Size = New System.Drawing.Size(19, 19)
        Me.UiButton107.TabIndex = 106
        Me.UiButton107.Text = "Yb"
        Me.UiButton107.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton107.TextPadding = 5
        Me.UiButton107.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton107.Transparent = True
        Me.UiButton107.VirtualBufferRendered = False
        '
        'UiButton108
        '
        Me.UiButton108.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton108.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton108.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton108.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton108.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton108.CornerRadius = 2
        Me.UiButton108.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton108.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton108.GradientButton = True
        Me.UiButton108.HideClickedBg = False
        Me.UiButton108.HideNormalBg = False
        Me.UiButton108.Location = New System.Drawing.Point(177, 5)
        Me.UiButton108.Name = "UiButton108"
        Me.UiButton108.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton108.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton108.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton108.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton108.Size = New System.Drawing.Size(19, 19)
        Me.UiButton108.TabIndex = 107
        Me.UiButton108.Text = "Lu"
        Me.UiButton108.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton108.TextPadding = 5
        Me.UiButton108.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton108.Transparent = True
        Me.UiButton108.VirtualBufferRendered = False
        '
        'UiButton109
        '
        Me.UiButton109.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton109.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton109.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton109.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton109.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton109.CornerRadius = 2
        Me.UiButton109.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton109.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton109.GradientButton = True
        Me.UiButton109.HideClickedBg = False
        Me.UiButton109.HideNormalBg = False
        Me.UiButton109.Location = New System.Drawing.Point(197, 285)
        Me.UiButton109.Name = "UiButton109"
        Me.UiButton109.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton109.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton109.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton109.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton109.Size = New System.Drawing.Size(19, 19)
        Me.UiButton109.TabIndex = 108
        Me.UiButton109.Text = "Ac"
        Me.UiButton109.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton109.TextPadding = 5
        Me.UiButton109.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton109.Transparent = True
        Me.UiButton109.VirtualBufferRendered = False
        '
        'UiButton110
        '
        Me.UiButton110.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton110.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton110.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton110.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton110.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton110.CornerRadius = 2
        Me.UiButton110.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton110.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton110.GradientButton = True
        Me.UiButton110.HideClickedBg = False
        Me.UiButton110.HideNormalBg = False
        Me.UiButton110.Location = New System.Drawing.Point(197, 265)
        Me.UiButton110.Name = "UiButton110"
        Me.UiButton110.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton110.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton110.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton110.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton110.Size = New System.Drawing.Size(19, 19)
        Me.UiButton110.TabIndex = 109
        Me.UiButton110.Text = "Th"
        Me.UiButton110.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton110.TextPadding = 5
        Me.UiButton110.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton110.Transparent = True
        Me.UiButton110.VirtualBufferRendered = False
        '
        'UiButton111
        '
        Me.UiButton111.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton111.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton111.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton111.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton111.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton111.CornerRadius = 2
        Me.UiButton111.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton111.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton111.GradientButton = True
        Me.UiButton111.HideClickedBg = False
        Me.UiButton111.HideNormalBg = False
        Me.UiButton111.Location = New System.Drawing.Point(197, 245)
        Me.UiButton111.Name = "UiButton111"
        Me.UiButton111.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton111.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton111.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton111.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton111.Size = New System.Drawing.Size(19, 19)
        Me.UiButton111.TabIndex = 110
        Me.UiButton111.Text = "Pa"
        Me.UiButton111.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton111.TextPadding = 5
        Me.UiButton111.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton111.Transparent = True
        Me.UiButton111.VirtualBufferRendered = False
        '
        'UiButton112
        '
        Me.UiButton112.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton112.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton112.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton112.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton112.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton112.CornerRadius = 2
        Me.UiButton112.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton112.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton112.GradientButton = True
        Me.UiButton112.HideClickedBg = False
        Me.UiButton112.HideNormalBg = False
        Me.UiButton112.Location = New System.Drawing.Point(197, 225)
        Me.UiButton112.Name = "UiButton112"
        Me.UiButton112.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton112.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton112.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton112.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton112.Size = New System.Drawing.Size(19, 19)
        Me.UiButton112.TabIndex = 111
        Me.UiButton112.Text = "U"
        Me.UiButton112.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton112.TextPadding = 5
        Me.UiButton112.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton112.Transparent = True
        Me.UiButton112.VirtualBufferRendered = False
        '
        'UiButton113
        '
        Me.UiButton113.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton113.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton113.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton113.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton113.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton113.CornerRadius = 2
        Me.UiButton113.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton113.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton113.GradientButton = True
        Me.UiButton113.HideClickedBg = False
        Me.UiButton113.HideNormalBg = False
        Me.UiButton113.Location = New System.Drawing.Point(197, 205)
        Me.UiButton113.Name = "UiButton113"
        Me.UiButton113.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton113.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton113.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton113.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton113.Size = New System.Drawing.Size(19, 19)
        Me.UiButton113.TabIndex = 112
        Me.UiButton113.Text = "Np"
        Me.UiButton113.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton113.TextPadding = 5
        Me.UiButton113.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton113.Transparent = True
        Me.UiButton113.VirtualBufferRendered = False
        '
        'UiButton114
        '
        Me.UiButton114.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton114.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton114.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton114.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton114.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton114.CornerRadius = 2
        Me.UiButton114.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton114.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton114.GradientButton = True
        Me.UiButton114.HideClickedBg = False
        Me.UiButton114.HideNormalBg = False
        Me.UiButton114.Location = New System.Drawing.Point(197, 185)
        Me.UiButton114.Name = "UiButton114"
        Me.UiButton114.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton114.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton114.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton114.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton114.Size = New System.Drawing.Size(19, 19)
        Me.UiButton114.TabIndex = 113
        Me.UiButton114.Text = "Pu"
        Me.UiButton114.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton114.TextPadding = 5
        Me.UiButton114.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton114.Transparent = True
        Me.UiButton114.VirtualBufferRendered = False
        '
        'UiButton115
        '
        Me.UiButton115.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton115.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton115.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton115.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton115.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton115.CornerRadius = 2
        Me.UiButton115.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton115.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton115.GradientButton = True
        Me.UiButton115.HideClickedBg = False
        Me.UiButton115.HideNormalBg = False
        Me.UiButton115.Location = New System.Drawing.Point(197, 165)
        Me.UiButton115.Name = "UiButton115"
        Me.UiButton115.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton115.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton115.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton115.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton115.Size = New System.Drawing.Size(19, 19)
        Me.UiButton115.TabIndex = 114
        Me.UiButton115.Text = "Am"
        Me.UiButton115.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton115.TextPadding = 5
        Me.UiButton115.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton115.Transparent = True
        Me.UiButton115.VirtualBufferRendered = False
        '
        'UiButton116
        '
        Me.UiButton116.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton116.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton116.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton116.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton116.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton116.CornerRadius = 2
        Me.UiButton116.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton116.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton116.GradientButton = True
        Me.UiButton116.HideClickedBg = False
        Me.UiButton116.HideNormalBg = False
        Me.UiButton116.Location = New System.Drawing.Point(197, 145)
        Me.UiButton116.Name = "UiButton116"
        Me.UiButton116.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton116.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton116.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton116.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton116.Size = New System.Drawing.Size(19, 19)
        Me.UiButton116.TabIndex = 115
        Me.UiButton116.Text = "Cm"
        Me.UiButton116.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton116.TextPadding = 5
        Me.UiButton116.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton116.Transparent = True
        Me.UiButton116.VirtualBufferRendered = False
        '
        'UiButton117
        '
        Me.UiButton117.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton117.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton117.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton117.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton117.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton117.CornerRadius = 2
        Me.UiButton117.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton117.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton117.GradientButton = True
        Me.UiButton117.HideClickedBg = False
        Me.UiButton117.HideNormalBg = False
        Me.UiButton117.Location = New System.Drawing.Point(197, 125)
        Me.UiButton117.Name = "UiButton117"
        Me.UiButton117.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton117.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton117.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton117.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton117.Size = New System.Drawing.Size(19, 19)
        Me.UiButton117.TabIndex = 116
        Me.UiButton117.Text = "Bk"
        Me.UiButton117.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton117.TextPadding = 5
        Me.UiButton117.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton117.Transparent = True
        Me.UiButton117.VirtualBufferRendered = False
        '
        'UiButton118
        '
        Me.UiButton118.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton118.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton118.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton118.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton118.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton118.CornerRadius = 2
        Me.UiButton118.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton118.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton118.GradientButton = True
        Me.UiButton118.HideClickedBg = False
        Me.UiButton118.HideNormalBg = False
        Me.UiButton118.Location = New System.Drawing.Point(197, 105)
        Me.UiButton118.Name = "UiButton118"
        Me.UiButton118.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton118.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton118.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton118.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton118.Size = New System.Drawing.Size(19, 19)
        Me.UiButton118.TabIndex = 117
        Me.UiButton118.Text = "Cf"
        Me.UiButton118.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton118.TextPadding = 5
        Me.UiButton118.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton118.Transparent = True
        Me.UiButton118.VirtualBufferRendered = False
        '
        'UiButton119
        '
        Me.UiButton119.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton119.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton119.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton119.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton119.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton119.CornerRadius = 2
        Me.UiButton119.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton119.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton119.GradientButton = True
        Me.UiButton119.HideClickedBg = False
        Me.UiButton119.HideNormalBg = False
        Me.UiButton119.Location = New System.Drawing.Point(197, 85)
        Me.UiButton119.Name = "UiButton119"
        Me.UiButton119.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton119.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton119.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton119.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton119.Size = New System.Drawing.Size(19, 19)
        Me.UiButton119.TabIndex = 118
        Me.UiButton119.Text = "Es"
        Me.UiButton119.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton119.TextPadding = 5
        Me.UiButton119.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton119.Transparent = True
        Me.UiButton119.VirtualBufferRendered = False
        '
        'UiButton120
        '
        Me.UiButton120.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton120.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton120.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton120.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton120.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton120.CornerRadius = 2
        Me.UiButton120.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton120.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton120.GradientButton = True
        Me.UiButton120.HideClickedBg = False
        Me.UiButton120.HideNormalBg = False
        Me.UiButton120.Location = New System.Drawing.Point(197, 65)
        Me.UiButton120.Name = "UiButton120"
        Me.UiButton120.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton120.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton120.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton120.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton120.Size = New System.Drawing.Size(19, 19)
        Me.UiButton120.TabIndex = 119
        Me.UiButton120.Text = "Fm"
        Me.UiButton120.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton120.TextPadding = 5
        Me.UiButton120.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton120.Transparent = True
        Me.UiButton120.VirtualBufferRendered = False
        '
        'UiButton121
        '
        Me.UiButton121.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton121.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton121.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton121.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton121.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton121.CornerRadius = 2
        Me.UiButton121.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton121.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton121.GradientButton = True
        Me.UiButton121.HideClickedBg = False
        Me.UiButton121.HideNormalBg = False
        Me.UiButton121.Location = New System.Drawing.Point(197, 45)
        Me.UiButton121.Name = "UiButton121"
        Me.UiButton121.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton121.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton121.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton121.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton121.Size = New System.Drawing.Size(19, 19)
        Me.UiButton121.TabIndex = 120
        Me.UiButton121.Text = "Md"
        Me.UiButton121.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton121.TextPadding = 5
        Me.UiButton121.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton121.Transparent = True
        Me.UiButton121.VirtualBufferRendered = False
        '
        'UiButton122
        '
        Me.UiButton122.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton122.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton122.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton122.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton122.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton122.CornerRadius = 2
        Me.UiButton122.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton122.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton122.GradientButton = True
        Me.UiButton122.HideClickedBg = False
        Me.UiButton122.HideNormalBg = False
        Me.UiButton122.Location = New System.Drawing.Point(197, 25)
        Me.UiButton122.Name = "UiButton122"
        Me.UiButton122.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton122.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton122.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton122.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton122.Size = New System.Drawing.Size(19, 19)
        Me.UiButton122.TabIndex = 121
        Me.UiButton122.Text = "No"
        Me.UiButton122.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton122.TextPadding = 5
        Me.UiButton122.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton122.Transparent = True
        Me.UiButton122.VirtualBufferRendered = False
        '
        'UiButton123
        '
        Me.UiButton123.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton123.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton123.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton123.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton123.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton123.CornerRadius = 2
        Me.UiButton123.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton123.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton123.GradientButton = True
        Me.UiButton123.HideClickedBg = False
        Me.UiButton123.HideNormalBg = False
        Me.UiButton123.Location = New System.Drawing.Point(197, 5)
        Me.UiButton123.Name = "UiButton123"
        Me.UiButton123.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton123.NormalEndColor = System.Drawing.Color.Thistle
        Me.UiButton123.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton123.NormalStartColor = System.Drawing.Color.BlueViolet
        Me.UiButton123.Size = New System.Drawing.Size(19, 19)
        Me.UiButton123.TabIndex = 122
        Me.UiButton123.Text = "Lr"
        Me.UiButton123.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton123.TextPadding = 5
        Me.UiButton123.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton123.Transparent = True
        Me.UiButton123.VirtualBufferRendered = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(170, 305)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(41, 15)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'UiButton124
        '
        Me.UiButton124.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton124.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton124.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton124.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton124.ColorScheme = SlideUI.UIColorSchemesCustom.Dark
        Me.UiButton124.CornerRadius = 6
        Me.UiButton124.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton124.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton124.ForeColor = System.Drawing.Color.Black
        Me.UiButton124.GradientButton = True
        Me.UiButton124.HideClickedBg = False
        Me.UiButton124.HideNormalBg = False
        Me.UiButton124.Location = New System.Drawing.Point(16, 152)
        Me.UiButton124.Name = "UiButton124"
        Me.UiButton124.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.UiButton124.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.UiButton124.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton124.NormalStartColor = System.Drawing.Color.White
        Me.UiButton124.Size = New System.Drawing.Size(60, 60)
        Me.UiButton124.TabIndex = 126
        Me.UiButton124.Text = "?"
        Me.UiButton124.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton124.TextPadding = 5
        Me.UiButton124.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton124.Transparent = False
        Me.UiButton124.VirtualBufferRendered = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 214)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 20)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(2, 234)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 254)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 46)
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.UiButton131)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.UiRadioButton11)
        Me.Panel2.Controls.Add(Me.UiRadioButton10)
        Me.Panel2.Controls.Add(Me.UiRadioButton9)
        Me.Panel2.Controls.Add(Me.UiRadioButton8)
        Me.Panel2.Controls.Add(Me.UiRadioButton7)
        Me.Panel2.Controls.Add(Me.UiRadioButton6)
        Me.Panel2.Controls.Add(Me.UiRadioButton5)
        Me.Panel2.Controls.Add(Me.UiRadioButton4)
        Me.Panel2.Controls.Add(Me.UiRadioButton3)
        Me.Panel2.Controls.Add(Me.UiRadioButton2)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.UiRadioButton1)
        Me.Panel2.Controls.Add(Me.UiButton126)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(24, 24)
        Me.Panel2.Visible = False
        '
        'UiButton131
        '
        Me.UiButton131.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton131.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton131.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton131.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton131.ColorScheme = SlideUI.UIColorSchemesCustom.Yellow
        Me.UiButton131.CornerRadius = 6
        Me.UiButton131.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton131.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton131.GradientButton = True
        Me.UiButton131.HideClickedBg = False
        Me.UiButton131.HideNormalBg = False
        Me.UiButton131.Location = New System.Drawing.Point(151, 365)
        Me.UiButton131.Name = "UiButton131"
        Me.UiButton131.NormalBorderColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.UiButton131.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.UiButton131.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton131.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(253, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.UiButton131.Size = New System.Drawing.Size(69, 32)
        Me.UiButton131.TabIndex = 18
        Me.UiButton131.Text = "Glossary"
        Me.UiButton131.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton131.TextPadding = 5
        Me.UiButton131.TextVerticalAlignment = SlideUI.VerticalAlignment.Bottom
        Me.UiButton131.Transparent = True
        Me.UiButton131.VirtualBufferRendered = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Coral
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ComboBox1.Items.AddRange(New Object() {"LIST ITEMS", "Actinium", "Aluminium", "Americium", "Antimony", "Argon", "Arsenic", "Astatine", "Barium", "Berkelium", "Beryllium", "Bismuth", "Bohrium", "Boron", "Bromine", "Cadmium", "Caesium", "Calcium", "Californium", "Carbon", "Cerium", "Chlorine", "Chromium", "Cobalt", "Copernicium", "Copper", "Curium", "Darmstadtium", "Dubnium", "Dysprosium", "Einsteinium", "Erbium", "Europium", "Fermium", "Fluorine", "Francium", "Gadolinium", "Gallium", "Germanium", "Gold", "Hafnium", "Hassium", "Helium", "Holmium", "Hydrogen", "Indium", "Iodine", "Iridium", "Iron", "Krypton", "Lanthanum", "Lawrencium", "Lead", "Lithium", "Lutetium", "Magnesium", "Manganese", "Meitnerium", "Mendelevium", "Mercury", "Molybdenum", "Neodymium", "Neon", "Neptunium", "Nickel", "Niobium", "Nitrogen", "Nobelium", "Osmium", "Oxygen", "Palladium", "Phosphorus", "Platinum", "Plutonium", "Polonium", "Potassium", "Praseodymium", "Promethium", "Protactinium", "Radium", "Radon", "Rhenium", "Rhodium"})
        End Sub

End Class
