Partial Class frmMain2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain2))
        Me.cmdMenu_Main.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdMenu_Main.ImageDisabled = Nothing
        Me.cmdMenu_Main.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.cmdMenu_Main.ImageDown = Nothing
        Me.cmdMenu_Main.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.cmdMenu_Main.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.cmdMenu_Main.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.cmdMenu_Main.ImageFocus = Nothing
        Me.cmdMenu_Main.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.cmdMenu_Main.ImageOffset = New System.Drawing.Point(0, 0)
        Me.cmdMenu_Main.ImageOver = Nothing
        Me.cmdMenu_Main.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.cmdMenu_Main.Location = New System.Drawing.Point(-3, 52)
        Me.cmdMenu_Main.Margin = New System.Windows.Forms.Padding(0)
        Me.cmdMenu_Main.Name = "cmdMenu_Main"
        Me.cmdMenu_Main.ShowFocus = False
        Me.cmdMenu_Main.Size = New System.Drawing.Size(172, 37)
        Me.cmdMenu_Main.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.cmdMenu_Main.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.cmdMenu_Main.TabIndex = 28
        Me.cmdMenu_Main.Text = "Main"
        Me.cmdMenu_Main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdMenu_Main.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Custom
        Me.cmdMenu_Main.TextEffectColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdMenu_Main.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.cmdMenu_Main.TextEffectSize = 2.0!
        Me.cmdMenu_Main.TextFadeCycle = CType(-1, Short)
        Me.cmdMenu_Main.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.cmdMenu_Main.TextFadeSpeed = CType(10, Short)
        Me.cmdMenu_Main.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdMenu_Main.TextOffset = New System.Drawing.Point(5, 0)
        Me.cmdMenu_Main.ToggleValue = True
        Me.cmdMenu_Main.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.cmdMenu_Main.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.cmdMenu_Main.UseVisualStyleBackColor = False
        '
        'pnlAppearanceV1
        '
        Me.pnlAppearanceV1.BackColor = System.Drawing.Color.White
        Me.pnlAppearanceV1.Controls.Add(Me.Label3)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET50)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET51)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET52)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET53)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET54)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET55)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET56)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET57)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET58)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET59)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET60)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET61)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET62)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET63)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET64)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET65)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET66)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET67)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET68)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET69)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET70)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET71)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET72)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET73)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET74)
        Me.pnlAppearanceV1.Controls.Add(Me.MyCommandButtonNET75)
        Me.pnlAppearanceV1.Controls.Add(Me.Label5)
        Me.pnlAppearanceV1.Location = New System.Drawing.Point(172, 0)
        Me.pnlAppearanceV1.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlAppearanceV1.Name = "pnlAppearanceV1"
        Me.pnlAppearanceV1.Size = New System.Drawing.Size(609, 455)
        Me.pnlAppearanceV1.TabIndex = 73
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(9, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(553, 30)
        Me.Label3.TabIndex = 83
        Me.Label3.Text = "Get ALL Windows styles on all Windows version"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MyCommandButtonNET50
        '
        Me.MyCommandButtonNET50.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Standard
        Me.MyCommandButtonNET50.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.[Class]
        Me.MyCommandButtonNET50.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Classic
        Me.MyCommandButtonNET50.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET50.BackColorDisabled = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET50.BackColorDown = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET50.BackColorFocus = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET50.BackColorOver = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET50.BorderColor = System.Drawing.Color.Black
        Me.MyCommandButtonNET50.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET50.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET50.Depth = CType(2, Short)
        Me.MyCommandButtonNET50.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOver
        Me.MyCommandButtonNET50.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET50.DropDownPicture = Nothing
        Me.MyCommandButtonNET50.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET50.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET50.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET50.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET50.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET50.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET50.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET50.Image = Nothing
        Me.MyCommandButtonNET50.ImageDisabled = Nothing
        Me.MyCommandButtonNET50.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET50.ImageDown = Nothing
        Me.MyCommandButtonNET50.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET50.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET50.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET50.ImageFocus = Nothing
        Me.MyCommandButtonNET50.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET50.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET50.ImageOver = Nothing
        Me.MyCommandButtonNET50.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET50.Location = New System.Drawing.Point(422, 388)
        Me.MyCommandButtonNET50.Name = "MyCommandButtonNET50"
        Me.MyCommandButtonNET50.Size = New System.Drawing.Size(115, 27)
        Me.MyCommandButtonNET50.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET50.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET50.TabIndex = 68
        Me.MyCommandButtonNET50.Text = "Standard 3D"
        Me.MyCommandButtonNET50.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET50.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET50.TextEffectSize = 1.0!
        Me.MyCommandButtonNET50.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET50.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET50.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET50.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET50.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET50.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET50.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET51
        '
        Me.MyCommandButtonNET51.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Radio
        Me.MyCommandButtonNET51.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET51.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Classic
        Me.MyCommandButtonNET51.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET51.BackColorDisabled = System.Drawing.SystemColors.ButtonFace
        Me.MyCommandButtonNET51.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(218, Byte), Integer))
        Me.MyCommandButtonNET51.BackColorFocus = System.Drawing.Color.White
        Me.MyCommandButtonNET51.BackColorOver = System.Drawing.Color.White
        Me.MyCommandButtonNET51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET51.BorderColor = System.Drawing.Color.FromArgb(CType(CType(206, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(195, Byte), Integer))
        Me.MyCommandButtonNET51.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseDown
        Me.MyCommandButtonNET51.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET51.Depth = CType(2, Short)
        Me.MyCommandButtonNET51.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOver
        Me.MyCommandButtonNET51.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET51.DropDownPicture = Nothing
        Me.MyCommandButtonNET51.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET51.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET51.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET51.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET51.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET51.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET51.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET51.Image = Nothing
        Me.MyCommandButtonNET51.ImageDisabled = Nothing
        Me.MyCommandButtonNET51.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET51.ImageDown = Nothing
        Me.MyCommandButtonNET51.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET51.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET51.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET51.ImageFocus = Nothing
        Me.MyCommandButtonNET51.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET51.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET51.ImageOver = Nothing
        Me.MyCommandButtonNET51.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET51.Location = New System.Drawing.Point(421, 219)
        Me.MyCommandButtonNET51.Name = "MyCommandButtonNET51"
        Me.MyCommandButtonNET51.ShowFocus = False
        Me.MyCommandButtonNET51.Size = New System.Drawing.Size(115, 58)
        Me.MyCommandButtonNET51.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET51.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET51.TabIndex = 67
        Me.MyCommandButtonNET51.Text = "Explorer XP"
        Me.MyCommandButtonNET51.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET51.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET51.TextEffectSize = 1.0!
        Me.MyCommandButtonNET51.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET51.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET51.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET51.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET51.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET51.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET51.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET52
        '
        Me.MyCommandButtonNET52.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.[Option]
        Me.MyCommandButtonNET52.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET52.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Classic
        Me.MyCommandButtonNET52.BackColor = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MyCommandButtonNET52.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(129, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.MyCommandButtonNET52.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(78, Byte), Integer))
        Me.MyCommandButtonNET52.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.MyCommandButtonNET52.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.MyCommandButtonNET52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET52.BorderColor = System.Drawing.Color.Navy
        Me.MyCommandButtonNET52.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET52.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET52.Depth = CType(2, Short)
        Me.MyCommandButtonNET52.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET52.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET52.DropDownPicture = Nothing
        Me.MyCommandButtonNET52.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET52.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET52.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET52.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET52.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET52.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET52.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET52.Image = Nothing
        Me.MyCommandButtonNET52.ImageDisabled = Nothing
        Me.MyCommandButtonNET52.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET52.ImageDown = Nothing
        Me.MyCommandButtonNET52.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET52.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET52.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET52.ImageFocus = Nothing
        Me.MyCommandButtonNET52.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET52.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET52.ImageOver = Nothing
        Me.MyCommandButtonNET52.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET52.Location = New System.Drawing.Point(430, 128)
        Me.MyCommandButtonNET52.Name = "MyCommandButtonNET52"
        Me.MyCommandButtonNET52.ShowFocus = False
        Me.MyCommandButtonNET52.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET52.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET52.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET52.TabIndex = 66
        Me.MyCommandButtonNET52.Text = "Office 2003"
        Me.MyCommandButtonNET52.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET52.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET52.TextEffectSize = 1.0!
        Me.MyCommandButtonNET52.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET52.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET52.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET52.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET52.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET52.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET52.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET53
        '
        Me.MyCommandButtonNET53.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Menu
        Me.MyCommandButtonNET53.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET53.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2010_Custom
        Me.MyCommandButtonNET53.BackColor = System.Drawing.Color.White
        Me.MyCommandButtonNET53.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.MyCommandButtonNET53.BackColorDown = System.Drawing.Color.Gray
        Me.MyCommandButtonNET53.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MyCommandButtonNET53.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MyCommandButtonNET53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET53.BorderColor = System.Drawing.Color.Silver
        Me.MyCommandButtonNET53.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET53.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET53.Depth = CType(2, Short)
        Me.MyCommandButtonNET53.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET53.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET53.DropDownPicture = Nothing
        Me.MyCommandButtonNET53.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET53.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET53.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET53.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET53.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET53.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET53.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET53.Image = Nothing
        Me.MyCommandButtonNET53.ImageDisabled = Nothing
        Me.MyCommandButtonNET53.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET53.ImageDown = Nothing
        Me.MyCommandButtonNET53.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET53.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET53.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET53.ImageFocus = Nothing
        Me.MyCommandButtonNET53.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET53.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET53.ImageOver = Nothing
        Me.MyCommandButtonNET53.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET53.Location = New System.Drawing.Point(430, 84)
        Me.MyCommandButtonNET53.Name = "MyCommandButtonNET53"
        Me.MyCommandButtonNET53.ShowFocus = False
        Me.MyCommandButtonNET53.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET53.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET53.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET53.TabIndex = 65
        Me.MyCommandButtonNET53.Text = "Office custom"
        Me.MyCommandButtonNET53.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET53.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET53.TextEffectSize = 1.0!
        Me.MyCommandButtonNET53.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET53.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET53.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET53.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET53.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET53.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET53.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET54
        '
        Me.MyCommandButtonNET54.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Menu
        Me.MyCommandButtonNET54.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET54.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2010_Simple
        Me.MyCommandButtonNET54.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.MyCommandButtonNET54.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(245, Byte), Integer))
        Me.MyCommandButtonNET54.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(5, Byte), Integer))
        Me.MyCommandButtonNET54.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.MyCommandButtonNET54.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.MyCommandButtonNET54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(172, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.MyCommandButtonNET54.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET54.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET54.Depth = CType(2, Short)
        Me.MyCommandButtonNET54.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET54.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET54.DropDownPicture = Nothing
        Me.MyCommandButtonNET54.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET54.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET54.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET54.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET54.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET54.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET54.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET54.Image = CType(resources.GetObject("MyCommandButtonNET54.Image"), System.Drawing.Image)
        Me.MyCommandButtonNET54.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET54.ImageDisabled = Nothing
        Me.MyCommandButtonNET54.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET54.ImageDown = Nothing
        Me.MyCommandButtonNET54.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET54.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET54.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET54.ImageFocus = Nothing
        Me.MyCommandButtonNET54.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET54.ImageOffset = New System.Drawing.Point(3, 0)
        Me.MyCommandButtonNET54.ImageOver = Nothing
        Me.MyCommandButtonNET54.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET54.Location = New System.Drawing.Point(430, 51)
        Me.MyCommandButtonNET54.Name = "MyCommandButtonNET54"
        Me.MyCommandButtonNET54.ShowFocus = False
        Me.MyCommandButtonNET54.Size = New System.Drawing.Size(115, 27)
        Me.MyCommandButtonNET54.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET54.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET54.TabIndex = 64
        Me.MyCommandButtonNET54.Text = "Office 2007"
        Me.MyCommandButtonNET54.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET54.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET54.TextEffectSize = 1.0!
        Me.MyCommandButtonNET54.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET54.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET54.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET54.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET54.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET54.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET54.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET55
        '
        Me.MyCommandButtonNET55.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Custom2
        Me.MyCommandButtonNET55.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET55.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2010_Simple
        Me.MyCommandButtonNET55.BackColor = System.Drawing.Color.Red
        Me.MyCommandButtonNET55.BackColorDisabled = System.Drawing.Color.Silver
        Me.MyCommandButtonNET55.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyCommandButtonNET55.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButtonNET55.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButtonNET55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET55.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyCommandButtonNET55.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET55.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET55.Depth = CType(2, Short)
        Me.MyCommandButtonNET55.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET55.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET55.DropDownPicture = Nothing
        Me.MyCommandButtonNET55.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET55.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET55.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET55.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET55.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET55.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET55.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET55.Image = Nothing
        Me.MyCommandButtonNET55.ImageDisabled = Nothing
        Me.MyCommandButtonNET55.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET55.ImageDown = Nothing
        Me.MyCommandButtonNET55.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET55.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET55.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET55.ImageFocus = Nothing
        Me.MyCommandButtonNET55.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET55.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET55.ImageOver = Nothing
        Me.MyCommandButtonNET55.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET55.Location = New System.Drawing.Point(275, 238)
        Me.MyCommandButtonNET55.Name = "MyCommandButtonNET55"
        Me.MyCommandButtonNET55.ShowFocus = False
        Me.MyCommandButtonNET55.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET55.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET55.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET55.TabIndex = 63
        Me.MyCommandButtonNET55.Text = "Custom theme"
        Me.MyCommandButtonNET55.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Custom
        Me.MyCommandButtonNET55.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET55.TextEffectSize = 1.5!
        Me.MyCommandButtonNET55.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET55.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET55.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET55.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET55.TextRotationAngle = 11
        Me.MyCommandButtonNET55.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET55.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET55.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET56
        '
        Me.MyCommandButtonNET56.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Custom2
        Me.MyCommandButtonNET56.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.[Class]
        Me.MyCommandButtonNET56.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2010_Custom
        Me.MyCommandButtonNET56.BackColor = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.MyCommandButtonNET56.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(143, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(105, Byte), Integer))
        Me.MyCommandButtonNET56.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.MyCommandButtonNET56.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.MyCommandButtonNET56.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(178, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.MyCommandButtonNET56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET56.BorderColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.MyCommandButtonNET56.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET56.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET56.Depth = CType(2, Short)
        Me.MyCommandButtonNET56.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET56.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET56.DropDownPicture = Nothing
        Me.MyCommandButtonNET56.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET56.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET56.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET56.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET56.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET56.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET56.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET56.Image = CType(resources.GetObject("MyCommandButtonNET56.Image"), System.Drawing.Image)
        Me.MyCommandButtonNET56.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET56.ImageDisabled = Nothing
        Me.MyCommandButtonNET56.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET56.ImageDown = CType(resources.GetObject("MyCommandButtonNET56.ImageDown"), System.Drawing.Image)
        Me.MyCommandButtonNET56.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Highlight
        Me.MyCommandButtonNET56.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET56.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET56.ImageFocus = CType(resources.GetObject("MyCommandButtonNET56.ImageFocus"), System.Drawing.Image)
        Me.MyCommandButtonNET56.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.GrayScale
        Me.MyCommandButtonNET56.ImageOffset = New System.Drawing.Point(3, 0)
        Me.MyCommandButtonNET56.ImageOver = CType(resources.GetObject("MyCommandButtonNET56.ImageOver"), System.Drawing.Image)
        Me.MyCommandButtonNET56.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.GrayScale
        Me.MyCommandButtonNET56.Location = New System.Drawing.Point(144, 239)
        Me.MyCommandButtonNET56.Name = "MyCommandButtonNET56"
        Me.MyCommandButtonNET56.ShowFocus = False
        Me.MyCommandButtonNET56.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET56.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET56.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET56.TabIndex = 62
        Me.MyCommandButtonNET56.Text = "Olive theme"
        Me.MyCommandButtonNET56.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Reflected
        Me.MyCommandButtonNET56.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET56.TextEffectSize = 1.0!
        Me.MyCommandButtonNET56.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET56.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET56.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET56.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MyCommandButtonNET56.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET56.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET56.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET56.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET57
        '
        Me.MyCommandButtonNET57.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Custom2
        Me.MyCommandButtonNET57.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET57.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2010_Simple
        Me.MyCommandButtonNET57.BackColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.MyCommandButtonNET57.BackColorDisabled = System.Drawing.Color.Silver
        Me.MyCommandButtonNET57.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.MyCommandButtonNET57.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.MyCommandButtonNET57.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(95, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(203, Byte), Integer))
        Me.MyCommandButtonNET57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET57.BorderColor = System.Drawing.Color.FromArgb(CType(CType(55, Byte), Integer), CType(CType(62, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.MyCommandButtonNET57.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET57.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET57.Depth = CType(2, Short)
        Me.MyCommandButtonNET57.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET57.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET57.DropDownPicture = Nothing
        Me.MyCommandButtonNET57.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET57.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET57.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET57.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET57.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET57.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET57.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET57.Image = CType(resources.GetObject("MyCommandButtonNET57.Image"), System.Drawing.Image)
        Me.MyCommandButtonNET57.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET57.ImageDisabled = Nothing
        Me.MyCommandButtonNET57.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET57.ImageDown = Nothing
        Me.MyCommandButtonNET57.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET57.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET57.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET57.ImageFocus = Nothing
        Me.MyCommandButtonNET57.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET57.ImageOffset = New System.Drawing.Point(3, 0)
        Me.MyCommandButtonNET57.ImageOver = Nothing
        Me.MyCommandButtonNET57.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET57.Location = New System.Drawing.Point(13, 244)
        Me.MyCommandButtonNET57.Name = "MyCommandButtonNET57"
        Me.MyCommandButtonNET57.ShowFocus = False
        Me.MyCommandButtonNET57.Size = New System.Drawing.Size(115, 27)
        Me.MyCommandButtonNET57.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET57.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET57.TabIndex = 61
        Me.MyCommandButtonNET57.Text = "Mac AQUA"
        Me.MyCommandButtonNET57.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET57.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET57.TextEffectSize = 1.0!
        Me.MyCommandButtonNET57.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET57.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET57.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET57.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET57.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET57.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET57.ToolTipText = "Nice aqua button that you can customize as you want"
        Me.MyCommandButtonNET57.ToolTipTitle = "Aqua button"
        Me.MyCommandButtonNET57.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET58
        '
        Me.MyCommandButtonNET58.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office2003
        Me.MyCommandButtonNET58.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.[Class]
        Me.MyCommandButtonNET58.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2003_Custom
        Me.MyCommandButtonNET58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButtonNET58.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.MyCommandButtonNET58.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MyCommandButtonNET58.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButtonNET58.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.MyCommandButtonNET58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET58.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyCommandButtonNET58.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET58.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET58.Depth = CType(2, Short)
        Me.MyCommandButtonNET58.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET58.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET58.DropDownPicture = Nothing
        Me.MyCommandButtonNET58.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET58.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET58.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET58.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET58.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET58.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET58.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET58.Image = Nothing
        Me.MyCommandButtonNET58.ImageDisabled = Nothing
        Me.MyCommandButtonNET58.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET58.ImageDown = Nothing
        Me.MyCommandButtonNET58.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET58.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET58.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET58.ImageFocus = Nothing
        Me.MyCommandButtonNET58.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET58.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET58.ImageOver = Nothing
        Me.MyCommandButtonNET58.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET58.Location = New System.Drawing.Point(153, 128)
        Me.MyCommandButtonNET58.Name = "MyCommandButtonNET58"
        Me.MyCommandButtonNET58.ShowFocus = False
        Me.MyCommandButtonNET58.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET58.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET58.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET58.TabIndex = 60
        Me.MyCommandButtonNET58.Text = "Custom theme"
        Me.MyCommandButtonNET58.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET58.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseDown
        Me.MyCommandButtonNET58.TextEffectSize = 1.0!
        Me.MyCommandButtonNET58.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET58.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET58.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET58.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET58.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET58.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.XP
        Me.MyCommandButtonNET58.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET59
        '
        Me.MyCommandButtonNET59.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office2003
        Me.MyCommandButtonNET59.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.XP
        Me.MyCommandButtonNET59.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office2003_Beige
        Me.MyCommandButtonNET59.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MyCommandButtonNET59.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MyCommandButtonNET59.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MyCommandButtonNET59.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MyCommandButtonNET59.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.MyCommandButtonNET59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(163, Byte), Integer), CType(CType(163, Byte), Integer), CType(CType(124, Byte), Integer))
        Me.MyCommandButtonNET59.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Enabled
        Me.MyCommandButtonNET59.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.NullToXP
        Me.MyCommandButtonNET59.Depth = CType(2, Short)
        Me.MyCommandButtonNET59.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET59.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.Depth
        Me.MyCommandButtonNET59.DropDownPicture = Nothing
        Me.MyCommandButtonNET59.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET59.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET59.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET59.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET59.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET59.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET59.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.None
        Me.MyCommandButtonNET59.Image = Nothing
        Me.MyCommandButtonNET59.ImageDisabled = Nothing
        Me.MyCommandButtonNET59.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET59.ImageDown = Nothing
        Me.MyCommandButtonNET59.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET59.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal
        Me.MyCommandButtonNET59.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET59.ImageFocus = Nothing
        Me.MyCommandButtonNET59.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET59.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET59.ImageOver = Nothing
        Me.MyCommandButtonNET59.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.[Normal]
        Me.MyCommandButtonNET59.Location = New System.Drawing.Point(153, 84)
        Me.MyCommandButtonNET59.Name = "MyCommandButtonNET59"
        Me.MyCommandButtonNET59.Size = New System.Drawing.Size(115, 38)
        Me.MyCommandButtonNET59.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET59.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.None
        Me.MyCommandButtonNET59.TabIndex = 59
        Me.MyCommandButtonNET59.Text = "With Beige theme"
        Me.MyCommandButtonNET59.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.None
        Me.MyCommandButtonNET59.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET59.TextEffectSize = 1.0!
        Me.MyCommandButtonNET59.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET59.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Disabled
        Me.MyCommandButtonNET59.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET59.TextOffset = New System.Drawing.Point(0, 0)
    End Sub
End Class
