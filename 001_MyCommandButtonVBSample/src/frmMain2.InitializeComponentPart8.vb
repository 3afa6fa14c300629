Partial Class frmMain2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain2))
        '
        'MyCommandButton30
        '
        Me.MyCommandButton30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton30.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton30.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton30.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton30.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton30.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton30.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.Simple
        Me.MyCommandButton30.Image = CType(resources.GetObject("MyCommandButton30.Image"), System.Drawing.Image)
        Me.MyCommandButton30.ImageDisabled = Nothing
        Me.MyCommandButton30.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton30.ImageDown = Nothing
        Me.MyCommandButton30.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton30.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.NoEffect
        Me.MyCommandButton30.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton30.ImageFocus = Nothing
        Me.MyCommandButton30.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton30.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton30.ImageOver = Nothing
        Me.MyCommandButton30.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton30.ImageStretch = True
        Me.MyCommandButton30.Location = New System.Drawing.Point(110, 245)
        Me.MyCommandButton30.Name = "MyCommandButton30"
        Me.MyCommandButton30.ShowFocus = False
        Me.MyCommandButton30.Size = New System.Drawing.Size(115, 27)
        Me.MyCommandButton30.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton30.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.wavNAudio
        Me.MyCommandButton30.TabIndex = 56
        Me.MyCommandButton30.Text = "Image stretch"
        Me.MyCommandButton30.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.SunkenShadow
        Me.MyCommandButton30.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NoEvent
        Me.MyCommandButton30.TextEffectSize = 5.0!
        Me.MyCommandButton30.TextFadeCycle = -1
        Me.MyCommandButton30.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton30.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton30.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton30.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton30.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Ballon
        Me.MyCommandButton30.UseVisualStyleBackColor = False
        '
        'lblImage_Strech
        '
        Me.lblImage_Strech.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImage_Strech.Location = New System.Drawing.Point(231, 244)
        Me.lblImage_Strech.Name = "lblImage_Strech"
        Me.lblImage_Strech.Size = New System.Drawing.Size(323, 44)
        Me.lblImage_Strech.TabIndex = 55
        Me.lblImage_Strech.Text = "You can stretch image on all surface"
        '
        'MyCommandButton24
        '
        Me.MyCommandButton24.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.NoBorder
        Me.MyCommandButton24.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.VB6Classic
        Me.MyCommandButton24.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office
        Me.MyCommandButton24.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton24.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton24.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton24.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton24.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton24.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.NoEvent
        Me.MyCommandButton24.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Gradient
        Me.MyCommandButton24.Depth = CType(2, Short)
        Me.MyCommandButton24.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOut
        Me.MyCommandButton24.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.VB6Classic
        Me.MyCommandButton24.DropDownPicture = Nothing
        Me.MyCommandButton24.DropDownWidth = CType(18, Short)
        Me.MyCommandButton24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton24.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton24.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton24.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton24.ForeColorOver = System.Drawing.SystemColors.HotTrack
        Me.MyCommandButton24.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton24.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.Simple
        Me.MyCommandButton24.Image = CType(resources.GetObject("MyCommandButton24.Image"), System.Drawing.Image)
        Me.MyCommandButton24.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MyCommandButton24.ImageDisabled = Nothing
        Me.MyCommandButton24.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton24.ImageDown = CType(resources.GetObject("MyCommandButton24.ImageDown"), System.Drawing.Image)
        Me.MyCommandButton24.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.BrightnessDown
        Me.MyCommandButton24.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.NoEffect
        Me.MyCommandButton24.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton24.ImageFocus = CType(resources.GetObject("MyCommandButton24.ImageFocus"), System.Drawing.Image)
        Me.MyCommandButton24.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.DarknessDown
        Me.MyCommandButton24.ImageOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton24.ImageOver = CType(resources.GetObject("MyCommandButton24.ImageOver"), System.Drawing.Image)
        Me.MyCommandButton24.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Gamma
        Me.MyCommandButton24.Location = New System.Drawing.Point(110, 170)
        Me.MyCommandButton24.Name = "MyCommandButton24"
        Me.MyCommandButton24.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton24.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton24.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.wavNAudio
        Me.MyCommandButton24.TabIndex = 54
        Me.MyCommandButton24.Text = "Image effects"
        Me.MyCommandButton24.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Shadow
        Me.MyCommandButton24.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NoEvent
        Me.MyCommandButton24.TextEffectSize = 1.0!
        Me.MyCommandButton24.TextFadeCycle = -1
        Me.MyCommandButton24.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton24.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.MyCommandButton24.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton24.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton24.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Ballon
        Me.MyCommandButton24.UseVisualStyleBackColor = False
        '
        'lblImage_Effects
        '
        Me.lblImage_Effects.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImage_Effects.Location = New System.Drawing.Point(231, 170)
        Me.lblImage_Effects.Name = "lblImage_Effects"
        Me.lblImage_Effects.Size = New System.Drawing.Size(323, 54)
        Me.lblImage_Effects.TabIndex = 53
        Me.lblImage_Effects.Text = "For each state you can set an effect from original image (lighter, darkness,...)"
        '
        'MyCommandButton38
        '
        Me.MyCommandButton38.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.NoBorder
        Me.MyCommandButton38.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.VB6Classic
        Me.MyCommandButton38.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Office
        Me.MyCommandButton38.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton38.BackColorDisabled = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.MyCommandButton38.BackColorDown = System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(209, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.MyCommandButton38.BackColorFocus = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Me.MyCommandButton38.BackColorOver = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.MyCommandButton38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MyCommandButton38.BorderColor = System.Drawing.Color.FromArgb(CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.MyCommandButton38.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.NoEvent
        Me.MyCommandButton38.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Gradient
        Me.MyCommandButton38.Depth = CType(2, Short)
        Me.MyCommandButton38.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOut
        Me.MyCommandButton38.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.VB6Classic
        Me.MyCommandButton38.DropDownPicture = Nothing
        Me.MyCommandButton38.DropDownWidth = CType(18, Short)
        Me.MyCommandButton38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton38.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Me.MyCommandButton38.ForeColorDown = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton38.ForeColorFocus = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton38.ForeColorOver = System.Drawing.SystemColors.ControlText
        Me.MyCommandButton38.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.MyCommandButton38.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.Simple
        Me.MyCommandButton38.Image = CType(resources.GetObject("MyCommandButton38.Image"), System.Drawing.Image)
        Me.MyCommandButton38.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MyCommandButton38.ImageDisabled = CType(resources.GetObject("MyCommandButton38.ImageDisabled"), System.Drawing.Image)
        Me.MyCommandButton38.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton38.ImageDown = CType(resources.GetObject("MyCommandButton38.ImageDown"), System.Drawing.Image)
        Me.MyCommandButton38.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton38.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.NoEffect
        Me.MyCommandButton38.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton38.ImageFocus = CType(resources.GetObject("MyCommandButton38.ImageFocus"), System.Drawing.Image)
        Me.MyCommandButton38.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton38.ImageOffset = New System.Drawing.Point(0, 3)
        Me.MyCommandButton38.ImageOver = CType(resources.GetObject("MyCommandButton38.ImageOver"), System.Drawing.Image)
        Me.MyCommandButton38.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal
        Me.MyCommandButton38.Location = New System.Drawing.Point(110, 95)
        Me.MyCommandButton38.Name = "MyCommandButton38"
        Me.MyCommandButton38.Size = New System.Drawing.Size(115, 54)
        Me.MyCommandButton38.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton38.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.wavNAudio
        Me.MyCommandButton38.TabIndex = 52
        Me.MyCommandButton38.Text = "Image for each state"
        Me.MyCommandButton38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.MyCommandButton38.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Shadow
        Me.MyCommandButton38.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOut
        Me.MyCommandButton38.TextEffectSize = 1.0!
        Me.MyCommandButton38.TextFadeCycle = -1
        Me.MyCommandButton38.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.MouseOverAndClick
        Me.MyCommandButton38.TextFadeSpeed = CType(10, Short)
        Me.MyCommandButton38.TextOffset = New System.Drawing.Point(0, 0)
        Me.MyCommandButton38.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.MyCommandButton38.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Ballon
        Me.MyCommandButton38.UseVisualStyleBackColor = False
        '
        'lblImage_States
        '
        Me.lblImage_States.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImage_States.Location = New System.Drawing.Point(231, 95)
        Me.lblImage_States.Name = "lblImage_States"
        Me.lblImage_States.Size = New System.Drawing.Size(323, 54)
        Me.lblImage_States.TabIndex = 51
        Me.lblImage_States.Text = "You can set a different image for each button state (normal, down, mouse over,...)"
        '
        'lblImage_Intro
        '
        Me.lblImage_Intro.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblImage_Intro.ForeColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.lblImage_Intro.Location = New System.Drawing.Point(1, 23)
        Me.lblImage_Intro.Name = "lblImage_Intro"
        Me.lblImage_Intro.Size = New System.Drawing.Size(609, 30)
        Me.lblImage_Intro.TabIndex = 50
        Me.lblImage_Intro.Text = "Total control on your image, some examples:"
        Me.lblImage_Intro.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmMain2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(780, 454)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlAppearanceV2)
        Me.Controls.Add(Me.pnlOther)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlText)
        Me.Controls.Add(Me.pnlToolTip)
        Me.Controls.Add(Me.pnlMode)
        Me.Controls.Add(Me.pnlImage)
        Me.Controls.Add(Me.pnlAppearanceV1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmMain2"
        Me.Text = "Sample My Command Button .NET V2 - (c) Namtuk.com"
        Me.Panel1.ResumeLayout(False)
        Me.pnlAppearanceV1.ResumeLayout(False)
        Me.pnlAppearanceV2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.pnlOther.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlText.ResumeLayout(False)
        Me.pnlToolTip.ResumeLayout(False)
        Me.pnlMode.ResumeLayout(False)
        Me.pnlImage.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

End Class
