/*
 * Sets colors, fonts, images, positions and per-state effects for the form's custom buttons,
 * panels and labels.
 */
using System;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Text;
using System.Windows.Forms;

namespace MyCommandButton_CSHARP_Sample
{
    public partial class frmMain2 : System.Windows.Forms.Form
    {
        /// <summary>
        /// Reads images and text from the form's resources; every referenced control must already
        /// be created, or assignment throws.
        /// </summary>
        private void InitializeComponentPart3()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmMain2));

            MyCommandButtonNET2.TextFadeCycle = -1;
            MyCommandButtonNET2.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET2.TextFadeSpeed = 10;
            MyCommandButtonNET2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            MyCommandButtonNET2.TextOffset = new Point(0, 0);
            MyCommandButtonNET2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButtonNET2.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButtonNET2.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET1
            // 
            MyCommandButtonNET1.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Metro_1;
            MyCommandButtonNET1.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Normal;
            MyCommandButtonNET1.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButtonNET1.BackColor = Color.Transparent;
            MyCommandButtonNET1.BackColorDisabled = Color.Transparent;
            MyCommandButtonNET1.BackColorDown = Color.White;
            MyCommandButtonNET1.BackColorFocus = Color.Gray;
            MyCommandButtonNET1.BackColorOver = Color.Gray;
            MyCommandButtonNET1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButtonNET1.BorderColor = Color.White;
            MyCommandButtonNET1.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButtonNET1.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButtonNET1.Depth = 2;
            MyCommandButtonNET1.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET1.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButtonNET1.DropDownPicture = null;
            MyCommandButtonNET1.DropDownWidth = 18;
            MyCommandButtonNET1.Font = new System.Drawing.Font("Segoe UI", 10F, System.Drawing.FontStyle.Bold);
            MyCommandButtonNET1.ForeColor = Color.White;
            MyCommandButtonNET1.ForeColorDisabled = SystemColors.GrayText;
            MyCommandButtonNET1.ForeColorDown = Color.Black;
            MyCommandButtonNET1.ForeColorFocus = Color.White;
            MyCommandButtonNET1.ForeColorOver = Color.White;
            MyCommandButtonNET1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButtonNET1.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButtonNET1.Image = null;
            MyCommandButtonNET1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            MyCommandButtonNET1.ImageDisabled = null;
            MyCommandButtonNET1.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET1.ImageDown = null;
            MyCommandButtonNET1.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET1.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButtonNET1.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET1.ImageFocus = null;
            MyCommandButtonNET1.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET1.ImageOffset = new Point(0, 0);
            MyCommandButtonNET1.ImageOver = null;
            MyCommandButtonNET1.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET1.Location = new Point(12, 11);
            MyCommandButtonNET1.Name = "MyCommandButtonNET1";
            MyCommandButtonNET1.ShowFocus = false;
            MyCommandButtonNET1.Size = new Size(105, 27);
            MyCommandButtonNET1.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET1.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButtonNET1.TabIndex = 0;
            MyCommandButtonNET1.Text = "Metro 1";
            MyCommandButtonNET1.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Full_No_Effect;
            MyCommandButtonNET1.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET1.TextEffectSize = 1f;
            MyCommandButtonNET1.TextFadeCycle = -1;
            MyCommandButtonNET1.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET1.TextFadeSpeed = 10;
            MyCommandButtonNET1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            MyCommandButtonNET1.TextOffset = new Point(0, 0);
            MyCommandButtonNET1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButtonNET1.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButtonNET1.UseVisualStyleBackColor = false;
            // 
            // Panel3
            // 
            Panel3.BackgroundImage = ((System.Drawing.Image)(resources.GetObject("Panel3.BackgroundImage")));
            Panel3.Controls.Add(MyCommandButtonNET11);
            Panel3.Controls.Add(MyCommandButtonNET10);
            Panel3.Controls.Add(MyCommandButtonNET9);
            Panel3.Controls.Add(MyCommandButtonNET6);
            Panel3.Location = new Point(13, 163);
            Panel3.Name = "Panel3";
            Panel3.Size = new Size(587, 86);
            Panel3.TabIndex = 104;
            // 
            // MyCommandButtonNET11
            // 
            MyCommandButtonNET11.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office_2010;
            MyCommandButtonNET11.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Normal;
            MyCommandButtonNET11.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButtonNET11.BackColor = Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButtonNET11.BackColorDisabled = Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButtonNET11.BackColorDown = Color.FromArgb(((int)(((Byte)(224)))), ((int)(((Byte)(224)))), ((int)(((Byte)(224)))));
            MyCommandButtonNET11.BackColorFocus = Color.Silver;
            MyCommandButtonNET11.BackColorOver = Color.Silver;
            MyCommandButtonNET11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButtonNET11.BorderColor = Color.Gray;
            MyCommandButtonNET11.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButtonNET11.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButtonNET11.Depth = 2;
            MyCommandButtonNET11.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_Up;
            MyCommandButtonNET11.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButtonNET11.DropDownPicture = null;
            MyCommandButtonNET11.DropDownWidth = 18;
            MyCommandButtonNET11.Font = new System.Drawing.Font("Microsoft Sans Serif", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            MyCommandButtonNET11.ForeColor = Color.White;
            MyCommandButtonNET11.ForeColorDisabled = Color.FromArgb(((int)(((Byte)(200)))), ((int)(((Byte)(200)))), ((int)(((Byte)(201)))));
            MyCommandButtonNET11.ForeColorDown = Color.Silver;
            MyCommandButtonNET11.ForeColorFocus = Color.Silver;
            MyCommandButtonNET11.ForeColorOver = SystemColors.ActiveCaption;
            MyCommandButtonNET11.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButtonNET11.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButtonNET11.Image = null;
            MyCommandButtonNET11.ImageDisabled = null;
            MyCommandButtonNET11.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET11.ImageDown = null;
            MyCommandButtonNET11.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET11.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButtonNET11.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET11.ImageFocus = null;
            MyCommandButtonNET11.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET11.ImageOffset = new Point(0, 0);
            MyCommandButtonNET11.ImageOver = null;
            MyCommandButtonNET11.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET11.Location = new Point(455, 9);
            MyCommandButtonNET11.Name = "MyCommandButtonNET11";
            MyCommandButtonNET11.ShowFocus = false;
            MyCommandButtonNET11.Size = new Size(115, 65);
            MyCommandButtonNET11.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET11.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButtonNET11.TabIndex = 3;
            MyCommandButtonNET11.Text = "Customized";
            MyCommandButtonNET11.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Fade_Length_Flat_Fade;
            MyCommandButtonNET11.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButtonNET11.TextEffectSize = 8f;
            MyCommandButtonNET11.TextFadeCycle = -1;
            MyCommandButtonNET11.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET11.TextFadeSpeed = 10;
            MyCommandButtonNET11.TextOffset = new Point(0, 0);
            MyCommandButtonNET11.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButtonNET11.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButtonNET11.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET10
            // 
            MyCommandButtonNET10.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office_2010;
            MyCommandButtonNET10.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Drop_Down;
            MyCommandButtonNET10.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButtonNET10.BackColor = System.Drawing.Color.FromArgb(221, 221, 221);
            MyCommandButtonNET10.BackColorDisabled = Color.FromArgb(221, 221, 221);
            MyCommandButtonNET10.BackColorDown = Color.FromArgb(255, 228, 138);
            MyCommandButtonNET10.BackColorFocus = Color.FromArgb(255, 216, 108);
            MyCommandButtonNET10.BackColorOver = Color.FromArgb(255, 225, 118);
            MyCommandButtonNET10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButtonNET10.BorderColor = Color.FromArgb(247, 200, 64);
            MyCommandButtonNET10.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButtonNET10.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButtonNET10.Depth = 2;
            MyCommandButtonNET10.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET10.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButtonNET10.DropDownPicture = null;
            MyCommandButtonNET10.DropDownWidth = 18;
            MyCommandButtonNET10.ForeColor = SystemColors.ControlText;
            MyCommandButtonNET10.ForeColorDisabled = Color.FromArgb(((int)(((Byte)(200)))), ((int)(((Byte)(200)))), ((int)(((Byte)(201)))));
            MyCommandButtonNET10.ForeColorDown = SystemColors.ControlText;
            MyCommandButtonNET10.ForeColorFocus = SystemColors.ControlText;
            MyCommandButtonNET10.ForeColorOver = SystemColors.ControlText;
            MyCommandButtonNET10.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButtonNET10.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButtonNET10.Image = ((Image)(resources.GetObject("MyCommandButtonNET10.Image")));

            MyCommandButtonNET10.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            MyCommandButtonNET10.ImageDisabled = null;
            MyCommandButtonNET10.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET10.ImageDown = null;
            MyCommandButtonNET10.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET10.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButtonNET10.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET10.ImageFocus = null;
            MyCommandButtonNET10.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET10.ImageOffset = new Point(0, 2);
            MyCommandButtonNET10.ImageOver = null;
            MyCommandButtonNET10.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET10.Location = new Point(308, 9);
            MyCommandButtonNET10.Name = "MyCommandButtonNET10";
            MyCommandButtonNET10.ShowFocus = false;
            MyCommandButtonNET10.Size = new Size(115, 65);
            MyCommandButtonNET10.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET10.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButtonNET10.TabIndex = 2;
            MyCommandButtonNET10.Text = "Drop down";
            MyCommandButtonNET10.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Full_No_Effect;
            MyCommandButtonNET10.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET10.TextEffectSize = 1f;
            MyCommandButtonNET10.TextFadeCycle = -1;
            MyCommandButtonNET10.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET10.TextFadeSpeed = 10;
            MyCommandButtonNET10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            MyCommandButtonNET10.TextOffset = new Point(0, -2);
            MyCommandButtonNET10.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButtonNET10.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButtonNET10.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET9
            // 
            MyCommandButtonNET9.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office_2010;
            MyCommandButtonNET9.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Toggle_Button;
            MyCommandButtonNET9.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButtonNET9.BackColor = System.Drawing.Color.FromArgb(221, 221, 221);
            MyCommandButtonNET9.BackColorDisabled = Color.FromArgb(221, 221, 221);
            MyCommandButtonNET9.BackColorDown = Color.FromArgb(255, 228, 138);
            MyCommandButtonNET9.BackColorFocus = Color.FromArgb(255, 216, 108);
            MyCommandButtonNET9.BackColorOver = Color.FromArgb(255, 225, 118);
            MyCommandButtonNET9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButtonNET9.BorderColor = Color.FromArgb(247, 200, 64);
            MyCommandButtonNET9.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButtonNET9.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButtonNET9.Depth = 2;
            MyCommandButtonNET9.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET9.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButtonNET9.DropDownPicture = null;
            MyCommandButtonNET9.DropDownWidth = 18;
            MyCommandButtonNET9.ForeColor = SystemColors.ControlText;
            MyCommandButtonNET9.ForeColorDisabled = Color.FromArgb(((int)(((Byte)(200)))), ((int)(((Byte)(200)))), ((int)(((Byte)(201)))));
            MyCommandButtonNET9.ForeColorDown = SystemColors.ControlText;
            MyCommandButtonNET9.ForeColorFocus = SystemColors.ControlText;
            MyCommandButtonNET9.ForeColorOver = SystemColors.ControlText;
            MyCommandButtonNET9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButtonNET9.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButtonNET9.Image = ((Image)(resources.GetObject("MyCommandButtonNET9.Image")));

            MyCommandButtonNET9.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            MyCommandButtonNET9.ImageDisabled = null;
            MyCommandButtonNET9.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET9.ImageDown = null;
            MyCommandButtonNET9.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET9.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButtonNET9.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET9.ImageFocus = null;
            MyCommandButtonNET9.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET9.ImageOffset = new Point(0, 3);
            MyCommandButtonNET9.ImageOver = null;
            MyCommandButtonNET9.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET9.Location = new Point(166, 9);
            MyCommandButtonNET9.Name = "MyCommandButtonNET9";
            MyCommandButtonNET9.ShowFocus = false;
            MyCommandButtonNET9.Size = new Size(115, 65);
            MyCommandButtonNET9.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET9.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButtonNET9.TabIndex = 1;
            MyCommandButtonNET9.Text = "Toggle mode";
            MyCommandButtonNET9.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Full_No_Effect;
            MyCommandButtonNET9.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET9.TextEffectSize = 1f;
            MyCommandButtonNET9.TextFadeCycle = -1;
            MyCommandButtonNET9.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET9.TextFadeSpeed = 10;
            MyCommandButtonNET9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText;
            MyCommandButtonNET9.TextOffset = new Point(0, -5);
            MyCommandButtonNET9.ToggleValue = true;
            MyCommandButtonNET9.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButtonNET9.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButtonNET9.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET6
            // 
            MyCommandButtonNET6.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office_2010;
            MyCommandButtonNET6.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Normal;
            MyCommandButtonNET6.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButtonNET6.BackColor = Color.FromArgb(221, 221, 221);
            MyCommandButtonNET6.BackColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButtonNET6.BackColorDown = System.Drawing.Color.FromArgb(((int)(((Byte)(255)))), ((int)(((Byte)(228)))), ((int)(((Byte)(138)))));
            MyCommandButtonNET6.BackColorFocus = System.Drawing.Color.FromArgb(((int)(((Byte)(255)))), ((int)(((Byte)(216)))), ((int)(((Byte)(108)))));
            MyCommandButtonNET6.BackColorOver = System.Drawing.Color.FromArgb(((int)(((Byte)(255)))), ((int)(((Byte)(225)))), ((int)(((Byte)(118)))));
            MyCommandButtonNET6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButtonNET6.BorderColor = System.Drawing.Color.FromArgb(((int)(((Byte)(247)))), ((int)(((Byte)(200)))), ((int)(((Byte)(64)))));
            MyCommandButtonNET6.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButtonNET6.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButtonNET6.Depth = 2;
            MyCommandButtonNET6.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET6.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButtonNET6.DropDownPicture = null;
            MyCommandButtonNET6.DropDownWidth = 18;
            MyCommandButtonNET6.ForeColor = SystemColors.ControlText;
            MyCommandButtonNET6.ForeColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(200)))), ((int)(((Byte)(200)))), ((int)(((Byte)(201)))));
            MyCommandButtonNET6.ForeColorDown = SystemColors.ControlText;
            MyCommandButtonNET6.ForeColorFocus = SystemColors.ControlText;
            MyCommandButtonNET6.ForeColorOver = SystemColors.ControlText;
            MyCommandButtonNET6.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButtonNET6.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButtonNET6.Image = ((System.Drawing.Image)(resources.GetObject("MyCommandButtonNET6.Image")));

            MyCommandButtonNET6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            MyCommandButtonNET6.ImageDisabled = null;
            MyCommandButtonNET6.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET6.ImageDown = null;
            MyCommandButtonNET6.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET6.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButtonNET6.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET6.ImageFocus = null;
            MyCommandButtonNET6.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET6.ImageOffset = new Point(0, 0);
            MyCommandButtonNET6.ImageOver = null;
            MyCommandButtonNET6.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButtonNET6.Location = new Point(12, 9);
            MyCommandButtonNET6.Name = "MyCommandButtonNET6";
            MyCommandButtonNET6.ShowFocus = false;
            MyCommandButtonNET6.Size = new Size(115, 65);
            MyCommandButtonNET6.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET6.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButtonNET6.TabIndex = 0;
            MyCommandButtonNET6.Text = "Office 2010 Menu";
            MyCommandButtonNET6.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Full_No_Effect;
            MyCommandButtonNET6.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET6.TextEffectSize = 1f;
            MyCommandButtonNET6.TextFadeCycle = -1;
            MyCommandButtonNET6.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButtonNET6.TextFadeSpeed = 10;
            MyCommandButtonNET6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            MyCommandButtonNET6.TextOffset = new Point(0, 0);
            MyCommandButtonNET6.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButtonNET6.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButtonNET6.ToolTipText = "Create modern menu";
            MyCommandButtonNET6.ToolTipTitle = "Menu button";
            MyCommandButtonNET6.UseVisualStyleBackColor = false;
            // 
            // cmdOutlook4
            // 
            cmdOutlook4.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Outlook_2007;
            cmdOutlook4.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Toggle_Button;
            cmdOutlook4.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.OS_X_Theme;
            cmdOutlook4.BackColor = System.Drawing.Color.FromArgb(72, 72, 72);
            cmdOutlook4.BackColorDisabled = System.Drawing.Color.FromArgb(91, 91, 91);
            cmdOutlook4.BackColorDown = System.Drawing.Color.FromArgb(72, 72, 72);
            cmdOutlook4.BackColorFocus = System.Drawing.Color.FromArgb(126, 126, 126);
            cmdOutlook4.BackColorOver = System.Drawing.Color.FromArgb(80, 80, 80);
            cmdOutlook4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            cmdOutlook4.BorderColor = System.Drawing.Color.FromArgb(46, 46, 46);
            cmdOutlook4.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            cmdOutlook4.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            cmdOutlook4.Depth = 2;
            cmdOutlook4.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdOutlook4.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            cmdOutlook4.DropDownPicture = null;
            cmdOutlook4.DropDownWidth = 18;
            cmdOutlook4.ForeColor = Color.Black;
            cmdOutlook4.ForeColorDisabled = SystemColors.GrayText;
            cmdOutlook4.ForeColorDown = Color.White;
            cmdOutlook4.ForeColorFocus = Color.White;
            cmdOutlook4.ForeColorOver = Color.White;
            cmdOutlook4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            cmdOutlook4.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            cmdOutlook4.Image = ((System.Drawing.Image)(resources.GetObject("cmdOutlook4.Image")));
            cmdOutlook4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            cmdOutlook4.ImageDisabled = null;
            cmdOutlook4.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdOutlook4.ImageDown = null;
            cmdOutlook4.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdOutlook4.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            cmdOutlook4.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdOutlook4.ImageFocus = null;
            cmdOutlook4.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdOutlook4.ImageOffset = new Point(3, 0);
            cmdOutlook4.ImageOver = null;
            cmdOutlook4.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdOutlook4.Location = new Point(214, 413);
            cmdOutlook4.Name = "cmdOutlook4";
            cmdOutlook4.ShowFocus = false;
            cmdOutlook4.Size = new Size(185, 27);
            cmdOutlook4.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdOutlook4.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            cmdOutlook4.TabIndex = 101;
            cmdOutlook4.Text = "Calendar";
            cmdOutlook4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            cmdOutlook4.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Full_No_Effect;
            cmdOutlook4.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdOutlook4.TextEffectSize = 1f;
            cmdOutlook4.TextFadeCycle = -1;
            cmdOutlook4.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdOutlook4.TextFadeSpeed = 10;
            cmdOutlook4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            cmdOutlook4.TextOffset = new Point(0, 0);
            cmdOutlook4.ToggleValue = true;
            cmdOutlook4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            cmdOutlook4.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            cmdOutlook4.UseVisualStyleBackColor = false;
            // 
            // lblOther_Try
            // 
            lblOther_Try.Font = new System.Drawing.Font("Segoe UI Semibold", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblOther_Try.ForeColor = Color.FromArgb(33, 122, 176);
            lblOther_Try.Location = new Point(6, 249);
            lblOther_Try.Name = "lblOther_Try";
            lblOther_Try.Size = new Size(596, 89);
            lblOther_Try.TabIndex = 1;
            lblOther_Try.Text = "Very easy to use, " + '\r' + '\n' + "add it to your .NET application," + '\r' + '\n' + "try it now..." + '\r' + '\n' + "";
            lblOther_Try.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // lblOther_List
            // 
            lblOther_List.Font = new System.Drawing.Font("Segoe UI", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblOther_List.ForeColor = Color.FromArgb(33, 122, 176);
            lblOther_List.Location = new Point(3, 69);
            lblOther_List.Name = "lblOther_List";
            lblOther_List.Size = new Size(602, 168);
            lblOther_List.TabIndex = 0;
            lblOther_List.Text = resources.GetString("lblOther_List.Text");
            lblOther_List.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // pnlOther
            // 
            pnlOther.BackColor = System.Drawing.Color.White;
            pnlOther.Controls.Add(lblOther_Try);
            pnlOther.Controls.Add(lblOther_List);
            pnlOther.Location = new Point(172, 0);
            pnlOther.Name = "pnlOther";
            pnlOther.Size = new Size(609, 455);
            pnlOther.TabIndex = 85;
            // 
            // cmdDropDown4
            // 
            cmdDropDown4.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Metro_2;
            cmdDropDown4.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Drop_Down;
            cmdDropDown4.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            cmdDropDown4.BackColor = System.Drawing.Color.Silver;
            cmdDropDown4.BackColorDisabled = System.Drawing.Color.Silver;
            cmdDropDown4.BackColorDown = System.Drawing.Color.Black;
            cmdDropDown4.BackColorFocus = System.Drawing.Color.Silver;
            cmdDropDown4.BackColorOver = System.Drawing.Color.LightGray;
            cmdDropDown4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            cmdDropDown4.BorderColor = System.Drawing.Color.Silver;
            cmdDropDown4.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown4.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            cmdDropDown4.Depth = 2;
            cmdDropDown4.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown4.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            cmdDropDown4.DropDownPicture = null;
            cmdDropDown4.DropDownWidth = 18;
            cmdDropDown4.Font = new System.Drawing.Font("Segoe UI", 10F, System.Drawing.FontStyle.Bold);
            cmdDropDown4.ForeColor = Color.Black;
            cmdDropDown4.ForeColorDisabled = SystemColors.GrayText;
            cmdDropDown4.ForeColorDown = Color.White;
            cmdDropDown4.ForeColorFocus = Color.Black;
            cmdDropDown4.ForeColorOver = Color.Black;
            cmdDropDown4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            cmdDropDown4.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            cmdDropDown4.Image = ((System.Drawing.Image)(resources.GetObject("cmdDropDown4.Image")));
            cmdDropDown4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            cmdDropDown4.ImageDisabled = null;
            cmdDropDown4.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown4.ImageDown = null;
            cmdDropDown4.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown4.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            cmdDropDown4.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown4.ImageFocus = null;
            cmdDropDown4.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown4.ImageOffset = new Point(0, 0);
            cmdDropDown4.ImageOver = null;
            cmdDropDown4.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown4.Location = new Point(429, 237);
            cmdDropDown4.Name = "cmdDropDown4";
            cmdDropDown4.ShowFocus = false;
            cmdDropDown4.Size = new Size(115, 54);
            cmdDropDown4.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;

            cmdDropDown4.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            cmdDropDown4.TabIndex = 60;
            cmdDropDown4.Text = "METRO 2";
            cmdDropDown4.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Fade_Length_Normal_Fade;
            cmdDropDown4.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown4.TextEffectSize = 1f;
            cmdDropDown4.TextFadeCycle = -1;
            cmdDropDown4.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown4.TextFadeSpeed = 10;
            cmdDropDown4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            cmdDropDown4.TextOffset = new Point(0, 0);
            cmdDropDown4.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            cmdDropDown4.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            cmdDropDown4.UseVisualStyleBackColor = false;
            // 
            // lblImage_Effects
            // 
            lblImage_Effects.Font = new System.Drawing.Font("Segoe UI", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblImage_Effects.Location = new Point(231, 170);
            lblImage_Effects.Name = "lblImage_Effects";
            lblImage_Effects.Size = new Size(323, 54);
            lblImage_Effects.TabIndex = 53;
            lblImage_Effects.Text = "For each state you can set an effect from original image (lighter, darkness,...)";
            // 
            // cmdDropDown3
            // 
            cmdDropDown3.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office_2010_Blue;
            cmdDropDown3.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Drop_Down;
            cmdDropDown3.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            cmdDropDown3.BackColor = System.Drawing.Color.FromArgb(((int)(((Byte)(173)))), ((int)(((Byte)(209)))), ((int)(((Byte)(255)))));
            cmdDropDown3.BackColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(173)))), ((int)(((Byte)(209)))), ((int)(((Byte)(255)))));
            cmdDropDown3.BackColorDown = System.Drawing.Color.FromArgb(((int)(((Byte)(251)))), ((int)(((Byte)(140)))), ((int)(((Byte)(60)))));
            cmdDropDown3.BackColorFocus = System.Drawing.Color.FromArgb(((int)(((Byte)(173)))), ((int)(((Byte)(209)))), ((int)(((Byte)(255)))));
            cmdDropDown3.BackColorOver = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(215)))), ((int)(((byte)(103)))));
            cmdDropDown3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            cmdDropDown3.BorderColor = System.Drawing.Color.FromArgb(((int)(((Byte)(101)))), ((int)(((Byte)(147)))), ((int)(((Byte)(207)))));
            cmdDropDown3.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            cmdDropDown3.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            cmdDropDown3.Depth = 2;
            cmdDropDown3.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown3.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            cmdDropDown3.DropDownPicture = ((System.Drawing.Image)(resources.GetObject("cmdDropDown3.DropDownPicture")));
            cmdDropDown3.DropDownWidth = 18;
            cmdDropDown3.ForeColor = SystemColors.ControlText;
            cmdDropDown3.ForeColorDisabled = SystemColors.GrayText;
            cmdDropDown3.ForeColorDown = SystemColors.ControlText;
            cmdDropDown3.ForeColorFocus = SystemColors.ControlText;
            cmdDropDown3.ForeColorOver = System.Drawing.Color.FromArgb(((int)(((Byte)(255)))), ((int)(((Byte)(128)))), ((int)(((Byte)(0)))));
            cmdDropDown3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            cmdDropDown3.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            cmdDropDown3.Image = null;
            cmdDropDown3.ImageDisabled = null;
            cmdDropDown3.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown3.ImageDown = null;
            cmdDropDown3.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown3.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            cmdDropDown3.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown3.ImageFocus = null;
            cmdDropDown3.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown3.ImageOffset = new Point(0, 0);
            cmdDropDown3.ImageOver = null;
            cmdDropDown3.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown3.Location = new Point(308, 237);
            cmdDropDown3.Name = "cmdDropDown3";
            cmdDropDown3.ShowFocus = false;
            cmdDropDown3.Size = new Size(115, 54);
            cmdDropDown3.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown3.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            cmdDropDown3.TabIndex = 59;
            cmdDropDown3.Text = "Drop down Icon";
            cmdDropDown3.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Fade_Length_Normal_Fade;
            cmdDropDown3.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown3.TextEffectSize = 1f;
            cmdDropDown3.TextFadeCycle = -1;
            cmdDropDown3.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown3.TextFadeSpeed = 10;
            cmdDropDown3.TextOffset = new Point(0, 0);
            cmdDropDown3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            cmdDropDown3.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            cmdDropDown3.UseVisualStyleBackColor = false;
            // 
            // MyCommandButton24
            // 
            MyCommandButton24.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Vista;
            MyCommandButton24.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Normal;
            MyCommandButton24.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButton24.BackColor = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButton24.BackColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(244)))), ((int)(((Byte)(244)))), ((int)(((Byte)(244)))));
            MyCommandButton24.BackColorDown = System.Drawing.Color.FromArgb(((int)(((Byte)(152)))), ((int)(((Byte)(209)))), ((int)(((Byte)(239)))));
            MyCommandButton24.BackColorFocus = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButton24.BackColorOver = System.Drawing.Color.FromArgb(((int)(((Byte)(190)))), ((int)(((Byte)(230)))), ((int)(((Byte)(253)))));
            MyCommandButton24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButton24.BorderColor = System.Drawing.Color.FromArgb(((int)(((Byte)(112)))), ((int)(((Byte)(112)))), ((int)(((Byte)(112)))));
            MyCommandButton24.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButton24.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButton24.Depth = 2;
            MyCommandButton24.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_Up;
            MyCommandButton24.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButton24.DropDownPicture = null;
            MyCommandButton24.DropDownWidth = 18;
            MyCommandButton24.ForeColor = SystemColors.ControlText;
            MyCommandButton24.ForeColorDisabled = SystemColors.GrayText;
            MyCommandButton24.ForeColorDown = SystemColors.ControlText;
            MyCommandButton24.ForeColorFocus = SystemColors.ControlText;
            MyCommandButton24.ForeColorOver = SystemColors.HotTrack;
            MyCommandButton24.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButton24.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButton24.Image = ((System.Drawing.Image)(resources.GetObject("MyCommandButton24.Image")));

            MyCommandButton24.ImageAlign = System.Drawing.ContentAlignment.TopLeft;
            MyCommandButton24.ImageDisabled = null;
            MyCommandButton24.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButton24.ImageDown = ((System.Drawing.Image)(resources.GetObject("MyCommandButton24.ImageDown")));
            MyCommandButton24.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Gray_Scale;
            MyCommandButton24.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButton24.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButton24.ImageFocus = ((System.Drawing.Image)(resources.GetObject("MyCommandButton24.ImageFocus")));
            MyCommandButton24.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Hue_Rotate;
            MyCommandButton24.ImageOffset = new Point(0, 0);
            MyCommandButton24.ImageOver = ((System.Drawing.Image)(resources.GetObject("MyCommandButton24.ImageOver")));
            MyCommandButton24.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Bright_Pass;
            MyCommandButton24.Location = new Point(110, 170);
            MyCommandButton24.Name = "MyCommandButton24";
            MyCommandButton24.Size = new Size(115, 54);
            MyCommandButton24.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButton24.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButton24.TabIndex = 54;
            MyCommandButton24.Text = "Image effects";
            MyCommandButton24.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Fade_Length_Normal_Fade;
            MyCommandButton24.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButton24.TextEffectSize = 1f;
            MyCommandButton24.TextFadeCycle = -1;
            MyCommandButton24.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButton24.TextFadeSpeed = 10;
            MyCommandButton24.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText;
            MyCommandButton24.TextOffset = new Point(0, 0);
            MyCommandButton24.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButton24.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButton24.UseVisualStyleBackColor = false;
            // 
            // cmdDropDown2
            // 
            cmdDropDown2.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Vista;
            cmdDropDown2.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Drop_Down;
            cmdDropDown2.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            cmdDropDown2.BackColor = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            cmdDropDown2.BackColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(244)))), ((int)(((Byte)(244)))), ((int)(((Byte)(244)))));
            cmdDropDown2.BackColorDown = System.Drawing.Color.FromArgb(((int)(((Byte)(152)))), ((int)(((Byte)(209)))), ((int)(((Byte)(239)))));
            cmdDropDown2.BackColorFocus = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            cmdDropDown2.BackColorOver = System.Drawing.Color.FromArgb(((int)(((Byte)(190)))), ((int)(((Byte)(230)))), ((int)(((Byte)(253)))));
            cmdDropDown2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            cmdDropDown2.BorderColor = System.Drawing.Color.FromArgb(((int)(((Byte)(112)))), ((int)(((Byte)(112)))), ((int)(((Byte)(112)))));
            cmdDropDown2.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            cmdDropDown2.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            cmdDropDown2.Depth = 2;
            cmdDropDown2.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_Up;
            cmdDropDown2.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            cmdDropDown2.DropDownPicture = null;
            cmdDropDown2.DropDownWidth = 28;
            cmdDropDown2.ForeColor = SystemColors.ControlText;
            cmdDropDown2.ForeColorDisabled = SystemColors.GrayText;
            cmdDropDown2.ForeColorDown = SystemColors.ControlText;
            cmdDropDown2.ForeColorFocus = SystemColors.ControlText;
            cmdDropDown2.ForeColorOver = SystemColors.ControlText;
            cmdDropDown2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            cmdDropDown2.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            cmdDropDown2.Image = null;
            cmdDropDown2.ImageDisabled = null;
            cmdDropDown2.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown2.ImageDown = null;
            cmdDropDown2.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown2.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            cmdDropDown2.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown2.ImageFocus = null;
            cmdDropDown2.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown2.ImageOffset = new Point(0, 0);
            cmdDropDown2.ImageOver = null;
            cmdDropDown2.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            cmdDropDown2.Location = new Point(187, 237);
            cmdDropDown2.Name = "cmdDropDown2";
            cmdDropDown2.ShowFocus = false;
            cmdDropDown2.Size = new Size(115, 54);
            cmdDropDown2.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown2.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            cmdDropDown2.TabIndex = 58;
            cmdDropDown2.Text = "Choose width";
            cmdDropDown2.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Fade_Length_Normal_Fade;
            cmdDropDown2.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            cmdDropDown2.TextEffectSize = 1f;
            cmdDropDown2.TextFadeCycle = -1;
            cmdDropDown2.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            cmdDropDown2.TextFadeSpeed = 10;
            cmdDropDown2.TextOffset = new Point(0, 0);
            cmdDropDown2.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            cmdDropDown2.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            cmdDropDown2.UseVisualStyleBackColor = false;
            // 
            // lblImage_Strech
            // 
            lblImage_Strech.Font = new System.Drawing.Font("Segoe UI", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblImage_Strech.Location = new Point(231, 244);
            lblImage_Strech.Name = "lblImage_Strech";
            lblImage_Strech.Size = new Size(323, 44);
            lblImage_Strech.TabIndex = 55;
            lblImage_Strech.Text = "You can stretch image on all surface";
            // 
            // lblMode_DropDown
            // 
            lblMode_DropDown.Font = new System.Drawing.Font("Segoe UI", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            lblMode_DropDown.Location = new Point(2, 202);
            lblMode_DropDown.Name = "lblMode_DropDown";
            lblMode_DropDown.Size = new Size(602, 23);
            lblMode_DropDown.TabIndex = 56;
            lblMode_DropDown.Text = "Or in Drop down mode to display menu for example";
            lblMode_DropDown.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // MyCommandButton38
            // 
            MyCommandButton38.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Vista;
            MyCommandButton38.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Normal;
            MyCommandButton38.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.Windows_Vista_Aero__Default_;
            MyCommandButton38.BackColor = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButton38.BackColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(244)))), ((int)(((Byte)(244)))), ((int)(((Byte)(244)))));
            MyCommandButton38.BackColorDown = System.Drawing.Color.FromArgb(((int)(((Byte)(152)))), ((int)(((Byte)(209)))), ((int)(((Byte)(239)))));
            MyCommandButton38.BackColorFocus = System.Drawing.Color.FromArgb(((int)(((Byte)(221)))), ((int)(((Byte)(221)))), ((int)(((Byte)(221)))));
            MyCommandButton38.BackColorOver = System.Drawing.Color.FromArgb(((int)(((Byte)(190)))), ((int)(((Byte)(230)))), ((int)(((Byte)(253)))));
            MyCommandButton38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            MyCommandButton38.BorderColor = System.Drawing.Color.FromArgb(((int)(((Byte)(112)))), ((int)(((Byte)(112)))), ((int)(((Byte)(112)))));
            MyCommandButton38.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
            MyCommandButton38.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.Always_All;
            MyCommandButton38.Depth = 2;
            MyCommandButton38.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_Up;
            MyCommandButton38.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.None;
            MyCommandButton38.DropDownPicture = null;
            MyCommandButton38.DropDownWidth = 18;
            MyCommandButton38.ForeColor = SystemColors.ControlText;
            MyCommandButton38.ForeColorDisabled = SystemColors.GrayText;
            MyCommandButton38.ForeColorDown = SystemColors.ControlText;
            MyCommandButton38.ForeColorFocus = SystemColors.ControlText;
            MyCommandButton38.ForeColorOver = SystemColors.ControlText;
            MyCommandButton38.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            MyCommandButton38.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.No;
            MyCommandButton38.Image = ((System.Drawing.Image)(resources.GetObject("MyCommandButton38.Image")));

            MyCommandButton38.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            MyCommandButton38.ImageDisabled = ((System.Drawing.Image)(resources.GetObject("MyCommandButton38.ImageDisabled")));

            MyCommandButton38.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButton38.ImageDown = ((System.Drawing.Image)(resources.GetObject("MyCommandButton38.ImageDown")));

            MyCommandButton38.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButton38.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.Normal_No_Effect;
            MyCommandButton38.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButton38.ImageFocus = ((System.Drawing.Image)(resources.GetObject("MyCommandButton38.ImageFocus")));

            MyCommandButton38.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButton38.ImageOffset = new Point(0, 3);
            MyCommandButton38.ImageOver = ((System.Drawing.Image)(resources.GetObject("MyCommandButton38.ImageOver")));

            MyCommandButton38.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.Normal;
            MyCommandButton38.Location = new Point(110, 95);
            MyCommandButton38.Name = "MyCommandButton38";
            MyCommandButton38.Size = new Size(115, 54);
            MyCommandButton38.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButton38.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.Alert;
            MyCommandButton38.TabIndex = 52;
            MyCommandButton38.Text = "Image for each state";
            MyCommandButton38.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            MyCommandButton38.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.Fade_Length_Normal_Fade;
            MyCommandButton38.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_Up;
            MyCommandButton38.TextEffectSize = 1f;
            MyCommandButton38.TextFadeCycle = -1;
            MyCommandButton38.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_In;
            MyCommandButton38.TextFadeSpeed = 10;
            MyCommandButton38.TextOffset = new Point(0, 0);
            MyCommandButton38.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            MyCommandButton38.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.Info;
            MyCommandButton38.UseVisualStyleBackColor = false;
            // 
            // cmdDropDown1
            // 
            cmdDropDown1.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.Office_2007;
            cmdDropDown1.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.Drop_Down;
            cmdDropDown1.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.OS_X_Theme;
            cmdDropDown1.BackColor = System.Drawing.Color.FromArgb(((int)(((Byte)(169)))), ((int)(((Byte)(173)))), ((int)(((Byte)(179)))));
            cmdDropDown1.BackColorDisabled = System.Drawing.Color.FromArgb(((int)(((Byte)(200)))), ((int)(((Byte)(200)))), ((int)(((Byte)(200)))));
            cmdDropDown1.BackColorDown = System.Drawing.Color.FromArgb(((int)(((Byte)(149)))), ((int)(((Byte)(153)))), ((int)(((Byte)(159)))));
            cmdDropDown1.BackColorFocus = System.Drawing.Color.FromArgb(((int)(((Byte)(189)))), ((int)(((Byte)(193)))), ((int)(((Byte)(199)))));
            cmdDropDown1.BackColorOver = System.Drawing.Color.FromArgb(((int)(((Byte)(189)))), ((int)(((Byte)(193)))), ((int)(((Byte)(199)))));
            cmdDropDown1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            cmdDropDown1.BorderColor = System.Drawing.Color.FromArgb(((int)(((Byte)(64)))), ((int)(((Byte)(64)))), ((int)(((Byte)(64)))));
            cmdDropDown1.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.Mouse_None;
        }
    }
}
