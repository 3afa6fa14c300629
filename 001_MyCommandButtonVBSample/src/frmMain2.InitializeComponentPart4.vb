Partial Class frmMain2
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain2))
        '
        'MyCommandButtonNET71
        '
        Me.MyCommandButtonNET71.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET71.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET71.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET71.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET71.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET71.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET71.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET71.Image = CType(resources.GetObject("MyCommandButtonNET71.Image"), System.Drawing.Image)
        Me.MyCommandButtonNET71.ImageDisabled = Nothing
        Me.MyCommandButtonNET71.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET71.ImageDown = Nothing
        Me.MyCommandButtonNET71.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET71.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET71.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET71.ImageFocus = Nothing
        Me.MyCommandButtonNET71.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET71.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET71.ImageOver = Nothing
        Me.MyCommandButtonNET71.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET71.Location = New System.Drawing.Point(421, 337)
        Me.MyCommandButtonNET71.Name = "MyCommandButtonNET71"
        Me.MyCommandButtonNET71.ShowFocus = False
        Me.MyCommandButtonNET71.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET71.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET71.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET71.TabIndex = 44
        Me.MyCommandButtonNET71.Text = "Shaped"
        Me.MyCommandButtonNET71.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET71.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET71.TextEffectSize = 1
        Me.MyCommandButtonNET71.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET71.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET71.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET71.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET71.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET71.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET71.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET72
        '
        Me.MyCommandButtonNET72.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Flat
        Me.MyCommandButtonNET72.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearancePaint
        Me.MyCommandButtonNET72.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET72.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET72.BackColorDisabled = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET72.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(155, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.MyCommandButtonNET72.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.MyCommandButtonNET72.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.MyCommandButtonNET72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET72.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(127, Byte), Integer))
        Me.MyCommandButtonNET72.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnDrawFocus
        Me.MyCommandButtonNET72.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET72.Depth = CType(2, Short)
        Me.MyCommandButtonNET72.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnDrawDown
        Me.MyCommandButtonNET72.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET72.DropDownPicture = Nothing
        Me.MyCommandButtonNET72.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET72.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET72.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET72.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET72.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET72.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET72.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET72.Image = Nothing
        Me.MyCommandButtonNET72.ImageDisabled = Nothing
        Me.MyCommandButtonNET72.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET72.ImageDown = Nothing
        Me.MyCommandButtonNET72.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET72.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET72.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET72.ImageFocus = Nothing
        Me.MyCommandButtonNET72.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET72.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET72.ImageOver = Nothing
        Me.MyCommandButtonNET72.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET72.Location = New System.Drawing.Point(421, 283)
        Me.MyCommandButtonNET72.Name = "MyCommandButtonNET72"
        Me.MyCommandButtonNET72.Size = New System.Drawing.Size(116, 38)
        Me.MyCommandButtonNET72.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET72.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET72.TabIndex = 43
        Me.MyCommandButtonNET72.Text = "Flat button"
        Me.MyCommandButtonNET72.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET72.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET72.TextEffectSize = 1
        Me.MyCommandButtonNET72.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET72.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET72.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET72.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET72.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET72.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET72.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET73
        '
        Me.MyCommandButtonNET73.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Metro
        Me.MyCommandButtonNET73.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearancePaint
        Me.MyCommandButtonNET73.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemesOffice2007Olive
        Me.MyCommandButtonNET73.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.MyCommandButtonNET73.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.MyCommandButtonNET73.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(185, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.MyCommandButtonNET73.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.MyCommandButtonNET73.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.MyCommandButtonNET73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET73.BorderColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.MyCommandButtonNET73.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET73.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET73.Depth = CType(2, Short)
        Me.MyCommandButtonNET73.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET73.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET73.DropDownPicture = Nothing
        Me.MyCommandButtonNET73.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET73.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET73.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET73.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET73.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET73.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET73.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET73.Image = Nothing
        Me.MyCommandButtonNET73.ImageDisabled = Nothing
        Me.MyCommandButtonNET73.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET73.ImageDown = Nothing
        Me.MyCommandButtonNET73.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET73.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET73.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET73.ImageFocus = Nothing
        Me.MyCommandButtonNET73.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET73.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET73.ImageOver = Nothing
        Me.MyCommandButtonNET73.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET73.Location = New System.Drawing.Point(144, 290)
        Me.MyCommandButtonNET73.Name = "MyCommandButtonNET73"
        Me.MyCommandButtonNET73.ShowFocus = False
        Me.MyCommandButtonNET73.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET73.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET73.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET73.TabIndex = 36
        Me.MyCommandButtonNET73.Text = "Google Olive"
        Me.MyCommandButtonNET73.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emEffectGlow
        Me.MyCommandButtonNET73.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET73.TextEffectSize = 5
        Me.MyCommandButtonNET73.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET73.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET73.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET73.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET73.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET73.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET73.ToolTipText = "We set the glow text effect and set the Drop down mode"
        Me.MyCommandButtonNET73.ToolTipTitle = "Google button"
        Me.MyCommandButtonNET73.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET74
        '
        Me.MyCommandButtonNET74.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Metro
        Me.MyCommandButtonNET74.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearanceThemes
        Me.MyCommandButtonNET74.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemesOffice2007Blue
        Me.MyCommandButtonNET74.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.MyCommandButtonNET74.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.MyCommandButtonNET74.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.MyCommandButtonNET74.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.MyCommandButtonNET74.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.MyCommandButtonNET74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET74.BorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.MyCommandButtonNET74.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET74.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET74.Depth = CType(2, Short)
        Me.MyCommandButtonNET74.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET74.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET74.DropDownPicture = Nothing
        Me.MyCommandButtonNET74.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET74.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET74.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET74.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET74.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET74.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET74.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET74.Image = Nothing
        Me.MyCommandButtonNET74.ImageDisabled = Nothing
        Me.MyCommandButtonNET74.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET74.ImageDown = Nothing
        Me.MyCommandButtonNET74.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET74.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET74.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET74.ImageFocus = Nothing
        Me.MyCommandButtonNET74.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET74.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET74.ImageOver = Nothing
        Me.MyCommandButtonNET74.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET74.Location = New System.Drawing.Point(13, 290)
        Me.MyCommandButtonNET74.Name = "MyCommandButtonNET74"
        Me.MyCommandButtonNET74.ShowFocus = False
        Me.MyCommandButtonNET74.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET74.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET74.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET74.TabIndex = 35
        Me.MyCommandButtonNET74.Text = "Google"
        Me.MyCommandButtonNET74.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET74.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET74.TextEffectSize = 1
        Me.MyCommandButtonNET74.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET74.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET74.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET74.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET74.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET74.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET74.ToolTipText = "Button that we can find in Chrome, Picassa,..."
        Me.MyCommandButtonNET74.ToolTipTitle = "Google button"
        Me.MyCommandButtonNET74.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET75
        '
        Me.MyCommandButtonNET75.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Metro_BlackAndWhite
        Me.MyCommandButtonNET75.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearancePaint
        Me.MyCommandButtonNET75.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemesOffice2007Blue
        Me.MyCommandButtonNET75.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButtonNET75.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButtonNET75.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButtonNET75.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButtonNET75.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButtonNET75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET75.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.MyCommandButtonNET75.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET75.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET75.Depth = CType(2, Short)
        Me.MyCommandButtonNET75.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnDrawDown
        Me.MyCommandButtonNET75.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET75.DropDownPicture = Nothing
        Me.MyCommandButtonNET75.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET75.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET75.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET75.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET75.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET75.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET75.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET75.Image = Nothing
        Me.MyCommandButtonNET75.ImageDisabled = Nothing
        Me.MyCommandButtonNET75.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET75.ImageDown = Nothing
        Me.MyCommandButtonNET75.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET75.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET75.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET75.ImageFocus = Nothing
        Me.MyCommandButtonNET75.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET75.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET75.ImageOver = Nothing
        Me.MyCommandButtonNET75.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET75.Location = New System.Drawing.Point(144, 388)
        Me.MyCommandButtonNET75.Name = "MyCommandButtonNET75"
        Me.MyCommandButtonNET75.ShowFocus = False
        Me.MyCommandButtonNET75.Size = New System.Drawing.Size(115, 27)
        Me.MyCommandButtonNET75.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET75.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET75.TabIndex = 28
        Me.MyCommandButtonNET75.Text = "Fashion"
        Me.MyCommandButtonNET75.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emEffect3D_L2
        Me.MyCommandButtonNET75.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET75.TextEffectSize = 1.5!
        Me.MyCommandButtonNET75.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET75.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET75.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET75.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET75.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET75.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET75.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(9, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(588, 30)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Even Google && Apple buttons..."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlAppearanceV2
        '
        Me.pnlAppearanceV2.BackColor = System.Drawing.Color.White
        Me.pnlAppearanceV2.Controls.Add(Me.Panel3)
        Me.pnlAppearanceV2.Controls.Add(Me.Panel2)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET28)
        Me.pnlAppearanceV2.Controls.Add(Me.cmdOutlook4)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET26)
        Me.pnlAppearanceV2.Controls.Add(Me.cmdOutlook2)
        Me.pnlAppearanceV2.Controls.Add(Me.cmdOutlook3)
        Me.pnlAppearanceV2.Controls.Add(Me.cmdOutlook1)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET22)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET23)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET24)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET25)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET21)
        Me.pnlAppearanceV2.Controls.Add(Me.MyCommandButtonNET7)
        Me.pnlAppearanceV2.Controls.Add(Me.Label1)
        Me.pnlAppearanceV2.Controls.Add(Me.Label2)
        Me.pnlAppearanceV2.Location = New System.Drawing.Point(172, 0)
        Me.pnlAppearanceV2.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlAppearanceV2.Name = "pnlAppearanceV2"
        Me.pnlAppearanceV2.Size = New System.Drawing.Size(609, 455)
        Me.pnlAppearanceV2.TabIndex = 74
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.fond_office2010
        Me.Panel3.Controls.Add(Me.MyCommandButtonNET11)
        Me.Panel3.Controls.Add(Me.MyCommandButtonNET10)
        Me.Panel3.Controls.Add(Me.MyCommandButtonNET9)
        Me.Panel3.Controls.Add(Me.MyCommandButtonNET6)
        Me.Panel3.Location = New System.Drawing.Point(13, 163)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(587, 86)
        Me.Panel3.TabIndex = 104
        '
        'MyCommandButtonNET11
        '
        Me.MyCommandButtonNET11.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office2013
        Me.MyCommandButtonNET11.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearanceThemes
        Me.MyCommandButtonNET11.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET11.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET11.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET11.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MyCommandButtonNET11.BackColorFocus = System.Drawing.Color.Silver
        Me.MyCommandButtonNET11.BackColorOver = System.Drawing.Color.Silver
        Me.MyCommandButtonNET11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET11.BorderColor = System.Drawing.Color.Gray
        Me.MyCommandButtonNET11.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET11.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET11.Depth = CType(2, Short)
        Me.MyCommandButtonNET11.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnDrawDown
        Me.MyCommandButtonNET11.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET11.DropDownPicture = Nothing
        Me.MyCommandButtonNET11.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET11.ForeColor = System.Drawing.Color.White
        Me.MyCommandButtonNET11.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButtonNET11.ForeColorDown = System.Drawing.Color.Silver
        Me.MyCommandButtonNET11.ForeColorFocus = System.Drawing.Color.Silver
        Me.MyCommandButtonNET11.ForeColorOver = System.Drawing.SystemColors.ActiveCaption
        Me.MyCommandButtonNET11.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET11.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET11.Image = Nothing
        Me.MyCommandButtonNET11.ImageDisabled = Nothing
        Me.MyCommandButtonNET11.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET11.ImageDown = Nothing
        Me.MyCommandButtonNET11.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET11.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET11.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET11.ImageFocus = Nothing
        Me.MyCommandButtonNET11.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET11.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET11.ImageOver = Nothing
        Me.MyCommandButtonNET11.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET11.Location = New System.Drawing.Point(455, 9)
        Me.MyCommandButtonNET11.Name = "MyCommandButtonNET11"
        Me.MyCommandButtonNET11.ShowFocus = False
        Me.MyCommandButtonNET11.Size = New System.Drawing.Size(115, 65)
        Me.MyCommandButtonNET11.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET11.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET11.TabIndex = 3
        Me.MyCommandButtonNET11.Text = "Customized"
        Me.MyCommandButtonNET11.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emEffectGlow
        Me.MyCommandButtonNET11.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET11.TextEffectSize = 8
        Me.MyCommandButtonNET11.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET11.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET11.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET11.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET11.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET11.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET11.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET10
        '
        Me.MyCommandButtonNET10.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office2013
        Me.MyCommandButtonNET10.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearancePaint
        Me.MyCommandButtonNET10.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET10.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET10.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET10.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButtonNET10.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.MyCommandButtonNET10.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.MyCommandButtonNET10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButtonNET10.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET10.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET10.Depth = CType(2, Short)
        Me.MyCommandButtonNET10.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET10.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET10.DropDownPicture = Nothing
        Me.MyCommandButtonNET10.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET10.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButtonNET10.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET10.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET10.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET10.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET10.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET10.Image = CType(resources.GetObject("MyCommandButtonNET10.Image"), System.Drawing.Image)
        Me.MyCommandButtonNET10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MyCommandButtonNET10.ImageDisabled = Nothing
        Me.MyCommandButtonNET10.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET10.ImageDown = Nothing
        Me.MyCommandButtonNET10.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET10.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET10.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET10.ImageFocus = Nothing
        Me.MyCommandButtonNET10.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET10.ImageOffset = New System.Drawing.Point(0, 2)
        Me.MyCommandButtonNET10.ImageOver = Nothing
        Me.MyCommandButtonNET10.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET10.Location = New System.Drawing.Point(308, 9)
        Me.MyCommandButtonNET10.Name = "MyCommandButtonNET10"
        Me.MyCommandButtonNET10.ShowFocus = False
        Me.MyCommandButtonNET10.Size = New System.Drawing.Size(115, 65)
        Me.MyCommandButtonNET10.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET10.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET10.TabIndex = 2
        Me.MyCommandButtonNET10.Text = "Drop down"
        Me.MyCommandButtonNET10.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET10.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET10.TextEffectSize = 1
        Me.MyCommandButtonNET10.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET10.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET10.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MyCommandButtonNET10.TextOffset = New System.Drawing.Point(0, -2)
        Me.MyCommandButtonNET10.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET10.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET10.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET9
        '
        Me.MyCommandButtonNET9.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office2013
        Me.MyCommandButtonNET9.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearanceThemes_BlackAndWhite
        Me.MyCommandButtonNET9.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET9.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET9.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET9.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButtonNET9.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.MyCommandButtonNET9.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.MyCommandButtonNET9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET9.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButtonNET9.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET9.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET9.Depth = CType(2, Short)
        Me.MyCommandButtonNET9.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET9.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET9.DropDownPicture = Nothing
        Me.MyCommandButtonNET9.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET9.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButtonNET9.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET9.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET9.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET9.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET9.Image = My.Resources.Resources._258
        Me.MyCommandButtonNET9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MyCommandButtonNET9.ImageDisabled = Nothing
        Me.MyCommandButtonNET9.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET9.ImageDown = Nothing
        Me.MyCommandButtonNET9.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET9.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET9.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET9.ImageFocus = Nothing
        Me.MyCommandButtonNET9.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET9.ImageOffset = New System.Drawing.Point(0, 3)
        Me.MyCommandButtonNET9.ImageOver = Nothing
        Me.MyCommandButtonNET9.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET9.Location = New System.Drawing.Point(166, 9)
        Me.MyCommandButtonNET9.Name = "MyCommandButtonNET9"
        Me.MyCommandButtonNET9.ShowFocus = False
        Me.MyCommandButtonNET9.Size = New System.Drawing.Size(115, 65)
        Me.MyCommandButtonNET9.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET9.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET9.TabIndex = 1
        Me.MyCommandButtonNET9.Text = "Toggle mode"
        Me.MyCommandButtonNET9.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET9.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET9.TextEffectSize = 1
        Me.MyCommandButtonNET9.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET9.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET9.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MyCommandButtonNET9.TextOffset = New System.Drawing.Point(0, -5)
        Me.MyCommandButtonNET9.ToggleValue = True
        Me.MyCommandButtonNET9.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET9.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET9.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET6
        '
        Me.MyCommandButtonNET6.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office2013
        Me.MyCommandButtonNET6.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearanceThemes
        Me.MyCommandButtonNET6.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET6.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET6.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButtonNET6.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButtonNET6.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.MyCommandButtonNET6.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.MyCommandButtonNET6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButtonNET6.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET6.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET6.Depth = CType(2, Short)
        Me.MyCommandButtonNET6.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET6.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET6.DropDownPicture = Nothing
        Me.MyCommandButtonNET6.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET6.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButtonNET6.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET6.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET6.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET6.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET6.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET6.Image = My.Resources.Resources._269
        Me.MyCommandButtonNET6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET6.ImageDisabled = Nothing
        Me.MyCommandButtonNET6.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET6.ImageDown = Nothing
        Me.MyCommandButtonNET6.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET6.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET6.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET6.ImageFocus = Nothing
        Me.MyCommandButtonNET6.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET6.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET6.ImageOver = Nothing
        Me.MyCommandButtonNET6.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET6.Location = New System.Drawing.Point(12, 9)
        Me.MyCommandButtonNET6.Name = "MyCommandButtonNET6"
        Me.MyCommandButtonNET6.ShowFocus = False
        Me.MyCommandButtonNET6.Size = New System.Drawing.Size(115, 65)
        Me.MyCommandButtonNET6.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET6.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET6.TabIndex = 0
        Me.MyCommandButtonNET6.Text = "Office 2010 Menu"
        Me.MyCommandButtonNET6.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET6.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET6.TextEffectSize = 1
        Me.MyCommandButtonNET6.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET6.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET6.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MyCommandButtonNET6.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET6.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET6.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET6.ToolTipText = "Create modern menu"
        Me.MyCommandButtonNET6.ToolTipTitle = "Menu button"
        Me.MyCommandButtonNET6.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Green
        Me.Panel2.Controls.Add(Me.MyCommandButtonNET4)
        Me.Panel2.Controls.Add(Me.MyCommandButtonNET3)
        Me.Panel2.Controls.Add(Me.MyCommandButtonNET2)
        Me.Panel2.Controls.Add(Me.MyCommandButtonNET1)
        Me.Panel2.Location = New System.Drawing.Point(13, 51)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(587, 50)
        Me.Panel2.TabIndex = 103
        '
        'MyCommandButtonNET4
        '
        Me.MyCommandButtonNET4.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.AeroSquare_Square
        Me.MyCommandButtonNET4.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearanceThemes
        Me.MyCommandButtonNET4.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET4.BackColor = System.Drawing.Color.Transparent
        Me.MyCommandButtonNET4.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MyCommandButtonNET4.BackColorDown = System.Drawing.Color.White
        Me.MyCommandButtonNET4.BackColorFocus = System.Drawing.Color.Gray
        Me.MyCommandButtonNET4.BackColorOver = System.Drawing.Color.Gray
        Me.MyCommandButtonNET4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET4.BorderColor = System.Drawing.Color.White
        Me.MyCommandButtonNET4.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET4.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET4.Depth = CType(2, Short)
        Me.MyCommandButtonNET4.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET4.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET4.DropDownPicture = Nothing
        Me.MyCommandButtonNET4.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MyCommandButtonNET4.ForeColor = System.Drawing.Color.White
        Me.MyCommandButtonNET4.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET4.ForeColorDown = System.Drawing.Color.Black
        Me.MyCommandButtonNET4.ForeColorFocus = System.Drawing.Color.White
        Me.MyCommandButtonNET4.ForeColorOver = System.Drawing.Color.White
        Me.MyCommandButtonNET4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET4.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET4.Image = My.Resources.Resources.cam
        Me.MyCommandButtonNET4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET4.ImageDisabled = Nothing
        Me.MyCommandButtonNET4.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET4.ImageDown = Nothing
        Me.MyCommandButtonNET4.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET4.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET4.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET4.ImageFocus = Nothing
        Me.MyCommandButtonNET4.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET4.ImageOffset = New System.Drawing.Point(3, 2)
        Me.MyCommandButtonNET4.ImageOver = Nothing
        Me.MyCommandButtonNET4.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET4.Location = New System.Drawing.Point(452, 11)
        Me.MyCommandButtonNET4.Name = "MyCommandButtonNET4"
        Me.MyCommandButtonNET4.ShowFocus = False
        Me.MyCommandButtonNET4.Size = New System.Drawing.Size(118, 27)
        Me.MyCommandButtonNET4.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET4.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emSoundTypeKey
        Me.MyCommandButtonNET4.TabIndex = 3
        Me.MyCommandButtonNET4.Text = "Customize"
        Me.MyCommandButtonNET4.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET4.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET4.TextEffectSize = 1
        Me.MyCommandButtonNET4.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET4.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET4.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MyCommandButtonNET4.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET4.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Office
        Me.MyCommandButtonNET4.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET3
        '
        Me.MyCommandButtonNET3.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.AeroSquare_Square
        Me.MyCommandButtonNET3.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emAppearancePaint
        Me.MyCommandButtonNET3.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emThemeDefault
        Me.MyCommandButtonNET3.BackColor = System.Drawing.Color.Transparent
        Me.MyCommandButtonNET3.BackColorDisabled = System.Drawing.Color.Transparent
        Me.MyCommandButtonNET3.BackColorDown = System.Drawing.Color.White
        Me.MyCommandButtonNET3.BackColorFocus = System.Drawing.Color.Gray
        Me.MyCommandButtonNET3.BackColorOver = System.Drawing.Color.Gray
        Me.MyCommandButtonNET3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET3.BorderColor = System.Drawing.Color.White
        Me.MyCommandButtonNET3.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnClick
        Me.MyCommandButtonNET3.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emThemeXpFix
        Me.MyCommandButtonNET3.Depth = CType(2, Short)
        Me.MyCommandButtonNET3.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET3.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emPaintShadow3D
        Me.MyCommandButtonNET3.DropDownPicture = Nothing
        Me.MyCommandButtonNET3.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MyCommandButtonNET3.ForeColor = System.Drawing.Color.White
        Me.MyCommandButtonNET3.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET3.ForeColorDown = System.Drawing.Color.Black
        Me.MyCommandButtonNET3.ForeColorFocus = System.Drawing.Color.White
        Me.MyCommandButtonNET3.ForeColorOver = System.Drawing.Color.White
        Me.MyCommandButtonNET3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET3.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emBlackAndWhite
        Me.MyCommandButtonNET3.Image = Nothing
        Me.MyCommandButtonNET3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET3.ImageDisabled = Nothing
        Me.MyCommandButtonNET3.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET3.ImageDown = Nothing
        Me.MyCommandButtonNET3.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET3.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None
        Me.MyCommandButtonNET3.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emEventOnMouseDown
        Me.MyCommandButtonNET3.ImageFocus = Nothing
        Me.MyCommandButtonNET3.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.None
        Me.MyCommandButtonNET3.ImageOffset = New System.Drawing.Point(0, 0)
    End Sub

End Class
