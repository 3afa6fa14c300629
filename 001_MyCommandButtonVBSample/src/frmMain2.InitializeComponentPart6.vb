Partial Class frmMain2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain2))
        Me.MyCommandButtonNET24.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET24.TextEffectSize = 1.0!
        Me.MyCommandButtonNET24.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET24.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET24.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MyCommandButtonNET24.TextOffset = New System.Drawing.Point(5, 0)
        Me.MyCommandButtonNET24.ToggleValue = True
        Me.MyCommandButtonNET24.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET24.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButtonNET24.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET25
        '
        Me.MyCommandButtonNET25.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2010Extra
        Me.MyCommandButtonNET25.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecThemes
        Me.MyCommandButtonNET25.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeDefault
        Me.MyCommandButtonNET25.BackColor = System.Drawing.Color.FromArgb(CType(CType(179, Byte), Integer), CType(CType(4, Byte), Integer), CType(CType(73, Byte), Integer))
        Me.MyCommandButtonNET25.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.MyCommandButtonNET25.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.MyCommandButtonNET25.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.MyCommandButtonNET25.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(121, Byte), Integer))
        Me.MyCommandButtonNET25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(148, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(63, Byte), Integer))
        Me.MyCommandButtonNET25.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButtonNET25.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButtonNET25.Depth = CType(2, Short)
        Me.MyCommandButtonNET25.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET25.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButtonNET25.DropDownPicture = Nothing
        Me.MyCommandButtonNET25.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButtonNET25.ForeColor = System.Drawing.Color.Black
        Me.MyCommandButtonNET25.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButtonNET25.ForeColorDown = System.Drawing.Color.White
        Me.MyCommandButtonNET25.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET25.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET25.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET25.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButtonNET25.Image = Nothing
        Me.MyCommandButtonNET25.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MyCommandButtonNET25.ImageDisabled = Nothing
        Me.MyCommandButtonNET25.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET25.ImageDown = Nothing
        Me.MyCommandButtonNET25.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET25.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButtonNET25.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET25.ImageFocus = Nothing
        Me.MyCommandButtonNET25.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET25.ImageOffset = New System.Drawing.Point(-10, 0)
        Me.MyCommandButtonNET25.ImageOver = Nothing
        Me.MyCommandButtonNET25.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET25.Location = New System.Drawing.Point(198, 274)
        Me.MyCommandButtonNET25.Name = "MyCommandButtonNET25"
        Me.MyCommandButtonNET25.ShowFocus = False
        Me.MyCommandButtonNET25.Size = New System.Drawing.Size(168, 37)
        Me.MyCommandButtonNET25.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET25.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButtonNET25.TabIndex = 93
        Me.MyCommandButtonNET25.Text = "Office 2010 Extra"
        Me.MyCommandButtonNET25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.MyCommandButtonNET25.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Default
        Me.MyCommandButtonNET25.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET25.TextEffectSize = 1.0!
        Me.MyCommandButtonNET25.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET25.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET25.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET25.TextOffset = New System.Drawing.Point(5, 0)
        Me.MyCommandButtonNET25.ToggleValue = True
        Me.MyCommandButtonNET25.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET25.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButtonNET25.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET21
        '
        Me.MyCommandButtonNET21.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2010
        Me.MyCommandButtonNET21.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecDefaultThemes
        Me.MyCommandButtonNET21.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeDefault
        Me.MyCommandButtonNET21.BackColor = System.Drawing.Color.White
        Me.MyCommandButtonNET21.BackColorDisabled = System.Drawing.Color.White
        Me.MyCommandButtonNET21.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButtonNET21.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.MyCommandButtonNET21.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.MyCommandButtonNET21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButtonNET21.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButtonNET21.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButtonNET21.Depth = CType(2, Short)
        Me.MyCommandButtonNET21.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET21.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButtonNET21.DropDownPicture = Nothing
        Me.MyCommandButtonNET21.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET21.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButtonNET21.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET21.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET21.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButtonNET21.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET21.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButtonNET21.Image = My.Resources.Resources.cam
        Me.MyCommandButtonNET21.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MyCommandButtonNET21.ImageDisabled = Nothing
        Me.MyCommandButtonNET21.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET21.ImageDown = Nothing
        Me.MyCommandButtonNET21.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET21.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButtonNET21.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET21.ImageFocus = Nothing
        Me.MyCommandButtonNET21.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET21.ImageOffset = New System.Drawing.Point(0, -5)
        Me.MyCommandButtonNET21.ImageOver = Nothing
        Me.MyCommandButtonNET21.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET21.Location = New System.Drawing.Point(110, 274)
        Me.MyCommandButtonNET21.Name = "MyCommandButtonNET21"
        Me.MyCommandButtonNET21.ShowFocus = False
        Me.MyCommandButtonNET21.Size = New System.Drawing.Size(82, 80)
        Me.MyCommandButtonNET21.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET21.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButtonNET21.TabIndex = 92
        Me.MyCommandButtonNET21.Text = "Drop Down type"
        Me.MyCommandButtonNET21.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Default
        Me.MyCommandButtonNET21.TextEffectColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.MyCommandButtonNET21.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET21.TextEffectSize = 1.0!
        Me.MyCommandButtonNET21.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET21.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET21.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET21.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.MyCommandButtonNET21.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButtonNET21.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET21.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButtonNET21.UseVisualStyleBackColor = False
        '
        'MyCommandButtonNET7
        '
        Me.MyCommandButtonNET7.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2010
        Me.MyCommandButtonNET7.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButtonNET7.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeDefault
        Me.MyCommandButtonNET7.BackColor = System.Drawing.Color.White
        Me.MyCommandButtonNET7.BackColorDisabled = System.Drawing.Color.White
        Me.MyCommandButtonNET7.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButtonNET7.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.MyCommandButtonNET7.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.MyCommandButtonNET7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButtonNET7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButtonNET7.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButtonNET7.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButtonNET7.Depth = CType(1, Short)
        Me.MyCommandButtonNET7.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET7.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButtonNET7.DropDownPicture = Nothing
        Me.MyCommandButtonNET7.DropDownWidth = CType(18, Short)
        Me.MyCommandButtonNET7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET7.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButtonNET7.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET7.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButtonNET7.ForeColorOver = System.Drawing.Color.Black
        Me.MyCommandButtonNET7.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButtonNET7.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButtonNET7.Image = My.Resources.Resources.printer_ready
        Me.MyCommandButtonNET7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MyCommandButtonNET7.ImageDisabled = Nothing
        Me.MyCommandButtonNET7.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET7.ImageDown = Nothing
        Me.MyCommandButtonNET7.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET7.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButtonNET7.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET7.ImageFocus = Nothing
        Me.MyCommandButtonNET7.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET7.ImageOffset = New System.Drawing.Point(0, 5)
        Me.MyCommandButtonNET7.ImageOver = Nothing
        Me.MyCommandButtonNET7.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButtonNET7.Location = New System.Drawing.Point(13, 274)
        Me.MyCommandButtonNET7.Name = "MyCommandButtonNET7"
        Me.MyCommandButtonNET7.ShowFocus = False
        Me.MyCommandButtonNET7.Size = New System.Drawing.Size(82, 80)
        Me.MyCommandButtonNET7.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET7.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButtonNET7.TabIndex = 91
        Me.MyCommandButtonNET7.Text = "Office 2010 with border"
        Me.MyCommandButtonNET7.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Default
        Me.MyCommandButtonNET7.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET7.TextEffectSize = 1.0!
        Me.MyCommandButtonNET7.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButtonNET7.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButtonNET7.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButtonNET7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.MyCommandButtonNET7.TextOffset = New System.Drawing.Point(0, -5)
        Me.MyCommandButtonNET7.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButtonNET7.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButtonNET7.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(553, 30)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "Get ALL Windows styles on all Windows version"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(588, 30)
        Me.Label2.TabIndex = 84
        Me.Label2.Text = "Add Office 2010 button styles to your Winform applications"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlOther
        '
        Me.pnlOther.BackColor = System.Drawing.Color.White
        Me.pnlOther.Controls.Add(Me.lblOther_Try)
        Me.pnlOther.Controls.Add(Me.lblOther_List)
        Me.pnlOther.Location = New System.Drawing.Point(172, 0)
        Me.pnlOther.Name = "pnlOther"
        Me.pnlOther.Size = New System.Drawing.Size(609, 455)
        Me.pnlOther.TabIndex = 76
        '
        'lblOther_Try
        '
        Me.lblOther_Try.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther_Try.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblOther_Try.Location = New System.Drawing.Point(6, 249)
        Me.lblOther_Try.Name = "lblOther_Try"
        Me.lblOther_Try.Size = New System.Drawing.Size(596, 89)
        Me.lblOther_Try.TabIndex = 1
        Me.lblOther_Try.Text = "Very easy to use, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "add it to your .NET application," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "try it now..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblOther_Try.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOther_List
        '
        Me.lblOther_List.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther_List.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblOther_List.Location = New System.Drawing.Point(3, 69)
        Me.lblOther_List.Name = "lblOther_List"
        Me.lblOther_List.Size = New System.Drawing.Size(602, 168)
        Me.lblOther_List.TabIndex = 0
        Me.lblOther_List.Text = resources.GetString("lblOther_List.Text")
        Me.lblOther_List.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.Controls.Add(Me.lblMain_Source)
        Me.pnlMain.Controls.Add(Me.lblMain_Intro)
        Me.pnlMain.Location = New System.Drawing.Point(172, 0)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(609, 455)
        Me.pnlMain.TabIndex = 77
        '
        'lblMain_Source
        '
        Me.lblMain_Source.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMain_Source.ForeColor = System.Drawing.Color.Black
        Me.lblMain_Source.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblMain_Source.Location = New System.Drawing.Point(4, 348)
        Me.lblMain_Source.Name = "lblMain_Source"
        Me.lblMain_Source.Size = New System.Drawing.Size(602, 48)
        Me.lblMain_Source.TabIndex = 1
        Me.lblMain_Source.TabStop = True
        Me.lblMain_Source.Text = "Full source code is also available at special price >>"
        Me.lblMain_Source.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMain_Source.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        '
        'lblMain_Intro
        '
        Me.lblMain_Intro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMain_Intro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblMain_Intro.Location = New System.Drawing.Point(4, 89)
        Me.lblMain_Intro.Name = "lblMain_Intro"
        Me.lblMain_Intro.Size = New System.Drawing.Size(602, 206)
        Me.lblMain_Intro.TabIndex = 0
        Me.lblMain_Intro.Text = resources.GetString("lblMain_Intro.Text")
        Me.lblMain_Intro.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlText
        '
        Me.pnlText.BackColor = System.Drawing.Color.White
        Me.pnlText.Controls.Add(Me.MyCommandButton40)
        Me.pnlText.Controls.Add(Me.MyCommandButton39)
        Me.pnlText.Controls.Add(Me.MyCommandButton33)
        Me.pnlText.Controls.Add(Me.MyCommandButton34)
        Me.pnlText.Controls.Add(Me.MyCommandButton35)
        Me.pnlText.Controls.Add(Me.MyCommandButton36)
        Me.pnlText.Controls.Add(Me.lblText_Intro)
        Me.pnlText.Location = New System.Drawing.Point(172, 0)
        Me.pnlText.Name = "pnlText"
        Me.pnlText.Size = New System.Drawing.Size(609, 455)
        Me.pnlText.TabIndex = 78
        '
        'MyCommandButton40
        '
        Me.MyCommandButton40.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2010
        Me.MyCommandButton40.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton40.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeDefault
        Me.MyCommandButton40.BackColor = System.Drawing.Color.White
        Me.MyCommandButton40.BackColorDisabled = System.Drawing.Color.White
        Me.MyCommandButton40.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButton40.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.MyCommandButton40.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(254, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.MyCommandButton40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton40.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButton40.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton40.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton40.Depth = CType(2, Short)
        Me.MyCommandButton40.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseDown
        Me.MyCommandButton40.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton40.DropDownPicture = Nothing
        Me.MyCommandButton40.DropDownWidth = CType(18, Short)
        Me.MyCommandButton40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButton40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton40.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButton40.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton40.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton40.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButton40.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton40.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton40.Image = Nothing
        Me.MyCommandButton40.ImageDisabled = Nothing
        Me.MyCommandButton40.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton40.ImageDown = Nothing
        Me.MyCommandButton40.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton40.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton40.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton40.ImageFocus = Nothing
        Me.MyCommandButton40.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton40.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton40.ImageOver = Nothing
        Me.MyCommandButton40.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton40.Location = New System.Drawing.Point(170, 205)
        Me.MyCommandButton40.Name = "MyCommandButton40"
        Me.MyCommandButton40.ShowFocus = False
        Me.MyCommandButton40.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton40.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton40.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButton40.TabIndex = 60
        Me.MyCommandButton40.Text = "Shadow on Hover"
        Me.MyCommandButton40.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Default
        Me.MyCommandButton40.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseOver
        Me.MyCommandButton40.TextEffectSize = 2.0!
        Me.MyCommandButton40.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton40.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton40.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton40.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton40.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton40.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButton40.UseVisualStyleBackColor = False
        '
        'MyCommandButton39
        '
        Me.MyCommandButton39.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2003
        Me.MyCommandButton39.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton39.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeDefault
        Me.MyCommandButton39.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton39.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton39.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton39.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton39.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton39.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton39.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton39.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton39.Depth = CType(2, Short)
        Me.MyCommandButton39.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseDown
        Me.MyCommandButton39.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton39.DropDownPicture = Nothing
        Me.MyCommandButton39.DropDownWidth = CType(18, Short)
        Me.MyCommandButton39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButton39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MyCommandButton39.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton39.ForeColorDown = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MyCommandButton39.ForeColorFocus = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MyCommandButton39.ForeColorOver = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.MyCommandButton39.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton39.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton39.Image = Nothing
        Me.MyCommandButton39.ImageDisabled = Nothing
        Me.MyCommandButton39.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton39.ImageDown = Nothing
        Me.MyCommandButton39.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton39.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton39.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton39.ImageFocus = Nothing
        Me.MyCommandButton39.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton39.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton39.ImageOver = Nothing
        Me.MyCommandButton39.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton39.Location = New System.Drawing.Point(321, 87)
        Me.MyCommandButton39.Name = "MyCommandButton39"
        Me.MyCommandButton39.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton39.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton39.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButton39.TabIndex = 59
        Me.MyCommandButton39.Text = "Rotation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.MyCommandButton39.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Default
        Me.MyCommandButton39.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton39.TextEffectSize = 2.0!
        Me.MyCommandButton39.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton39.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseOver
        Me.MyCommandButton39.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton39.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton39.TextRotationAngle = 45
        Me.MyCommandButton39.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton39.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButton39.UseVisualStyleBackColor = False
        '
        'MyCommandButton33
        '
        Me.MyCommandButton33.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecPureColor
        Me.MyCommandButton33.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton33.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeBlack
        Me.MyCommandButton33.BackColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(179, Byte), Integer))
        Me.MyCommandButton33.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.MyCommandButton33.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(149, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(159, Byte), Integer))
        Me.MyCommandButton33.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.MyCommandButton33.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.MyCommandButton33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton33.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButton33.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton33.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton33.Depth = CType(2, Short)
        Me.MyCommandButton33.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton33.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton33.DropDownPicture = Nothing
        Me.MyCommandButton33.DropDownWidth = CType(18, Short)
        Me.MyCommandButton33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton33.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton33.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton33.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton33.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButton33.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton33.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton33.Image = Nothing
        Me.MyCommandButton33.ImageDisabled = Nothing
        Me.MyCommandButton33.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton33.ImageDown = Nothing
        Me.MyCommandButton33.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton33.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton33.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton33.ImageFocus = Nothing
        Me.MyCommandButton33.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton33.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton33.ImageOver = Nothing
        Me.MyCommandButton33.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton33.Location = New System.Drawing.Point(321, 205)
        Me.MyCommandButton33.Name = "MyCommandButton33"
        Me.MyCommandButton33.ShowFocus = False
        Me.MyCommandButton33.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton33.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton33.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButton33.TabIndex = 57
        Me.MyCommandButton33.Text = "Engraved,..."
        Me.MyCommandButton33.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Emossed
        Me.MyCommandButton33.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton33.TextEffectSize = 1.0!
        Me.MyCommandButton33.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton33.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton33.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton33.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton33.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton33.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButton33.UseVisualStyleBackColor = False
        '
        'MyCommandButton34
        '
        Me.MyCommandButton34.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOfficeXP
        Me.MyCommandButton34.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton34.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeDefault
        Me.MyCommandButton34.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton34.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton34.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.MyCommandButton34.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(216, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.MyCommandButton34.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(118, Byte), Integer))
        Me.MyCommandButton34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton34.BorderColor = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButton34.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton34.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton34.Depth = CType(2, Short)
        Me.MyCommandButton34.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseDown
        Me.MyCommandButton34.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton34.DropDownPicture = Nothing
        Me.MyCommandButton34.DropDownWidth = CType(18, Short)
        Me.MyCommandButton34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButton34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton34.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.MyCommandButton34.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton34.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton34.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton34.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton34.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton34.Image = Nothing
        Me.MyCommandButton34.ImageDisabled = Nothing
        Me.MyCommandButton34.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton34.ImageDown = Nothing
        Me.MyCommandButton34.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton34.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton34.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton34.ImageFocus = Nothing
        Me.MyCommandButton34.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton34.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton34.ImageOver = Nothing
        Me.MyCommandButton34.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton34.Location = New System.Drawing.Point(321, 145)
        Me.MyCommandButton34.Name = "MyCommandButton34"
        Me.MyCommandButton34.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton34.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton34.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButton34.TabIndex = 56
        Me.MyCommandButton34.Text = "Mirror text"
        Me.MyCommandButton34.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Mirror
        Me.MyCommandButton34.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton34.TextEffectSize = 1.5!
        Me.MyCommandButton34.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton34.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton34.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton34.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton34.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton34.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButton34.UseVisualStyleBackColor = False
        '
        'MyCommandButton35
        '
        Me.MyCommandButton35.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2003
        Me.MyCommandButton35.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton35.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeBlue
        Me.MyCommandButton35.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton35.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton35.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton35.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton35.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton35.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton35.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton35.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton35.Depth = CType(2, Short)
        Me.MyCommandButton35.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton35.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton35.DropDownPicture = Nothing
        Me.MyCommandButton35.DropDownWidth = CType(18, Short)
        Me.MyCommandButton35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyCommandButton35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton35.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton35.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton35.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton35.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButton35.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton35.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton35.Image = Nothing
        Me.MyCommandButton35.ImageDisabled = Nothing
        Me.MyCommandButton35.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton35.ImageDown = Nothing
        Me.MyCommandButton35.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton35.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton35.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton35.ImageFocus = Nothing
        Me.MyCommandButton35.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton35.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton35.ImageOver = Nothing
        Me.MyCommandButton35.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton35.Location = New System.Drawing.Point(170, 145)
        Me.MyCommandButton35.Name = "MyCommandButton35"
        Me.MyCommandButton35.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton35.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton35.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButton35.TabIndex = 54
        Me.MyCommandButton35.Text = "Glow the text"
        Me.MyCommandButton35.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Glow
        Me.MyCommandButton35.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton35.TextEffectSize = 8.0!
        Me.MyCommandButton35.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton35.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton35.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton35.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton35.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton35.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButton35.UseVisualStyleBackColor = False
        '
        'MyCommandButton36
        '
        Me.MyCommandButton36.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2010Beta
        Me.MyCommandButton36.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton36.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecPearBlue
        Me.MyCommandButton36.BackColor = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.MyCommandButton36.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.MyCommandButton36.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MyCommandButton36.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(197, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(209, Byte), Integer))
        Me.MyCommandButton36.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(103, Byte), Integer))
        Me.MyCommandButton36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton36.BorderColor = System.Drawing.Color.FromArgb(CType(CType(127, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.MyCommandButton36.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton36.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton36.Depth = CType(2, Short)
        Me.MyCommandButton36.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton36.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton36.DropDownPicture = Nothing
        Me.MyCommandButton36.DropDownWidth = CType(18, Short)
        Me.MyCommandButton36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton36.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton36.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton36.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton36.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButton36.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton36.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton36.Image = Nothing
        Me.MyCommandButton36.ImageDisabled = Nothing
        Me.MyCommandButton36.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton36.ImageDown = Nothing
        Me.MyCommandButton36.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton36.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton36.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton36.ImageFocus = Nothing
        Me.MyCommandButton36.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton36.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton36.ImageOver = Nothing
        Me.MyCommandButton36.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton36.Location = New System.Drawing.Point(170, 85)
        Me.MyCommandButton36.Name = "MyCommandButton36"
        Me.MyCommandButton36.ShowFocus = False
        Me.MyCommandButton36.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton36.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton36.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.ecSound
        Me.MyCommandButton36.TabIndex = 52
        Me.MyCommandButton36.Text = "Fade text on events"
        Me.MyCommandButton36.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.ecText_Emossed
        Me.MyCommandButton36.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseDown
        Me.MyCommandButton36.TextEffectSize = 1.0!
        Me.MyCommandButton36.TextFadeCycle = CType(-1, Short)
        Me.MyCommandButton36.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseOver
        Me.MyCommandButton36.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton36.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton36.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton36.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.ecBalloon
        Me.MyCommandButton36.UseVisualStyleBackColor = False
        '
        'lblText_Intro
        '
        Me.lblText_Intro.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText_Intro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblText_Intro.Location = New System.Drawing.Point(4, 23)
        Me.lblText_Intro.Name = "lblText_Intro"
        Me.lblText_Intro.Size = New System.Drawing.Size(602, 30)
        Me.lblText_Intro.TabIndex = 50
        Me.lblText_Intro.Text = "Control text features by events (click, focus, mouse over,...)"
        Me.lblText_Intro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlToolTip
        '
        Me.pnlToolTip.BackColor = System.Drawing.Color.White
        Me.pnlToolTip.Controls.Add(Me.MyCommandButton42)
        Me.pnlToolTip.Controls.Add(Me.MyCommandButton41)
        Me.pnlToolTip.Controls.Add(Me.lblToolTip_Intro)
        Me.pnlToolTip.Location = New System.Drawing.Point(172, 0)
        Me.pnlToolTip.Name = "pnlToolTip"
        Me.pnlToolTip.Size = New System.Drawing.Size(609, 455)
        Me.pnlToolTip.TabIndex = 79
        '
        'MyCommandButton42
        '
        Me.MyCommandButton42.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.ecOffice2013
        Me.MyCommandButton42.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.ecCustom
        Me.MyCommandButton42.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.ecThemeBlack
        Me.MyCommandButton42.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.MyCommandButton42.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.MyCommandButton42.BackColorDown = System.Drawing.Color.Black
        Me.MyCommandButton42.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MyCommandButton42.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.MyCommandButton42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton42.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.MyCommandButton42.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ecDefault
        Me.MyCommandButton42.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.ecDefaultThemes
        Me.MyCommandButton42.Depth = CType(2, Short)
        Me.MyCommandButton42.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.ecMouseDown
        Me.MyCommandButton42.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.ecDepthDefault
        Me.MyCommandButton42.DropDownPicture = Nothing
        Me.MyCommandButton42.DropDownWidth = CType(18, Short)
        Me.MyCommandButton42.ForeColor = System.Drawing.Color.White
        Me.MyCommandButton42.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton42.ForeColorDown = System.Drawing.Color.White
        Me.MyCommandButton42.ForeColorFocus = System.Drawing.Color.White
        Me.MyCommandButton42.ForeColorOver = System.Drawing.Color.White
        Me.MyCommandButton42.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton42.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.ecGradientVertical
        Me.MyCommandButton42.Image = Nothing
        Me.MyCommandButton42.ImageDisabled = Nothing
        Me.MyCommandButton42.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton42.ImageDown = Nothing
        Me.MyCommandButton42.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton42.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.ecDefault
        Me.MyCommandButton42.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ecPropertyChanged
        Me.MyCommandButton42.ImageFocus = Nothing
        Me.MyCommandButton42.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
        Me.MyCommandButton42.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton42.ImageOver = Nothing
        Me.MyCommandButton42.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.ecDefault
    End Sub
End Class
