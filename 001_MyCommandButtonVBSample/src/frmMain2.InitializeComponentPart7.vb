Partial Class frmMain2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain2))
        '
        'MyCommandButton42
        '
        Me.MyCommandButton42.Location = New System.Drawing.Point(231, 179)
        Me.MyCommandButton42.Name = "MyCommandButton42"
        Me.MyCommandButton42.ShowFocus = False
        Me.MyCommandButton42.Size = New System.Drawing.Size(133, 62)
        Me.MyCommandButton42.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton42.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton42.TabIndex = 52
        Me.MyCommandButton42.Text = "Rectangular Tooltip"
        Me.MyCommandButton42.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emGlass
        Me.MyCommandButton42.TextEffectColor = System.Drawing.Color.Silver
        Me.MyCommandButton42.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emAlways
        Me.MyCommandButton42.TextEffectSize = 6.0!
        Me.MyCommandButton42.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton42.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton42.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton42.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton42.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Warning
        Me.MyCommandButton42.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emRectangular
        Me.MyCommandButton42.ToolTipText = "This is a rectangular toolTip with icon Warning"
        Me.MyCommandButton42.ToolTipTitle = "ToolTip Title"
        Me.MyCommandButton42.UseVisualStyleBackColor = False
        '
        'MyCommandButton41
        '
        Me.MyCommandButton41.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMacOS_Blue_Applications
        Me.MyCommandButton41.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emCustom
        Me.MyCommandButton41.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.MyCommandButton41.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton41.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton41.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton41.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton41.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton41.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.MyCommandButton41.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton41.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton41.Depth = CType(2, Short)
        Me.MyCommandButton41.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton41.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.MyCommandButton41.DropDownPicture = Nothing
        Me.MyCommandButton41.DropDownWidth = CType(18, Short)
        Me.MyCommandButton41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButton41.ForeColor = System.Drawing.Color.Black
        Me.MyCommandButton41.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton41.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton41.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton41.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton41.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton41.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.MyCommandButton41.Image = CType(resources.GetObject("MyCommandButton41.Image"), System.Drawing.Image)
        Me.MyCommandButton41.ImageDisabled = Nothing
        Me.MyCommandButton41.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton41.ImageDown = Nothing
        Me.MyCommandButton41.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton41.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.MyCommandButton41.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton41.ImageFocus = Nothing
        Me.MyCommandButton41.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton41.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton41.ImageOver = Nothing
        Me.MyCommandButton41.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton41.Location = New System.Drawing.Point(231, 90)
        Me.MyCommandButton41.Name = "MyCommandButton41"
        Me.MyCommandButton41.ShowFocus = False
        Me.MyCommandButton41.Size = New System.Drawing.Size(133, 62)
        Me.MyCommandButton41.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton41.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton41.TabIndex = 51
        Me.MyCommandButton41.Text = "Balloon Tooltip"
        Me.MyCommandButton41.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emGlow
        Me.MyCommandButton41.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton41.TextEffectSize = 1.5!
        Me.MyCommandButton41.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton41.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton41.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton41.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton41.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton41.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.MyCommandButton41.ToolTipText = "This is a balloon toolTip with icon info"
        Me.MyCommandButton41.ToolTipTitle = "ToolTip Title"
        Me.MyCommandButton41.UseVisualStyleBackColor = False
        '
        'lblToolTip_Intro
        '
        Me.lblToolTip_Intro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToolTip_Intro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblToolTip_Intro.Location = New System.Drawing.Point(3, 23)
        Me.lblToolTip_Intro.Name = "lblToolTip_Intro"
        Me.lblToolTip_Intro.Size = New System.Drawing.Size(606, 30)
        Me.lblToolTip_Intro.TabIndex = 50
        Me.lblToolTip_Intro.Text = "Display Tooltip with icons, title, text,..."
        Me.lblToolTip_Intro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlMode
        '
        Me.pnlMode.BackColor = System.Drawing.Color.White
        Me.pnlMode.Controls.Add(Me.cmdDropDown4)
        Me.pnlMode.Controls.Add(Me.cmdDropDown3)
        Me.pnlMode.Controls.Add(Me.cmdDropDown2)
        Me.pnlMode.Controls.Add(Me.cmdDropDown1)
        Me.pnlMode.Controls.Add(Me.lblMode_DropDown)
        Me.pnlMode.Controls.Add(Me.MyCommandButton19)
        Me.pnlMode.Controls.Add(Me.MyCommandButton18)
        Me.pnlMode.Controls.Add(Me.MyCommandButton17)
        Me.pnlMode.Controls.Add(Me.MyCommandButton16)
        Me.pnlMode.Controls.Add(Me.lblMode_Toggle)
        Me.pnlMode.Controls.Add(Me.lblMode_Intro)
        Me.pnlMode.Location = New System.Drawing.Point(172, 0)
        Me.pnlMode.Name = "pnlMode"
        Me.pnlMode.Size = New System.Drawing.Size(609, 455)
        Me.pnlMode.TabIndex = 80
        '
        'cmdDropDown4
        '
        Me.cmdDropDown4.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMetro2_Splitter
        Me.cmdDropDown4.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emDropDown
        Me.cmdDropDown4.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.cmdDropDown4.BackColor = System.Drawing.Color.Silver
        Me.cmdDropDown4.BackColorDisabled = System.Drawing.Color.Silver
        Me.cmdDropDown4.BackColorDown = System.Drawing.Color.Black
        Me.cmdDropDown4.BackColorFocus = System.Drawing.Color.Silver
        Me.cmdDropDown4.BackColorOver = System.Drawing.Color.LightGray
        Me.cmdDropDown4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdDropDown4.BorderColor = System.Drawing.Color.Silver
        Me.cmdDropDown4.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown4.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.cmdDropDown4.Depth = CType(2, Short)
        Me.cmdDropDown4.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown4.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.cmdDropDown4.DropDownPicture = Nothing
        Me.cmdDropDown4.DropDownWidth = CType(18, Short)
        Me.cmdDropDown4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cmdDropDown4.ForeColor = System.Drawing.Color.Black
        Me.cmdDropDown4.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.cmdDropDown4.ForeColorDown = System.Drawing.Color.White
        Me.cmdDropDown4.ForeColorFocus = System.Drawing.Color.Black
        Me.cmdDropDown4.ForeColorOver = System.Drawing.Color.Black
        Me.cmdDropDown4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.cmdDropDown4.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.cmdDropDown4.Image = CType(resources.GetObject("cmdDropDown4.Image"), System.Drawing.Image)
        Me.cmdDropDown4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDropDown4.ImageDisabled = Nothing
        Me.cmdDropDown4.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown4.ImageDown = Nothing
        Me.cmdDropDown4.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown4.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.cmdDropDown4.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown4.ImageFocus = Nothing
        Me.cmdDropDown4.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown4.ImageOffset = New System.Drawing.Point(0, 0)
        Me.cmdDropDown4.ImageOver = Nothing
        Me.cmdDropDown4.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown4.Location = New System.Drawing.Point(429, 237)
        Me.cmdDropDown4.Name = "cmdDropDown4"
        Me.cmdDropDown4.ShowFocus = False
        Me.cmdDropDown4.Size = New System.Drawing.Size(115, 54)
        Me.cmdDropDown4.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown4.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.cmdDropDown4.TabIndex = 60
        Me.cmdDropDown4.Text = "METRO 2"
        Me.cmdDropDown4.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emOutLine
        Me.cmdDropDown4.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown4.TextEffectSize = 1.0!
        Me.cmdDropDown4.TextFadeCycle = CType(-1, Short)
        Me.cmdDropDown4.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown4.TextFadeSpeed = CType(10, Short)
        Me.cmdDropDown4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDropDown4.TextOffset = New System.Drawing.Point(0, 0)
        Me.cmdDropDown4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.cmdDropDown4.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.cmdDropDown4.UseVisualStyleBackColor = False
        '
        'cmdDropDown3
        '
        Me.cmdDropDown3.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMacOS_Blue_Dashboard
        Me.cmdDropDown3.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emDropDown
        Me.cmdDropDown3.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.cmdDropDown3.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDropDown3.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDropDown3.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cmdDropDown3.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdDropDown3.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.cmdDropDown3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdDropDown3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(207, Byte), Integer))
        Me.cmdDropDown3.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.cmdDropDown3.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.cmdDropDown3.Depth = CType(2, Short)
        Me.cmdDropDown3.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown3.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.cmdDropDown3.DropDownPicture = CType(resources.GetObject("cmdDropDown3.DropDownPicture"), System.Drawing.Image)
        Me.cmdDropDown3.DropDownWidth = CType(18, Short)
        Me.cmdDropDown3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown3.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.cmdDropDown3.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown3.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown3.ForeColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdDropDown3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.cmdDropDown3.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.cmdDropDown3.Image = Nothing
        Me.cmdDropDown3.ImageDisabled = Nothing
        Me.cmdDropDown3.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown3.ImageDown = Nothing
        Me.cmdDropDown3.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown3.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.cmdDropDown3.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown3.ImageFocus = Nothing
        Me.cmdDropDown3.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown3.ImageOffset = New System.Drawing.Point(0, 0)
        Me.cmdDropDown3.ImageOver = Nothing
        Me.cmdDropDown3.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown3.Location = New System.Drawing.Point(308, 237)
        Me.cmdDropDown3.Name = "cmdDropDown3"
        Me.cmdDropDown3.ShowFocus = False
        Me.cmdDropDown3.Size = New System.Drawing.Size(115, 54)
        Me.cmdDropDown3.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown3.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.cmdDropDown3.TabIndex = 59
        Me.cmdDropDown3.Text = "Drop down Icon"
        Me.cmdDropDown3.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emOutLine
        Me.cmdDropDown3.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown3.TextEffectSize = 1.0!
        Me.cmdDropDown3.TextFadeCycle = CType(-1, Short)
        Me.cmdDropDown3.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown3.TextFadeSpeed = CType(10, Short)
        Me.cmdDropDown3.TextOffset = New System.Drawing.Point(0, 0)
        Me.cmdDropDown3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.cmdDropDown3.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.cmdDropDown3.UseVisualStyleBackColor = False
        '
        'cmdDropDown2
        '
        Me.cmdDropDown2.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMetro5_Normal
        Me.cmdDropDown2.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emDropDown
        Me.cmdDropDown2.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.cmdDropDown2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.cmdDropDown2.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.cmdDropDown2.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.cmdDropDown2.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.cmdDropDown2.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cmdDropDown2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdDropDown2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.cmdDropDown2.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.cmdDropDown2.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.cmdDropDown2.Depth = CType(2, Short)
        Me.cmdDropDown2.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.cmdDropDown2.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.cmdDropDown2.DropDownPicture = Nothing
        Me.cmdDropDown2.DropDownWidth = CType(28, Short)
        Me.cmdDropDown2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown2.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.cmdDropDown2.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown2.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown2.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.cmdDropDown2.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.cmdDropDown2.Image = Nothing
        Me.cmdDropDown2.ImageDisabled = Nothing
        Me.cmdDropDown2.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown2.ImageDown = Nothing
        Me.cmdDropDown2.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown2.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.cmdDropDown2.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown2.ImageFocus = Nothing
        Me.cmdDropDown2.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown2.ImageOffset = New System.Drawing.Point(0, 0)
        Me.cmdDropDown2.ImageOver = Nothing
        Me.cmdDropDown2.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown2.Location = New System.Drawing.Point(187, 237)
        Me.cmdDropDown2.Name = "cmdDropDown2"
        Me.cmdDropDown2.ShowFocus = False
        Me.cmdDropDown2.Size = New System.Drawing.Size(115, 54)
        Me.cmdDropDown2.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown2.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.cmdDropDown2.TabIndex = 58
        Me.cmdDropDown2.Text = "Choose width"
        Me.cmdDropDown2.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emOutLine
        Me.cmdDropDown2.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.cmdDropDown2.TextEffectSize = 1.0!
        Me.cmdDropDown2.TextFadeCycle = CType(-1, Short)
        Me.cmdDropDown2.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown2.TextFadeSpeed = CType(10, Short)
        Me.cmdDropDown2.TextOffset = New System.Drawing.Point(0, 0)
        Me.cmdDropDown2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.cmdDropDown2.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.cmdDropDown2.UseVisualStyleBackColor = False
        '
        'cmdDropDown1
        '
        Me.cmdDropDown1.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMetro5_Splitter
        Me.cmdDropDown1.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emDropDown
        Me.cmdDropDown1.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emOffice2013
        Me.cmdDropDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.cmdDropDown1.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.cmdDropDown1.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.cmdDropDown1.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.cmdDropDown1.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.cmdDropDown1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdDropDown1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdDropDown1.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.cmdDropDown1.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.cmdDropDown1.Depth = CType(2, Short)
        Me.cmdDropDown1.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown1.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.cmdDropDown1.DropDownPicture = Nothing
        Me.cmdDropDown1.DropDownWidth = CType(18, Short)
        Me.cmdDropDown1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown1.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.cmdDropDown1.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown1.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown1.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.cmdDropDown1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.cmdDropDown1.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.cmdDropDown1.Image = CType(resources.GetObject("cmdDropDown1.Image"), System.Drawing.Image)
        Me.cmdDropDown1.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmdDropDown1.ImageDisabled = Nothing
        Me.cmdDropDown1.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown1.ImageDown = CType(resources.GetObject("cmdDropDown1.ImageDown"), System.Drawing.Image)
        Me.cmdDropDown1.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emFlickerFilter
        Me.cmdDropDown1.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.cmdDropDown1.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown1.ImageFocus = Nothing
        Me.cmdDropDown1.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.cmdDropDown1.ImageOffset = New System.Drawing.Point(3, -3)
        Me.cmdDropDown1.ImageOver = CType(resources.GetObject("cmdDropDown1.ImageOver"), System.Drawing.Image)
        Me.cmdDropDown1.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emLightFilter
        Me.cmdDropDown1.Location = New System.Drawing.Point(66, 237)
        Me.cmdDropDown1.Name = "cmdDropDown1"
        Me.cmdDropDown1.ShowFocus = False
        Me.cmdDropDown1.Size = New System.Drawing.Size(115, 54)
        Me.cmdDropDown1.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown1.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.cmdDropDown1.TabIndex = 57
        Me.cmdDropDown1.Text = "Every button"
        Me.cmdDropDown1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdDropDown1.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emShadow
        Me.cmdDropDown1.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.cmdDropDown1.TextEffectSize = 1.0!
        Me.cmdDropDown1.TextFadeCycle = CType(-1, Short)
        Me.cmdDropDown1.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.cmdDropDown1.TextFadeSpeed = CType(10, Short)
        Me.cmdDropDown1.TextOffset = New System.Drawing.Point(0, 2)
        Me.cmdDropDown1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.cmdDropDown1.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.cmdDropDown1.UseVisualStyleBackColor = False
        '
        'lblMode_DropDown
        '
        Me.lblMode_DropDown.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode_DropDown.Location = New System.Drawing.Point(2, 202)
        Me.lblMode_DropDown.Name = "lblMode_DropDown"
        Me.lblMode_DropDown.Size = New System.Drawing.Size(602, 23)
        Me.lblMode_DropDown.TabIndex = 56
        Me.lblMode_DropDown.Text = "Or in Drop down mode to display menu for example"
        Me.lblMode_DropDown.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MyCommandButton19
        '
        Me.MyCommandButton19.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMacOS_Blue_Applications
        Me.MyCommandButton19.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emToggle
        Me.MyCommandButton19.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.MyCommandButton19.BackColor = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton19.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton19.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(132, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.MyCommandButton19.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton19.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(81, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.MyCommandButton19.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton19.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton19.Depth = CType(2, Short)
        Me.MyCommandButton19.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton19.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.MyCommandButton19.DropDownPicture = Nothing
        Me.MyCommandButton19.DropDownWidth = CType(18, Short)
        Me.MyCommandButton19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton19.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton19.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton19.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton19.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton19.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton19.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.MyCommandButton19.Image = Nothing
        Me.MyCommandButton19.ImageDisabled = Nothing
        Me.MyCommandButton19.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton19.ImageDown = Nothing
        Me.MyCommandButton19.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton19.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.MyCommandButton19.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton19.ImageFocus = Nothing
        Me.MyCommandButton19.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton19.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton19.ImageOver = Nothing
        Me.MyCommandButton19.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton19.Location = New System.Drawing.Point(429, 118)
        Me.MyCommandButton19.Name = "MyCommandButton19"
        Me.MyCommandButton19.ShowFocus = False
        Me.MyCommandButton19.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton19.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton19.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton19.TabIndex = 55
        Me.MyCommandButton19.Text = "Fashion"
        Me.MyCommandButton19.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emOutLine
        Me.MyCommandButton19.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton19.TextEffectSize = 1.0!
        Me.MyCommandButton19.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton19.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton19.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton19.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton19.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton19.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.MyCommandButton19.UseVisualStyleBackColor = False
        '
        'MyCommandButton18
        '
        Me.MyCommandButton18.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMacOS_Red_Dashboard
        Me.MyCommandButton18.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emToggle
        Me.MyCommandButton18.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.MyCommandButton18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButton18.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(173, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MyCommandButton18.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyCommandButton18.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButton18.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MyCommandButton18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton18.BorderColor = System.Drawing.Color.Maroon
        Me.MyCommandButton18.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton18.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton18.Depth = CType(2, Short)
        Me.MyCommandButton18.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton18.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.MyCommandButton18.DropDownPicture = Nothing
        Me.MyCommandButton18.DropDownWidth = CType(18, Short)
        Me.MyCommandButton18.ForeColor = System.Drawing.Color.White
        Me.MyCommandButton18.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton18.ForeColorDown = System.Drawing.Color.White
        Me.MyCommandButton18.ForeColorFocus = System.Drawing.Color.White
        Me.MyCommandButton18.ForeColorOver = System.Drawing.Color.Silver
        Me.MyCommandButton18.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.MyCommandButton18.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emStandardGradient
        Me.MyCommandButton18.Image = CType(resources.GetObject("MyCommandButton18.Image"), System.Drawing.Image)
        Me.MyCommandButton18.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MyCommandButton18.ImageDisabled = Nothing
        Me.MyCommandButton18.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton18.ImageDown = Nothing
        Me.MyCommandButton18.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton18.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emZoom
        Me.MyCommandButton18.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton18.ImageFocus = Nothing
        Me.MyCommandButton18.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton18.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton18.ImageOver = Nothing
        Me.MyCommandButton18.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton18.Location = New System.Drawing.Point(308, 118)
        Me.MyCommandButton18.Name = "MyCommandButton18"
        Me.MyCommandButton18.ShowFocus = False
        Me.MyCommandButton18.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton18.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton18.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton18.TabIndex = 54
        Me.MyCommandButton18.Text = "Gradient"
        Me.MyCommandButton18.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emGlow
        Me.MyCommandButton18.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton18.TextEffectSize = 1.0!
        Me.MyCommandButton18.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton18.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton18.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton18.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton18.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton18.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.MyCommandButton18.UseVisualStyleBackColor = False
        '
        'MyCommandButton17
        '
        Me.MyCommandButton17.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emOffice2010_Blue
        Me.MyCommandButton17.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emToggle
        Me.MyCommandButton17.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emOffice2007
        Me.MyCommandButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.MyCommandButton17.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton17.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(159, Byte), Integer), CType(CType(183, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.MyCommandButton17.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(229, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.MyCommandButton17.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MyCommandButton17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(133, Byte), Integer), CType(CType(158, Byte), Integer), CType(CType(191, Byte), Integer))
        Me.MyCommandButton17.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton17.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton17.Depth = CType(2, Short)
        Me.MyCommandButton17.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton17.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emJump
        Me.MyCommandButton17.DropDownPicture = Nothing
        Me.MyCommandButton17.DropDownWidth = CType(18, Short)
        Me.MyCommandButton17.ForeColor = System.Drawing.Color.Black
        Me.MyCommandButton17.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton17.ForeColorDown = System.Drawing.Color.Black
        Me.MyCommandButton17.ForeColorFocus = System.Drawing.Color.Black
        Me.MyCommandButton17.ForeColorOver = System.Drawing.Color.Black
        Me.MyCommandButton17.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton17.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.MyCommandButton17.Image = CType(resources.GetObject("MyCommandButton17.Image"), System.Drawing.Image)
        Me.MyCommandButton17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButton17.ImageDisabled = Nothing
        Me.MyCommandButton17.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton17.ImageDown = Nothing
        Me.MyCommandButton17.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton17.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.MyCommandButton17.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton17.ImageFocus = Nothing
        Me.MyCommandButton17.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton17.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton17.ImageOver = Nothing
        Me.MyCommandButton17.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton17.Location = New System.Drawing.Point(187, 118)
        Me.MyCommandButton17.Name = "MyCommandButton17"
        Me.MyCommandButton17.ShowFocus = False
        Me.MyCommandButton17.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton17.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton17.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton17.TabIndex = 53
        Me.MyCommandButton17.Text = "Outlook 2010"
        Me.MyCommandButton17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButton17.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emGlass
        Me.MyCommandButton17.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton17.TextEffectSize = 5.0!
        Me.MyCommandButton17.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton17.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton17.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton17.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MyCommandButton17.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton17.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton17.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.MyCommandButton17.UseVisualStyleBackColor = False
        '
        'MyCommandButton16
        '
        Me.MyCommandButton16.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMetro5_Normal
        Me.MyCommandButton16.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emToggle
        Me.MyCommandButton16.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.MyCommandButton16.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton16.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton16.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton16.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton16.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton16.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton16.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton16.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton16.Depth = CType(2, Short)
        Me.MyCommandButton16.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton16.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.MyCommandButton16.DropDownPicture = Nothing
        Me.MyCommandButton16.DropDownWidth = CType(18, Short)
        Me.MyCommandButton16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton16.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton16.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton16.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton16.ForeColorOver = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MyCommandButton16.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton16.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.MyCommandButton16.Image = Nothing
        Me.MyCommandButton16.ImageDisabled = Nothing
        Me.MyCommandButton16.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton16.ImageDown = Nothing
        Me.MyCommandButton16.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton16.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emNone
        Me.MyCommandButton16.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton16.ImageFocus = Nothing
        Me.MyCommandButton16.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton16.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton16.ImageOver = Nothing
        Me.MyCommandButton16.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton16.Location = New System.Drawing.Point(66, 118)
        Me.MyCommandButton16.Name = "MyCommandButton16"
        Me.MyCommandButton16.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton16.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton16.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton16.TabIndex = 52
        Me.MyCommandButton16.Text = "Vista Sunrise"
        Me.MyCommandButton16.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emOutLine
        Me.MyCommandButton16.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton16.TextEffectSize = 1.0!
        Me.MyCommandButton16.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton16.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton16.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton16.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton16.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton16.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.MyCommandButton16.UseVisualStyleBackColor = False
        '
        'lblMode_Toggle
        '
        Me.lblMode_Toggle.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode_Toggle.Location = New System.Drawing.Point(4, 89)
        Me.lblMode_Toggle.Name = "lblMode_Toggle"
        Me.lblMode_Toggle.Size = New System.Drawing.Size(599, 23)
        Me.lblMode_Toggle.TabIndex = 51
        Me.lblMode_Toggle.Text = "You can use the button in Toggle mode (pressed or not)"
        Me.lblMode_Toggle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblMode_Intro
        '
        Me.lblMode_Intro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode_Intro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblMode_Intro.Location = New System.Drawing.Point(1, 23)
        Me.lblMode_Intro.Name = "lblMode_Intro"
        Me.lblMode_Intro.Size = New System.Drawing.Size(606, 30)
        Me.lblMode_Intro.TabIndex = 50
        Me.lblMode_Intro.Text = "Choose how to use the button..."
        Me.lblMode_Intro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlImage
        '
        Me.pnlImage.BackColor = System.Drawing.Color.White
        Me.pnlImage.Controls.Add(Me.lblImage_Position)
        Me.pnlImage.Controls.Add(Me.MyCommandButton32)
        Me.pnlImage.Controls.Add(Me.MyCommandButton30)
        Me.pnlImage.Controls.Add(Me.lblImage_Strech)
        Me.pnlImage.Controls.Add(Me.MyCommandButton24)
        Me.pnlImage.Controls.Add(Me.lblImage_Effects)
        Me.pnlImage.Controls.Add(Me.MyCommandButton38)
        Me.pnlImage.Controls.Add(Me.lblImage_States)
        Me.pnlImage.Controls.Add(Me.lblImage_Intro)
        Me.pnlImage.Location = New System.Drawing.Point(172, 0)
        Me.pnlImage.Name = "pnlImage"
        Me.pnlImage.Size = New System.Drawing.Size(609, 455)
        Me.pnlImage.TabIndex = 81
        '
        'lblImage_Position
        '
        Me.lblImage_Position.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImage_Position.Location = New System.Drawing.Point(231, 295)
        Me.lblImage_Position.Name = "lblImage_Position"
        Me.lblImage_Position.Size = New System.Drawing.Size(323, 44)
        Me.lblImage_Position.TabIndex = 58
        Me.lblImage_Position.Text = "Control image position, apply mirror effect,..."
        '
        'MyCommandButton32
        '
        Me.MyCommandButton32.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMetro5_Normal
        Me.MyCommandButton32.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emCustom
        Me.MyCommandButton32.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.MyCommandButton32.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton32.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton32.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton32.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton32.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton32.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton32.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton32.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton32.Depth = CType(2, Short)
        Me.MyCommandButton32.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton32.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emJump
        Me.MyCommandButton32.DropDownPicture = Nothing
        Me.MyCommandButton32.DropDownWidth = CType(18, Short)
        Me.MyCommandButton32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton32.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton32.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton32.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton32.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButton32.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton32.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.emNone
        Me.MyCommandButton32.Image = CType(resources.GetObject("MyCommandButton32.Image"), System.Drawing.Image)
        Me.MyCommandButton32.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MyCommandButton32.ImageDisabled = Nothing
        Me.MyCommandButton32.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton32.ImageDown = Nothing
        Me.MyCommandButton32.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton32.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.emZoom
        Me.MyCommandButton32.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton32.ImageFocus = Nothing
        Me.MyCommandButton32.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton32.ImageOffset = New System.Drawing.Point(0, -3)
        Me.MyCommandButton32.ImageOver = Nothing
        Me.MyCommandButton32.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.emNoFilter
        Me.MyCommandButton32.Location = New System.Drawing.Point(110, 295)
        Me.MyCommandButton32.Name = "MyCommandButton32"
        Me.MyCommandButton32.ShowFocus = False
        Me.MyCommandButton32.Size = New System.Drawing.Size(115, 36)
        Me.MyCommandButton32.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton32.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.emFMOD
        Me.MyCommandButton32.TabIndex = 57
        Me.MyCommandButton32.Text = "Image position"
        Me.MyCommandButton32.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emGlow
        Me.MyCommandButton32.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton32.TextEffectSize = 1.5!
        Me.MyCommandButton32.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton32.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverFocus
        Me.MyCommandButton32.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton32.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton32.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton32.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.emBalloon
        Me.MyCommandButton32.UseVisualStyleBackColor = False
        '
        'MyCommandButton30
        '
        Me.MyCommandButton30.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.emMetro5_Normal
        Me.MyCommandButton30.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.emCustom
        Me.MyCommandButton30.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.emClassic
        Me.MyCommandButton30.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton30.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton30.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton30.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton30.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton30.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton30.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.emNone
        Me.MyCommandButton30.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.emUserDefine
        Me.MyCommandButton30.Depth = CType(2, Short)
        Me.MyCommandButton30.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.emOverOut
        Me.MyCommandButton30.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.emFadeAnimation
        Me.MyCommandButton30.DropDownPicture = Nothing
        Me.MyCommandButton30.DropDownWidth = CType(18, Short)
    End Sub
End Class
