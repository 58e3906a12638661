Partial Public Class Form1
    Inherits SlideUI.UIForm

#Region " Codice generato da Progettazione Windows Form "

    'FORM ARRAY ELEMENTI
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        '
        'UiButton30
        '
        Me.UiButton30.CornerRadius = 2
        Me.UiButton30.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton30.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton30.GradientButton = True
        Me.UiButton30.HideClickedBg = False
        Me.UiButton30.HideNormalBg = False
        Me.UiButton30.Location = New System.Drawing.Point(90, 325)
        Me.UiButton30.Name = "UiButton30"
        Me.UiButton30.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton30.NormalEndColor = System.Drawing.Color.Yellow
        Me.UiButton30.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton30.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton30.Size = New System.Drawing.Size(19, 19)
        Me.UiButton30.TabIndex = 29
        Me.UiButton30.Text = "Ca"
        Me.UiButton30.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton30.TextPadding = 5
        Me.UiButton30.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton30.Transparent = True
        Me.UiButton30.VirtualBufferRendered = False
        '
        'UiButton31
        '
        Me.UiButton31.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton31.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton31.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton31.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton31.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton31.CornerRadius = 2
        Me.UiButton31.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton31.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton31.GradientButton = True
        Me.UiButton31.HideClickedBg = False
        Me.UiButton31.HideNormalBg = False
        Me.UiButton31.Location = New System.Drawing.Point(70, 325)
        Me.UiButton31.Name = "UiButton31"
        Me.UiButton31.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton31.NormalEndColor = System.Drawing.Color.Yellow
        Me.UiButton31.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton31.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton31.Size = New System.Drawing.Size(19, 19)
        Me.UiButton31.TabIndex = 30
        Me.UiButton31.Text = "Mg"
        Me.UiButton31.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton31.TextPadding = 5
        Me.UiButton31.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton31.Transparent = True
        Me.UiButton31.VirtualBufferRendered = False
        '
        'UiButton32
        '
        Me.UiButton32.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton32.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton32.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton32.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton32.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton32.CornerRadius = 2
        Me.UiButton32.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton32.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton32.GradientButton = True
        Me.UiButton32.HideClickedBg = False
        Me.UiButton32.HideNormalBg = False
        Me.UiButton32.Location = New System.Drawing.Point(50, 325)
        Me.UiButton32.Name = "UiButton32"
        Me.UiButton32.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton32.NormalEndColor = System.Drawing.Color.Yellow
        Me.UiButton32.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton32.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton32.Size = New System.Drawing.Size(19, 19)
        Me.UiButton32.TabIndex = 31
        Me.UiButton32.Text = "Be"
        Me.UiButton32.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton32.TextPadding = 5
        Me.UiButton32.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton32.Transparent = True
        Me.UiButton32.VirtualBufferRendered = False
        '
        'UiButton33
        '
        Me.UiButton33.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton33.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton33.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton33.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton33.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton33.CornerRadius = 2
        Me.UiButton33.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton33.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton33.GradientButton = True
        Me.UiButton33.HideClickedBg = False
        Me.UiButton33.HideNormalBg = False
        Me.UiButton33.Location = New System.Drawing.Point(130, 305)
        Me.UiButton33.Name = "UiButton33"
        Me.UiButton33.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton33.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton33.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton33.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton33.Size = New System.Drawing.Size(19, 19)
        Me.UiButton33.TabIndex = 32
        Me.UiButton33.Text = "57"
        Me.UiButton33.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton33.TextPadding = 5
        Me.UiButton33.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton33.Transparent = True
        Me.UiButton33.VirtualBufferRendered = False
        '
        'UiButton34
        '
        Me.UiButton34.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton34.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton34.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton34.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton34.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton34.CornerRadius = 2
        Me.UiButton34.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton34.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton34.GradientButton = True
        Me.UiButton34.HideClickedBg = False
        Me.UiButton34.HideNormalBg = False
        Me.UiButton34.Location = New System.Drawing.Point(110, 305)
        Me.UiButton34.Name = "UiButton34"
        Me.UiButton34.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton34.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton34.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton34.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton34.Size = New System.Drawing.Size(19, 19)
        Me.UiButton34.TabIndex = 33
        Me.UiButton34.Text = "Y"
        Me.UiButton34.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton34.TextPadding = 5
        Me.UiButton34.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton34.Transparent = True
        Me.UiButton34.VirtualBufferRendered = False
        '
        'UiButton35
        '
        Me.UiButton35.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton35.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton35.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton35.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton35.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton35.CornerRadius = 2
        Me.UiButton35.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton35.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton35.GradientButton = True
        Me.UiButton35.HideClickedBg = False
        Me.UiButton35.HideNormalBg = False
        Me.UiButton35.Location = New System.Drawing.Point(90, 305)
        Me.UiButton35.Name = "UiButton35"
        Me.UiButton35.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton35.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton35.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton35.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton35.Size = New System.Drawing.Size(19, 19)
        Me.UiButton35.TabIndex = 34
        Me.UiButton35.Text = "Sc"
        Me.UiButton35.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton35.TextPadding = 5
        Me.UiButton35.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton35.Transparent = True
        Me.UiButton35.VirtualBufferRendered = False
        '
        'UiButton36
        '
        Me.UiButton36.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton36.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton36.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton36.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton36.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton36.CornerRadius = 2
        Me.UiButton36.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton36.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton36.GradientButton = True
        Me.UiButton36.HideClickedBg = False
        Me.UiButton36.HideNormalBg = False
        Me.UiButton36.Location = New System.Drawing.Point(130, 285)
        Me.UiButton36.Name = "UiButton36"
        Me.UiButton36.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton36.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton36.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton36.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton36.Size = New System.Drawing.Size(19, 19)
        Me.UiButton36.TabIndex = 35
        Me.UiButton36.Text = "Hf"
        Me.UiButton36.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton36.TextPadding = 5
        Me.UiButton36.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton36.Transparent = True
        Me.UiButton36.VirtualBufferRendered = False
        '
        'UiButton37
        '
        Me.UiButton37.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton37.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton37.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton37.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton37.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton37.CornerRadius = 2
        Me.UiButton37.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton37.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton37.GradientButton = True
        Me.UiButton37.HideClickedBg = False
        Me.UiButton37.HideNormalBg = False
        Me.UiButton37.Location = New System.Drawing.Point(110, 285)
        Me.UiButton37.Name = "UiButton37"
        Me.UiButton37.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton37.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton37.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton37.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton37.Size = New System.Drawing.Size(19, 19)
        Me.UiButton37.TabIndex = 36
        Me.UiButton37.Text = "Zr"
        Me.UiButton37.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton37.TextPadding = 5
        Me.UiButton37.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton37.Transparent = True
        Me.UiButton37.VirtualBufferRendered = False
        '
        'UiButton38
        '
        Me.UiButton38.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton38.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton38.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton38.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton38.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton38.CornerRadius = 2
        Me.UiButton38.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton38.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton38.GradientButton = True
        Me.UiButton38.HideClickedBg = False
        Me.UiButton38.HideNormalBg = False
        Me.UiButton38.Location = New System.Drawing.Point(90, 285)
        Me.UiButton38.Name = "UiButton38"
        Me.UiButton38.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton38.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton38.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton38.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton38.Size = New System.Drawing.Size(19, 19)
        Me.UiButton38.TabIndex = 37
        Me.UiButton38.Text = "Ti"
        Me.UiButton38.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton38.TextPadding = 5
        Me.UiButton38.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton38.Transparent = True
        Me.UiButton38.VirtualBufferRendered = False
        '
        'UiButton39
        '
        Me.UiButton39.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton39.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton39.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton39.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton39.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton39.CornerRadius = 2
        Me.UiButton39.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton39.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton39.GradientButton = True
        Me.UiButton39.HideClickedBg = False
        Me.UiButton39.HideNormalBg = False
        Me.UiButton39.Location = New System.Drawing.Point(90, 265)
        Me.UiButton39.Name = "UiButton39"
        Me.UiButton39.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton39.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton39.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton39.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton39.Size = New System.Drawing.Size(19, 19)
        Me.UiButton39.TabIndex = 40
        Me.UiButton39.Text = "V"
        Me.UiButton39.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton39.TextPadding = 5
        Me.UiButton39.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton39.Transparent = True
        Me.UiButton39.VirtualBufferRendered = False
        '
        'UiButton40
        '
        Me.UiButton40.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton40.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton40.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton40.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton40.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton40.CornerRadius = 2
        Me.UiButton40.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton40.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton40.GradientButton = True
        Me.UiButton40.HideClickedBg = False
        Me.UiButton40.HideNormalBg = False
        Me.UiButton40.Location = New System.Drawing.Point(110, 265)
        Me.UiButton40.Name = "UiButton40"
        Me.UiButton40.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton40.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton40.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton40.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton40.Size = New System.Drawing.Size(19, 19)
        Me.UiButton40.TabIndex = 39
        Me.UiButton40.Text = "Nb"
        Me.UiButton40.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton40.TextPadding = 5
        Me.UiButton40.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton40.Transparent = True
        Me.UiButton40.VirtualBufferRendered = False
        '
        'UiButton41
        '
        Me.UiButton41.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton41.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton41.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton41.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton41.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton41.CornerRadius = 2
        Me.UiButton41.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton41.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton41.GradientButton = True
        Me.UiButton41.HideClickedBg = False
        Me.UiButton41.HideNormalBg = False
        Me.UiButton41.Location = New System.Drawing.Point(130, 265)
        Me.UiButton41.Name = "UiButton41"
        Me.UiButton41.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton41.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton41.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton41.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton41.Size = New System.Drawing.Size(19, 19)
        Me.UiButton41.TabIndex = 38
        Me.UiButton41.Text = "Ta"
        Me.UiButton41.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton41.TextPadding = 5
        Me.UiButton41.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton41.Transparent = True
        Me.UiButton41.VirtualBufferRendered = False
        '
        'UiButton42
        '
        Me.UiButton42.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton42.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton42.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton42.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton42.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton42.CornerRadius = 2
        Me.UiButton42.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton42.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton42.GradientButton = True
        Me.UiButton42.HideClickedBg = False
        Me.UiButton42.HideNormalBg = False
        Me.UiButton42.Location = New System.Drawing.Point(90, 245)
        Me.UiButton42.Name = "UiButton42"
        Me.UiButton42.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton42.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton42.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton42.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton42.Size = New System.Drawing.Size(19, 19)
        Me.UiButton42.TabIndex = 43
        Me.UiButton42.Text = "Cr"
        Me.UiButton42.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton42.TextPadding = 5
        Me.UiButton42.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton42.Transparent = True
        Me.UiButton42.VirtualBufferRendered = False
        '
        'UiButton43
        '
        Me.UiButton43.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton43.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton43.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton43.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton43.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton43.CornerRadius = 2
        Me.UiButton43.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton43.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton43.GradientButton = True
        Me.UiButton43.HideClickedBg = False
        Me.UiButton43.HideNormalBg = False
        Me.UiButton43.Location = New System.Drawing.Point(110, 245)
        Me.UiButton43.Name = "UiButton43"
        Me.UiButton43.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton43.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton43.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton43.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton43.Size = New System.Drawing.Size(19, 19)
        Me.UiButton43.TabIndex = 42
        Me.UiButton43.Text = "Mo"
        Me.UiButton43.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton43.TextPadding = 5
        Me.UiButton43.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton43.Transparent = True
        Me.UiButton43.VirtualBufferRendered = False
        '
        'UiButton44
        '
        Me.UiButton44.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton44.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton44.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton44.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton44.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton44.CornerRadius = 2
        Me.UiButton44.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton44.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton44.GradientButton = True
        Me.UiButton44.HideClickedBg = False
        Me.UiButton44.HideNormalBg = False
        Me.UiButton44.Location = New System.Drawing.Point(130, 245)
        Me.UiButton44.Name = "UiButton44"
        Me.UiButton44.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton44.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton44.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton44.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton44.Size = New System.Drawing.Size(19, 19)
        Me.UiButton44.TabIndex = 41
        Me.UiButton44.Text = "W"
        Me.UiButton44.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton44.TextPadding = 5
        Me.UiButton44.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton44.Transparent = True
        Me.UiButton44.VirtualBufferRendered = False
        '
        'UiButton45
        '
        Me.UiButton45.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton45.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton45.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton45.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton45.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton45.CornerRadius = 2
        Me.UiButton45.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton45.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton45.GradientButton = True
        Me.UiButton45.HideClickedBg = False
        Me.UiButton45.HideNormalBg = False
        Me.UiButton45.Location = New System.Drawing.Point(90, 225)
        Me.UiButton45.Name = "UiButton45"
        Me.UiButton45.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton45.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton45.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton45.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton45.Size = New System.Drawing.Size(19, 19)
        Me.UiButton45.TabIndex = 46
        Me.UiButton45.Text = "Mn"
        Me.UiButton45.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton45.TextPadding = 5
        Me.UiButton45.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton45.Transparent = True
        Me.UiButton45.VirtualBufferRendered = False
        '
        'UiButton46
        '
        Me.UiButton46.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton46.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton46.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton46.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton46.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton46.CornerRadius = 2
        Me.UiButton46.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton46.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton46.GradientButton = True
        Me.UiButton46.HideClickedBg = False
        Me.UiButton46.HideNormalBg = False
        Me.UiButton46.Location = New System.Drawing.Point(110, 225)
        Me.UiButton46.Name = "UiButton46"
        Me.UiButton46.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton46.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton46.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton46.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton46.Size = New System.Drawing.Size(19, 19)
        Me.UiButton46.TabIndex = 45
        Me.UiButton46.Text = "Tc"
        Me.UiButton46.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton46.TextPadding = 5
        Me.UiButton46.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton46.Transparent = True
        Me.UiButton46.VirtualBufferRendered = False
        '
        'UiButton47
        '
        Me.UiButton47.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton47.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton47.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton47.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton47.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton47.CornerRadius = 2
        Me.UiButton47.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton47.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton47.GradientButton = True
        Me.UiButton47.HideClickedBg = False
        Me.UiButton47.HideNormalBg = False
        Me.UiButton47.Location = New System.Drawing.Point(130, 225)
        Me.UiButton47.Name = "UiButton47"
        Me.UiButton47.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton47.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton47.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton47.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton47.Size = New System.Drawing.Size(19, 19)
        Me.UiButton47.TabIndex = 44
        Me.UiButton47.Text = "Re"
        Me.UiButton47.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton47.TextPadding = 5
        Me.UiButton47.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton47.Transparent = True
        Me.UiButton47.VirtualBufferRendered = False
        '
        'UiButton48
        '
        Me.UiButton48.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton48.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton48.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton48.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton48.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton48.CornerRadius = 2
        Me.UiButton48.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton48.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton48.GradientButton = True
        Me.UiButton48.HideClickedBg = False
        Me.UiButton48.HideNormalBg = False
        Me.UiButton48.Location = New System.Drawing.Point(90, 205)
        Me.UiButton48.Name = "UiButton48"
        Me.UiButton48.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton48.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton48.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton48.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton48.Size = New System.Drawing.Size(19, 19)
        Me.UiButton48.TabIndex = 49
        Me.UiButton48.Text = "Fe"
        Me.UiButton48.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton48.TextPadding = 5
        Me.UiButton48.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton48.Transparent = True
        Me.UiButton48.VirtualBufferRendered = False
        '
        'UiButton49
        '
        Me.UiButton49.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton49.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton49.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton49.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton49.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton49.CornerRadius = 2
        Me.UiButton49.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton49.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton49.GradientButton = True
        Me.UiButton49.HideClickedBg = False
        Me.UiButton49.HideNormalBg = False
        Me.UiButton49.Location = New System.Drawing.Point(110, 205)
        Me.UiButton49.Name = "UiButton49"
        Me.UiButton49.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton49.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton49.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton49.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton49.Size = New System.Drawing.Size(19, 19)
        Me.UiButton49.TabIndex = 48
        Me.UiButton49.Text = "Ru"
        Me.UiButton49.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton49.TextPadding = 5
        Me.UiButton49.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton49.Transparent = True
        Me.UiButton49.VirtualBufferRendered = False
        '
        'UiButton50
        '
        Me.UiButton50.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton50.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton50.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton50.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton50.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton50.CornerRadius = 2
        Me.UiButton50.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton50.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton50.GradientButton = True
        Me.UiButton50.HideClickedBg = False
        Me.UiButton50.HideNormalBg = False
        Me.UiButton50.Location = New System.Drawing.Point(130, 205)
        Me.UiButton50.Name = "UiButton50"
        Me.UiButton50.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton50.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton50.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton50.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton50.Size = New System.Drawing.Size(19, 19)
        Me.UiButton50.TabIndex = 47
        Me.UiButton50.Text = "Os"
        Me.UiButton50.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton50.TextPadding = 5
        Me.UiButton50.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton50.Transparent = True
        Me.UiButton50.VirtualBufferRendered = False
        '
        'UiButton51
        '
        Me.UiButton51.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton51.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton51.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton51.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton51.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton51.CornerRadius = 2
        Me.UiButton51.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton51.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton51.GradientButton = True
        Me.UiButton51.HideClickedBg = False
        Me.UiButton51.HideNormalBg = False
        Me.UiButton51.Location = New System.Drawing.Point(90, 185)
        Me.UiButton51.Name = "UiButton51"
        Me.UiButton51.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton51.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton51.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton51.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton51.Size = New System.Drawing.Size(19, 19)
        Me.UiButton51.TabIndex = 52
        Me.UiButton51.Text = "Co"
        Me.UiButton51.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton51.TextPadding = 5
        Me.UiButton51.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton51.Transparent = True
        Me.UiButton51.VirtualBufferRendered = False
        '
        'UiButton52
        '
        Me.UiButton52.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton52.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton52.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton52.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton52.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton52.CornerRadius = 2
        Me.UiButton52.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton52.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton52.GradientButton = True
        Me.UiButton52.HideClickedBg = False
        Me.UiButton52.HideNormalBg = False
        Me.UiButton52.Location = New System.Drawing.Point(110, 185)
        Me.UiButton52.Name = "UiButton52"
        Me.UiButton52.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton52.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton52.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton52.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton52.Size = New System.Drawing.Size(19, 19)
        Me.UiButton52.TabIndex = 51
        Me.UiButton52.Text = "Rh"
        Me.UiButton52.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton52.TextPadding = 5
        Me.UiButton52.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton52.Transparent = True
        Me.UiButton52.VirtualBufferRendered = False
        '
        'UiButton53
        '
        Me.UiButton53.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton53.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton53.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton53.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton53.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton53.CornerRadius = 2
        Me.UiButton53.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton53.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton53.GradientButton = True
        Me.UiButton53.HideClickedBg = False
        Me.UiButton53.HideNormalBg = False
        Me.UiButton53.Location = New System.Drawing.Point(130, 185)
        Me.UiButton53.Name = "UiButton53"
        Me.UiButton53.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton53.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton53.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton53.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton53.Size = New System.Drawing.Size(19, 19)
        Me.UiButton53.TabIndex = 50
        Me.UiButton53.Text = "Ir"
        Me.UiButton53.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton53.TextPadding = 5
        Me.UiButton53.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton53.Transparent = True
        Me.UiButton53.VirtualBufferRendered = False
        '
        'UiButton54
        '
        Me.UiButton54.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton54.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton54.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton54.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton54.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton54.CornerRadius = 2
        Me.UiButton54.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton54.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton54.GradientButton = True
        Me.UiButton54.HideClickedBg = False
        Me.UiButton54.HideNormalBg = False
        Me.UiButton54.Location = New System.Drawing.Point(90, 165)
        Me.UiButton54.Name = "UiButton54"
        Me.UiButton54.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton54.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton54.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton54.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton54.Size = New System.Drawing.Size(19, 19)
        Me.UiButton54.TabIndex = 55
        Me.UiButton54.Text = "Ni"
        Me.UiButton54.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton54.TextPadding = 5
        Me.UiButton54.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton54.Transparent = True
        Me.UiButton54.VirtualBufferRendered = False
        '
        'UiButton55
        '
        Me.UiButton55.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton55.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton55.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton55.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton55.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton55.CornerRadius = 2
        Me.UiButton55.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton55.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton55.GradientButton = True
        Me.UiButton55.HideClickedBg = False
        Me.UiButton55.HideNormalBg = False
        Me.UiButton55.Location = New System.Drawing.Point(110, 165)
        Me.UiButton55.Name = "UiButton55"
        Me.UiButton55.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton55.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton55.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton55.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton55.Size = New System.Drawing.Size(19, 19)
        Me.UiButton55.TabIndex = 54
        Me.UiButton55.Text = "Pd"
        Me.UiButton55.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton55.TextPadding = 5
        Me.UiButton55.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton55.Transparent = True
        Me.UiButton55.VirtualBufferRendered = False
        '
        'UiButton56
        '
        Me.UiButton56.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton56.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton56.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton56.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton56.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton56.CornerRadius = 2
        Me.UiButton56.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton56.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton56.GradientButton = True
        Me.UiButton56.HideClickedBg = False
        Me.UiButton56.HideNormalBg = False
        Me.UiButton56.Location = New System.Drawing.Point(130, 165)
        Me.UiButton56.Name = "UiButton56"
        Me.UiButton56.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton56.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton56.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton56.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton56.Size = New System.Drawing.Size(19, 19)
        Me.UiButton56.TabIndex = 53
        Me.UiButton56.Text = "Pt"
        Me.UiButton56.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton56.TextPadding = 5
        Me.UiButton56.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton56.Transparent = True
        Me.UiButton56.VirtualBufferRendered = False
        '
        'UiButton57
        '
        Me.UiButton57.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton57.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton57.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton57.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton57.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton57.CornerRadius = 2
        Me.UiButton57.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton57.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton57.GradientButton = True
        Me.UiButton57.HideClickedBg = False
        Me.UiButton57.HideNormalBg = False
        Me.UiButton57.Location = New System.Drawing.Point(90, 145)
        Me.UiButton57.Name = "UiButton57"
        Me.UiButton57.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton57.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton57.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton57.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton57.Size = New System.Drawing.Size(19, 19)
        Me.UiButton57.TabIndex = 58
        Me.UiButton57.Text = "Cu"
        Me.UiButton57.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton57.TextPadding = 5
        Me.UiButton57.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton57.Transparent = True
        Me.UiButton57.VirtualBufferRendered = False
        '
        'UiButton58
        '
        Me.UiButton58.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton58.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton58.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton58.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton58.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton58.CornerRadius = 2
        Me.UiButton58.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton58.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton58.GradientButton = True
        Me.UiButton58.HideClickedBg = False
        Me.UiButton58.HideNormalBg = False
        Me.UiButton58.Location = New System.Drawing.Point(110, 145)
        Me.UiButton58.Name = "UiButton58"
        Me.UiButton58.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton58.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton58.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton58.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton58.Size = New System.Drawing.Size(19, 19)
        Me.UiButton58.TabIndex = 57
        Me.UiButton58.Text = "Ag"
        Me.UiButton58.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton58.TextPadding = 5
        Me.UiButton58.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton58.Transparent = True
        Me.UiButton58.VirtualBufferRendered = False
        '
        'UiButton59
        '
        Me.UiButton59.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton59.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton59.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton59.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton59.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton59.CornerRadius = 2
        Me.UiButton59.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton59.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton59.GradientButton = True
        Me.UiButton59.HideClickedBg = False
        Me.UiButton59.HideNormalBg = False
        Me.UiButton59.Location = New System.Drawing.Point(130, 145)
        Me.UiButton59.Name = "UiButton59"
        Me.UiButton59.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton59.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton59.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton59.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton59.Size = New System.Drawing.Size(19, 19)
        Me.UiButton59.TabIndex = 56
        Me.UiButton59.Text = "Au"
        Me.UiButton59.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton59.TextPadding = 5
        Me.UiButton59.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton59.Transparent = True
        Me.UiButton59.VirtualBufferRendered = False
        '
        'UiButton60
        '
        Me.UiButton60.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton60.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton60.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton60.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton60.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton60.CornerRadius = 2
        Me.UiButton60.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton60.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton60.GradientButton = True
        Me.UiButton60.HideClickedBg = False
        Me.UiButton60.HideNormalBg = False
        Me.UiButton60.Location = New System.Drawing.Point(90, 125)
        Me.UiButton60.Name = "UiButton60"
        Me.UiButton60.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton60.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton60.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton60.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton60.Size = New System.Drawing.Size(19, 19)
        Me.UiButton60.TabIndex = 61
        Me.UiButton60.Text = "Zn"
        Me.UiButton60.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton60.TextPadding = 5
        Me.UiButton60.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton60.Transparent = True
        Me.UiButton60.VirtualBufferRendered = False
        '
        'UiButton61
        '
        Me.UiButton61.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton61.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton61.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton61.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton61.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton61.CornerRadius = 2
        Me.UiButton61.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton61.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton61.GradientButton = True
        Me.UiButton61.HideClickedBg = False
        Me.UiButton61.HideNormalBg = False
        Me.UiButton61.Location = New System.Drawing.Point(110, 125)
        Me.UiButton61.Name = "UiButton61"
        Me.UiButton61.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton61.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton61.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton61.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton61.Size = New System.Drawing.Size(19, 19)
        Me.UiButton61.TabIndex = 60
        Me.UiButton61.Text = "Cd"
        Me.UiButton61.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton61.TextPadding = 5
        Me.UiButton61.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton61.Transparent = True
        Me.UiButton61.VirtualBufferRendered = False
        '
        'UiButton62
        '
        Me.UiButton62.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton62.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton62.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton62.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton62.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton62.CornerRadius = 2
        Me.UiButton62.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton62.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton62.GradientButton = True
        Me.UiButton62.HideClickedBg = False
        Me.UiButton62.HideNormalBg = False
        Me.UiButton62.Location = New System.Drawing.Point(130, 125)
        Me.UiButton62.Name = "UiButton62"
        Me.UiButton62.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton62.NormalEndColor = System.Drawing.Color.Fuchsia
        Me.UiButton62.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton62.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton62.Size = New System.Drawing.Size(19, 19)
        Me.UiButton62.TabIndex = 59
        Me.UiButton62.Text = "Hg"
        Me.UiButton62.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton62.TextPadding = 5
        Me.UiButton62.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton62.Transparent = True
        Me.UiButton62.VirtualBufferRendered = False
        '
        'UiButton63
        '
        Me.UiButton63.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton63.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton63.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton63.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton63.ColorScheme = SlideUI.UIColorSchemesCustom.ColorScheme_Default
        Me.UiButton63.CornerRadius = 2
        Me.UiButton63.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton63.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton63.GradientButton = True
        Me.UiButton63.HideClickedBg = False
        Me.UiButton63.HideNormalBg = False
        Me.UiButton63.Location = New System.Drawing.Point(130, 105)
        Me.UiButton63.Name = "UiButton63"
        Me.UiButton63.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton63.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton63.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton63.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton63.Size = New System.Drawing.Size(19, 19)
        Me.UiButton63.TabIndex = 62
        Me.UiButton63.Text = "Tl"
        Me.UiButton63.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton63.TextPadding = 5
        Me.UiButton63.TextVerticalAlignment = SlideUI.VerticalAlignment.Center
        Me.UiButton63.Transparent = True
        Me.UiButton63.VirtualBufferRendered = False
        '
        'UiButton64
        '
        Me.UiButton64.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
    End Sub

#End Region

End Class
