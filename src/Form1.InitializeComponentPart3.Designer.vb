Partial Public Class Form1
    Inherits SlideUI.UIForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'UiButton64
        '
        Me.UiButton64.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton64.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton64.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton64.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton64.CornerRadius = 2
        Me.UiButton64.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton64.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton64.GradientButton = True
        Me.UiButton64.HideClickedBg = False
        Me.UiButton64.HideNormalBg = False
        Me.UiButton64.Location = New System.Drawing.Point(110, 105)
        Me.UiButton64.Name = "UiButton64"
        Me.UiButton64.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton64.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton64.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton64.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton64.Size = New System.Drawing.Size(19, 19)
        Me.UiButton64.TabIndex = 63
        Me.UiButton64.Text = "In"
        Me.UiButton64.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton64.TextPadding = 5
        Me.UiButton64.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton64.Transparent = True
        Me.UiButton64.VirtualBufferRendered = False
        '
        'UiButton65
        '
        Me.UiButton65.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton65.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton65.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton65.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton65.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton65.CornerRadius = 2
        Me.UiButton65.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton65.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton65.GradientButton = True
        Me.UiButton65.HideClickedBg = False
        Me.UiButton65.HideNormalBg = False
        Me.UiButton65.Location = New System.Drawing.Point(90, 105)
        Me.UiButton65.Name = "UiButton65"
        Me.UiButton65.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton65.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton65.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton65.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton65.Size = New System.Drawing.Size(19, 19)
        Me.UiButton65.TabIndex = 64
        Me.UiButton65.Text = "Ga"
        Me.UiButton65.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton65.TextPadding = 5
        Me.UiButton65.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton65.Transparent = True
        Me.UiButton65.VirtualBufferRendered = False
        '
        'UiButton66
        '
        Me.UiButton66.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton66.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton66.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton66.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton66.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton66.CornerRadius = 2
        Me.UiButton66.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton66.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton66.GradientButton = True
        Me.UiButton66.HideClickedBg = False
        Me.UiButton66.HideNormalBg = False
        Me.UiButton66.Location = New System.Drawing.Point(70, 105)
        Me.UiButton66.Name = "UiButton66"
        Me.UiButton66.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton66.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton66.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton66.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton66.Size = New System.Drawing.Size(19, 19)
        Me.UiButton66.TabIndex = 65
        Me.UiButton66.Text = "Al"
        Me.UiButton66.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton66.TextPadding = 5
        Me.UiButton66.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton66.Transparent = True
        Me.UiButton66.VirtualBufferRendered = False
        '
        'UiButton67
        '
        Me.UiButton67.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton67.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton67.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton67.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton67.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton67.CornerRadius = 2
        Me.UiButton67.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton67.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton67.GradientButton = True
        Me.UiButton67.HideClickedBg = False
        Me.UiButton67.HideNormalBg = False
        Me.UiButton67.Location = New System.Drawing.Point(130, 85)
        Me.UiButton67.Name = "UiButton67"
        Me.UiButton67.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton67.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton67.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton67.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton67.Size = New System.Drawing.Size(19, 19)
        Me.UiButton67.TabIndex = 66
        Me.UiButton67.Text = "Pb"
        Me.UiButton67.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton67.TextPadding = 5
        Me.UiButton67.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton67.Transparent = True
        Me.UiButton67.VirtualBufferRendered = False
        '
        'UiButton68
        '
        Me.UiButton68.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton68.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton68.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton68.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton68.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton68.CornerRadius = 2
        Me.UiButton68.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton68.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton68.GradientButton = True
        Me.UiButton68.HideClickedBg = False
        Me.UiButton68.HideNormalBg = False
        Me.UiButton68.Location = New System.Drawing.Point(110, 85)
        Me.UiButton68.Name = "UiButton68"
        Me.UiButton68.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton68.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton68.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton68.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton68.Size = New System.Drawing.Size(19, 19)
        Me.UiButton68.TabIndex = 67
        Me.UiButton68.Text = "Sn"
        Me.UiButton68.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton68.TextPadding = 5
        Me.UiButton68.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton68.Transparent = True
        Me.UiButton68.VirtualBufferRendered = False
        '
        'UiButton69
        '
        Me.UiButton69.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton69.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton69.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton69.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton69.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton69.CornerRadius = 2
        Me.UiButton69.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton69.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton69.GradientButton = True
        Me.UiButton69.HideClickedBg = False
        Me.UiButton69.HideNormalBg = False
        Me.UiButton69.Location = New System.Drawing.Point(130, 65)
        Me.UiButton69.Name = "UiButton69"
        Me.UiButton69.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton69.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton69.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton69.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton69.Size = New System.Drawing.Size(19, 19)
        Me.UiButton69.TabIndex = 68
        Me.UiButton69.Text = "Bi"
        Me.UiButton69.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton69.TextPadding = 5
        Me.UiButton69.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton69.Transparent = True
        Me.UiButton69.VirtualBufferRendered = False
        '
        'UiButton70
        '
        Me.UiButton70.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton70.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton70.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton70.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton70.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton70.CornerRadius = 2
        Me.UiButton70.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton70.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton70.GradientButton = True
        Me.UiButton70.HideClickedBg = False
        Me.UiButton70.HideNormalBg = False
        Me.UiButton70.Location = New System.Drawing.Point(50, 105)
        Me.UiButton70.Name = "UiButton70"
        Me.UiButton70.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton70.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton70.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton70.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton70.Size = New System.Drawing.Size(19, 19)
        Me.UiButton70.TabIndex = 69
        Me.UiButton70.Text = "B"
        Me.UiButton70.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton70.TextPadding = 5
        Me.UiButton70.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton70.Transparent = True
        Me.UiButton70.VirtualBufferRendered = False
        '
        'UiButton71
        '
        Me.UiButton71.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton71.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton71.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton71.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton71.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton71.CornerRadius = 2
        Me.UiButton71.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton71.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton71.GradientButton = True
        Me.UiButton71.HideClickedBg = False
        Me.UiButton71.HideNormalBg = False
        Me.UiButton71.Location = New System.Drawing.Point(90, 85)
        Me.UiButton71.Name = "UiButton71"
        Me.UiButton71.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton71.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton71.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton71.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton71.Size = New System.Drawing.Size(19, 19)
        Me.UiButton71.TabIndex = 70
        Me.UiButton71.Text = "Ge"
        Me.UiButton71.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton71.TextPadding = 5
        Me.UiButton71.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton71.Transparent = True
        Me.UiButton71.VirtualBufferRendered = False
        '
        'UiButton72
        '
        Me.UiButton72.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton72.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton72.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton72.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton72.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton72.CornerRadius = 2
        Me.UiButton72.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton72.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton72.GradientButton = True
        Me.UiButton72.HideClickedBg = False
        Me.UiButton72.HideNormalBg = False
        Me.UiButton72.Location = New System.Drawing.Point(70, 85)
        Me.UiButton72.Name = "UiButton72"
        Me.UiButton72.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton72.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton72.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton72.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton72.Size = New System.Drawing.Size(19, 19)
        Me.UiButton72.TabIndex = 71
        Me.UiButton72.Text = "Si"
        Me.UiButton72.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton72.TextPadding = 5
        Me.UiButton72.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton72.Transparent = True
        Me.UiButton72.VirtualBufferRendered = False
        '
        'UiButton73
        '
        Me.UiButton73.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton73.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton73.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton73.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton73.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton73.CornerRadius = 2
        Me.UiButton73.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton73.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton73.GradientButton = True
        Me.UiButton73.HideClickedBg = False
        Me.UiButton73.HideNormalBg = False
        Me.UiButton73.Location = New System.Drawing.Point(90, 65)
        Me.UiButton73.Name = "UiButton73"
        Me.UiButton73.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton73.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton73.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton73.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton73.Size = New System.Drawing.Size(19, 19)
        Me.UiButton73.TabIndex = 72
        Me.UiButton73.Text = "As"
        Me.UiButton73.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton73.TextPadding = 5
        Me.UiButton73.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton73.Transparent = True
        Me.UiButton73.VirtualBufferRendered = False
        '
        'UiButton74
        '
        Me.UiButton74.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton74.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton74.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton74.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton74.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton74.CornerRadius = 2
        Me.UiButton74.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton74.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton74.GradientButton = True
        Me.UiButton74.HideClickedBg = False
        Me.UiButton74.HideNormalBg = False
        Me.UiButton74.Location = New System.Drawing.Point(110, 65)
        Me.UiButton74.Name = "UiButton74"
        Me.UiButton74.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton74.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton74.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton74.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton74.Size = New System.Drawing.Size(19, 19)
        Me.UiButton74.TabIndex = 73
        Me.UiButton74.Text = "Sb"
        Me.UiButton74.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton74.TextPadding = 5
        Me.UiButton74.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton74.Transparent = True
        Me.UiButton74.VirtualBufferRendered = False
        '
        'UiButton75
        '
        Me.UiButton75.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton75.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton75.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton75.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton75.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton75.CornerRadius = 2
        Me.UiButton75.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton75.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton75.GradientButton = True
        Me.UiButton75.HideClickedBg = False
        Me.UiButton75.HideNormalBg = False
        Me.UiButton75.Location = New System.Drawing.Point(130, 45)
        Me.UiButton75.Name = "UiButton75"
        Me.UiButton75.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton75.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton75.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton75.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton75.Size = New System.Drawing.Size(19, 19)
        Me.UiButton75.TabIndex = 74
        Me.UiButton75.Text = "Po"
        Me.UiButton75.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton75.TextPadding = 5
        Me.UiButton75.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton75.Transparent = True
        Me.UiButton75.VirtualBufferRendered = False
        '
        'UiButton76
        '
        Me.UiButton76.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton76.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton76.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton76.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton76.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton76.CornerRadius = 2
        Me.UiButton76.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton76.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton76.GradientButton = True
        Me.UiButton76.HideClickedBg = False
        Me.UiButton76.HideNormalBg = False
        Me.UiButton76.Location = New System.Drawing.Point(110, 45)
        Me.UiButton76.Name = "UiButton76"
        Me.UiButton76.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton76.NormalEndColor = System.Drawing.Color.DarkOliveGreen
        Me.UiButton76.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton76.NormalStartColor = System.Drawing.Color.PaleGreen
        Me.UiButton76.Size = New System.Drawing.Size(19, 19)
        Me.UiButton76.TabIndex = 75
        Me.UiButton76.Text = "Te"
        Me.UiButton76.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton76.TextPadding = 5
        Me.UiButton76.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton76.Transparent = True
        Me.UiButton76.VirtualBufferRendered = False
        '
        'UiButton77
        '
        Me.UiButton77.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton77.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton77.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton77.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton77.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton77.CornerRadius = 2
        Me.UiButton77.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton77.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton77.GradientButton = True
        Me.UiButton77.HideClickedBg = False
        Me.UiButton77.HideNormalBg = False
        Me.UiButton77.Location = New System.Drawing.Point(50, 85)
        Me.UiButton77.Name = "UiButton77"
        Me.UiButton77.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton77.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton77.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton77.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton77.Size = New System.Drawing.Size(19, 19)
        Me.UiButton77.TabIndex = 76
        Me.UiButton77.Text = "C"
        Me.UiButton77.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton77.TextPadding = 5
        Me.UiButton77.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton77.Transparent = True
        Me.UiButton77.VirtualBufferRendered = False
        '
        'UiButton78
        '
        Me.UiButton78.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton78.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton78.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton78.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton78.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton78.CornerRadius = 2
        Me.UiButton78.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton78.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton78.GradientButton = True
        Me.UiButton78.HideClickedBg = False
        Me.UiButton78.HideNormalBg = False
        Me.UiButton78.Location = New System.Drawing.Point(70, 65)
        Me.UiButton78.Name = "UiButton78"
        Me.UiButton78.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton78.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton78.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton78.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton78.Size = New System.Drawing.Size(19, 19)
        Me.UiButton78.TabIndex = 77
        Me.UiButton78.Text = "P"
        Me.UiButton78.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton78.TextPadding = 5
        Me.UiButton78.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton78.Transparent = True
        Me.UiButton78.VirtualBufferRendered = False
        '
        'UiButton79
        '
        Me.UiButton79.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton79.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton79.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton79.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton79.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton79.CornerRadius = 2
        Me.UiButton79.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton79.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton79.GradientButton = True
        Me.UiButton79.HideClickedBg = False
        Me.UiButton79.HideNormalBg = False
        Me.UiButton79.Location = New System.Drawing.Point(50, 65)
        Me.UiButton79.Name = "UiButton79"
        Me.UiButton79.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton79.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton79.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton79.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton79.Size = New System.Drawing.Size(19, 19)
        Me.UiButton79.TabIndex = 78
        Me.UiButton79.Text = "N"
        Me.UiButton79.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton79.TextPadding = 5
        Me.UiButton79.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton79.Transparent = True
        Me.UiButton79.VirtualBufferRendered = False
        '
        'UiButton80
        '
        Me.UiButton80.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton80.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton80.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton80.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton80.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton80.CornerRadius = 2
        Me.UiButton80.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton80.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton80.GradientButton = True
        Me.UiButton80.HideClickedBg = False
        Me.UiButton80.HideNormalBg = False
        Me.UiButton80.Location = New System.Drawing.Point(90, 45)
        Me.UiButton80.Name = "UiButton80"
        Me.UiButton80.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton80.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton80.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton80.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton80.Size = New System.Drawing.Size(19, 19)
        Me.UiButton80.TabIndex = 79
        Me.UiButton80.Text = "Se"
        Me.UiButton80.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton80.TextPadding = 5
        Me.UiButton80.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton80.Transparent = True
        Me.UiButton80.VirtualBufferRendered = False
        '
        'UiButton81
        '
        Me.UiButton81.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton81.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton81.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton81.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton81.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton81.CornerRadius = 2
        Me.UiButton81.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton81.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton81.GradientButton = True
        Me.UiButton81.HideClickedBg = False
        Me.UiButton81.HideNormalBg = False
        Me.UiButton81.Location = New System.Drawing.Point(70, 45)
        Me.UiButton81.Name = "UiButton81"
        Me.UiButton81.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton81.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton81.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton81.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton81.Size = New System.Drawing.Size(19, 19)
        Me.UiButton81.TabIndex = 80
        Me.UiButton81.Text = "S"
        Me.UiButton81.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton81.TextPadding = 5
        Me.UiButton81.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton81.Transparent = True
        Me.UiButton81.VirtualBufferRendered = False
        '
        'UiButton82
        '
        Me.UiButton82.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton82.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton82.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton82.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton82.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton82.CornerRadius = 2
        Me.UiButton82.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton82.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton82.GradientButton = True
        Me.UiButton82.HideClickedBg = False
        Me.UiButton82.HideNormalBg = False
        Me.UiButton82.Location = New System.Drawing.Point(50, 45)
        Me.UiButton82.Name = "UiButton82"
        Me.UiButton82.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton82.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton82.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton82.NormalStartColor = System.Drawing.Color.Lime
        Me.UiButton82.Size = New System.Drawing.Size(19, 19)
        Me.UiButton82.TabIndex = 81
        Me.UiButton82.Text = "O"
        Me.UiButton82.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton82.TextPadding = 5
        Me.UiButton82.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton82.Transparent = True
        Me.UiButton82.VirtualBufferRendered = False
        '
        'UiButton83
        '
        Me.UiButton83.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton83.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton83.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton83.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton83.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton83.CornerRadius = 2
        Me.UiButton83.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton83.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton83.GradientButton = True
        Me.UiButton83.HideClickedBg = False
        Me.UiButton83.HideNormalBg = False
        Me.UiButton83.Location = New System.Drawing.Point(130, 25)
        Me.UiButton83.Name = "UiButton83"
        Me.UiButton83.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton83.NormalEndColor = System.Drawing.Color.Cyan
        Me.UiButton83.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton83.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton83.Size = New System.Drawing.Size(19, 19)
        Me.UiButton83.TabIndex = 82
        Me.UiButton83.Text = "At"
        Me.UiButton83.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton83.TextPadding = 5
        Me.UiButton83.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton83.Transparent = True
        Me.UiButton83.VirtualBufferRendered = False
        '
        'UiButton84
        '
        Me.UiButton84.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton84.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton84.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton84.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton84.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton84.CornerRadius = 2
        Me.UiButton84.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton84.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton84.GradientButton = True
        Me.UiButton84.HideClickedBg = False
        Me.UiButton84.HideNormalBg = False
        Me.UiButton84.Location = New System.Drawing.Point(110, 25)
        Me.UiButton84.Name = "UiButton84"
        Me.UiButton84.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton84.NormalEndColor = System.Drawing.Color.Cyan
        Me.UiButton84.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton84.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton84.Size = New System.Drawing.Size(19, 19)
        Me.UiButton84.TabIndex = 83
        Me.UiButton84.Text = "I"
        Me.UiButton84.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton84.TextPadding = 5
        Me.UiButton84.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton84.Transparent = True
        Me.UiButton84.VirtualBufferRendered = False
        '
        'UiButton85
        '
        Me.UiButton85.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton85.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton85.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton85.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton85.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton85.CornerRadius = 2
        Me.UiButton85.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton85.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton85.GradientButton = True
        Me.UiButton85.HideClickedBg = False
        Me.UiButton85.HideNormalBg = False
        Me.UiButton85.Location = New System.Drawing.Point(90, 25)
        Me.UiButton85.Name = "UiButton85"
        Me.UiButton85.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton85.NormalEndColor = System.Drawing.Color.Cyan
        Me.UiButton85.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton85.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton85.Size = New System.Drawing.Size(19, 19)
        Me.UiButton85.TabIndex = 84
        Me.UiButton85.Text = "Br"
        Me.UiButton85.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton85.TextPadding = 5
        Me.UiButton85.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton85.Transparent = True
        Me.UiButton85.VirtualBufferRendered = False
        '
        'UiButton86
        '
        Me.UiButton86.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton86.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton86.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton86.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton86.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton86.CornerRadius = 2
        Me.UiButton86.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton86.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton86.GradientButton = True
        Me.UiButton86.HideClickedBg = False
        Me.UiButton86.HideNormalBg = False
        Me.UiButton86.Location = New System.Drawing.Point(70, 25)
        Me.UiButton86.Name = "UiButton86"
        Me.UiButton86.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton86.NormalEndColor = System.Drawing.Color.Cyan
        Me.UiButton86.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton86.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton86.Size = New System.Drawing.Size(19, 19)
        Me.UiButton86.TabIndex = 85
        Me.UiButton86.Text = "Cl"
        Me.UiButton86.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton86.TextPadding = 5
        Me.UiButton86.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton86.Transparent = True
        Me.UiButton86.VirtualBufferRendered = False
        '
        'UiButton87
        '
        Me.UiButton87.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton87.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton87.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton87.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton87.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton87.CornerRadius = 2
        Me.UiButton87.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton87.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton87.GradientButton = True
        Me.UiButton87.HideClickedBg = False
        Me.UiButton87.HideNormalBg = False
        Me.UiButton87.Location = New System.Drawing.Point(50, 25)
        Me.UiButton87.Name = "UiButton87"
        Me.UiButton87.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton87.NormalEndColor = System.Drawing.Color.Cyan
        Me.UiButton87.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton87.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton87.Size = New System.Drawing.Size(19, 19)
        Me.UiButton87.TabIndex = 86
        Me.UiButton87.Text = "F"
        Me.UiButton87.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton87.TextPadding = 5
        Me.UiButton87.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton87.Transparent = True
        Me.UiButton87.VirtualBufferRendered = False
        '
        'UiButton88
        '
        Me.UiButton88.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton88.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton88.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton88.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton88.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton88.CornerRadius = 2
        Me.UiButton88.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton88.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton88.GradientButton = True
        Me.UiButton88.HideClickedBg = False
        Me.UiButton88.HideNormalBg = False
        Me.UiButton88.Location = New System.Drawing.Point(130, 5)
        Me.UiButton88.Name = "UiButton88"
        Me.UiButton88.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton88.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton88.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton88.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton88.Size = New System.Drawing.Size(19, 19)
        Me.UiButton88.TabIndex = 87
        Me.UiButton88.Text = "Rn"
        Me.UiButton88.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton88.TextPadding = 5
        Me.UiButton88.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton88.Transparent = True
        Me.UiButton88.VirtualBufferRendered = False
        '
        'UiButton89
        '
        Me.UiButton89.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton89.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton89.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton89.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton89.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton89.CornerRadius = 2
        Me.UiButton89.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton89.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton89.GradientButton = True
        Me.UiButton89.HideClickedBg = False
        Me.UiButton89.HideNormalBg = False
        Me.UiButton89.Location = New System.Drawing.Point(110, 5)
        Me.UiButton89.Name = "UiButton89"
        Me.UiButton89.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton89.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton89.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton89.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton89.Size = New System.Drawing.Size(19, 19)
        Me.UiButton89.TabIndex = 88
        Me.UiButton89.Text = "Xe"
        Me.UiButton89.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton89.TextPadding = 5
        Me.UiButton89.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton89.Transparent = True
        Me.UiButton89.VirtualBufferRendered = False
        '
        'UiButton90
        '
        Me.UiButton90.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton90.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton90.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton90.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton90.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton90.CornerRadius = 2
        Me.UiButton90.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton90.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton90.GradientButton = True
        Me.UiButton90.HideClickedBg = False
        Me.UiButton90.HideNormalBg = False
        Me.UiButton90.Location = New System.Drawing.Point(70, 5)
        Me.UiButton90.Name = "UiButton90"
        Me.UiButton90.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton90.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton90.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton90.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton90.Size = New System.Drawing.Size(19, 19)
        Me.UiButton90.TabIndex = 89
        Me.UiButton90.Text = "Ar"
        Me.UiButton90.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton90.TextPadding = 5
        Me.UiButton90.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton90.Transparent = True
        Me.UiButton90.VirtualBufferRendered = False
        '
        'UiButton91
        '
        Me.UiButton91.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton91.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton91.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton91.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton91.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton91.CornerRadius = 2
        Me.UiButton91.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton91.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton91.GradientButton = True
        Me.UiButton91.HideClickedBg = False
        Me.UiButton91.HideNormalBg = False
        Me.UiButton91.Location = New System.Drawing.Point(90, 5)
        Me.UiButton91.Name = "UiButton91"
        Me.UiButton91.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton91.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton91.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton91.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton91.Size = New System.Drawing.Size(19, 19)
        Me.UiButton91.TabIndex = 90
        Me.UiButton91.Text = "Kr"
        Me.UiButton91.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton91.TextPadding = 5
        Me.UiButton91.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton91.Transparent = True
        Me.UiButton91.VirtualBufferRendered = False
        '
        'UiButton92
        '
        Me.UiButton92.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton92.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton92.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton92.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton92.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton92.CornerRadius = 2
        Me.UiButton92.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton92.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton92.GradientButton = True
        Me.UiButton92.HideClickedBg = False
        Me.UiButton92.HideNormalBg = False
        Me.UiButton92.Location = New System.Drawing.Point(50, 5)
        Me.UiButton92.Name = "UiButton92"
        Me.UiButton92.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton92.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton92.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton92.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton92.Size = New System.Drawing.Size(19, 19)
        Me.UiButton92.TabIndex = 91
        Me.UiButton92.Text = "Ne"
        Me.UiButton92.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton92.TextPadding = 5
        Me.UiButton92.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton92.Transparent = True
        Me.UiButton92.VirtualBufferRendered = False
        '
        'UiButton93
        '
        Me.UiButton93.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton93.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton93.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton93.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton93.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton93.CornerRadius = 2
        Me.UiButton93.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton93.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton93.GradientButton = True
        Me.UiButton93.HideClickedBg = False
        Me.UiButton93.HideNormalBg = False
        Me.UiButton93.Location = New System.Drawing.Point(30, 5)
        Me.UiButton93.Name = "UiButton93"
        Me.UiButton93.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton93.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton93.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton93.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiButton93.Size = New System.Drawing.Size(19, 19)
        Me.UiButton93.TabIndex = 92
        Me.UiButton93.Text = "He"
        Me.UiButton93.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton93.TextPadding = 5
        Me.UiButton93.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton93.Transparent = True
        Me.UiButton93.VirtualBufferRendered = False
        '
        'UiButton94
        '
        Me.UiButton94.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton94.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton94.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton94.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton94.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton94.CornerRadius = 2
        Me.UiButton94.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton94.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton94.GradientButton = True
        Me.UiButton94.HideClickedBg = False
        Me.UiButton94.HideNormalBg = False
        Me.UiButton94.Location = New System.Drawing.Point(177, 285)
        Me.UiButton94.Name = "UiButton94"
        Me.UiButton94.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton94.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton94.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton94.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton94.Size = New System.Drawing.Size(19, 19)
        Me.UiButton94.TabIndex = 93
        Me.UiButton94.Text = "La"
        Me.UiButton94.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton94.TextPadding = 5
        Me.UiButton94.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton94.Transparent = True
        Me.UiButton94.VirtualBufferRendered = False
        '
        'UiButton95
        '
        Me.UiButton95.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton95.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton95.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton95.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton95.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton95.CornerRadius = 2
        Me.UiButton95.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton95.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton95.GradientButton = True
        Me.UiButton95.HideClickedBg = False
        Me.UiButton95.HideNormalBg = False
        Me.UiButton95.Location = New System.Drawing.Point(177, 265)
        Me.UiButton95.Name = "UiButton95"
        Me.UiButton95.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton95.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton95.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton95.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton95.Size = New System.Drawing.Size(19, 19)
        Me.UiButton95.TabIndex = 94
        Me.UiButton95.Text = "Ce"
        Me.UiButton95.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton95.TextPadding = 5
        Me.UiButton95.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton95.Transparent = True
        Me.UiButton95.VirtualBufferRendered = False
        '
        'UiButton96
        '
        Me.UiButton96.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton96.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton96.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton96.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton96.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton96.CornerRadius = 2
        Me.UiButton96.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton96.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton96.GradientButton = True
        Me.UiButton96.HideClickedBg = False
        Me.UiButton96.HideNormalBg = False
        Me.UiButton96.Location = New System.Drawing.Point(177, 245)
        Me.UiButton96.Name = "UiButton96"
        Me.UiButton96.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton96.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton96.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton96.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton96.Size = New System.Drawing.Size(19, 19)
        Me.UiButton96.TabIndex = 95
        Me.UiButton96.Text = "Pr"
        Me.UiButton96.TextHorizontalAlignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.UiButton96.TextPadding = 5
        Me.UiButton96.TextVerticalAlignment = SlideUI.VerticalAlignment.Middle
        Me.UiButton96.Transparent = True
        Me.UiButton96.VirtualBufferRendered = False
        '
        'UiButton97
        '
        Me.UiButton97.ClickedBorderColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(47, Byte), Integer))
        Me.UiButton97.ClickedEndColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.UiButton97.ClickedForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.UiButton97.ClickedStartColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer), CType(CType(74, Byte), Integer))
        Me.UiButton97.ColorScheme = SlideUI.UIColorSchemesCustom.MinimalBlackBluePurple
        Me.UiButton97.CornerRadius = 2
        Me.UiButton97.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UiButton97.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.UiButton97.GradientButton = True
        Me.UiButton97.HideClickedBg = False
        Me.UiButton97.HideNormalBg = False
        Me.UiButton97.Location = New System.Drawing.Point(177, 225)
        Me.UiButton97.Name = "UiButton97"
        Me.UiButton97.NormalBorderColor = System.Drawing.Color.Transparent
        Me.UiButton97.NormalEndColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.UiButton97.NormalForeColor = System.Drawing.Color.Black
        Me.UiButton97.NormalStartColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UiButton97.Size = New System.Drawing.Size(19, 19)
        Me.UiButton97.TabIndex = 96
        Me.UiButton97.Text = "Nd"

    End Sub

End Class
