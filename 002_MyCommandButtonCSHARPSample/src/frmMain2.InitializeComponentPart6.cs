/*
 * Places twenty-six custom buttons and a label on pnlAppearanceV1, then sets colours, effects,
 * positions and tooltips for several of them.
 */
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace MyCommandButton_CSHARP_Sample
{
    public partial class frmMain2 : System.Windows.Forms.Form
    {
        /// <summary>
        /// The resource manager created here loads the embedded images for buttons 70 and 71.
        /// </summary>
        private void InitializeComponentPart6()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(frmMain2));
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET50);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET51);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET52);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET53);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET54);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET55);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET56);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET57);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET58);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET59);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET60);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET61);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET62);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET63);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET64);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET65);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET66);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET67);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET68);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET69);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET70);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET71);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET72);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET73);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET74);
            this.pnlAppearanceV1.Controls.Add(this.MyCommandButtonNET75);
            this.pnlAppearanceV1.Controls.Add(this.Label5);
            this.pnlAppearanceV1.Location = new System.Drawing.Point(172, 0);
            this.pnlAppearanceV1.Margin = new System.Windows.Forms.Padding(0);
            this.pnlAppearanceV1.Name = "pnlAppearanceV1";
            this.pnlAppearanceV1.Size = new System.Drawing.Size(609, 455);
            this.pnlAppearanceV1.TabIndex = 83;
            // 
            // MyCommandButtonNET65
            // 
            this.MyCommandButtonNET65.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE1GRADIENT;
            this.MyCommandButtonNET65.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_VISTA;
            this.MyCommandButtonNET65.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.OLIVE;
            this.MyCommandButtonNET65.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(215)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(177)))));
            this.MyCommandButtonNET65.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(215)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(177)))));
            this.MyCommandButtonNET65.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(185)))),
               ((int)(((byte)(210)))),
               ((int)(((byte)(157)))));
            this.MyCommandButtonNET65.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(225)))),
               ((int)(((byte)(240)))),
               ((int)(((byte)(187)))));
            this.MyCommandButtonNET65.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(225)))),
               ((int)(((byte)(240)))),
               ((int)(((byte)(187)))));
            this.MyCommandButtonNET65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET65.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(153)))),
               ((int)(((byte)(168)))),
               ((int)(((byte)(115)))));
            this.MyCommandButtonNET65.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET65.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET65.Depth = ((short)(2));
            this.MyCommandButtonNET65.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET65.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET65.DropDownPicture = null;
            this.MyCommandButtonNET65.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET65.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET65.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET65.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET65.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET65.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET65.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical;
            this.MyCommandButtonNET65.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.VERTICAL_GLASS;
            this.MyCommandButtonNET65.Image = null;
            this.MyCommandButtonNET65.ImageDisabled = null;
            this.MyCommandButtonNET65.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET65.ImageDown = null;
            this.MyCommandButtonNET65.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET65.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET65.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET65.ImageFocus = null;
            this.MyCommandButtonNET65.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET65.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET65.ImageOver = null;
            this.MyCommandButtonNET65.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET65.Location = new System.Drawing.Point(144, 337);
            this.MyCommandButtonNET65.Name = "MyCommandButtonNET65";
            this.MyCommandButtonNET65.ShowFocus = false;
            this.MyCommandButtonNET65.Size = new System.Drawing.Size(115, 36);
            this.MyCommandButtonNET65.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET65.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET65.TabIndex = 53;
            this.MyCommandButtonNET65.Text = "Gradient vertical";
            this.MyCommandButtonNET65.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET65.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET65.TextEffectSize = 1F;
            this.MyCommandButtonNET65.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET65.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET65.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET65.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET65.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET65.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET65.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET66
            // 
            this.MyCommandButtonNET66.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE2OUT;
            this.MyCommandButtonNET66.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_VISTA;
            this.MyCommandButtonNET66.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.BEIGE;
            this.MyCommandButtonNET66.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(235)))),
               ((int)(((byte)(231)))),
               ((int)(((byte)(224)))));
            this.MyCommandButtonNET66.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(235)))),
               ((int)(((byte)(231)))),
               ((int)(((byte)(224)))));
            this.MyCommandButtonNET66.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(235)))),
               ((int)(((byte)(231)))),
               ((int)(((byte)(224)))));
            this.MyCommandButtonNET66.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(235)))),
               ((int)(((byte)(231)))),
               ((int)(((byte)(224)))));
            this.MyCommandButtonNET66.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(235)))),
               ((int)(((byte)(231)))),
               ((int)(((byte)(224)))));
            this.MyCommandButtonNET66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET66.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(163)))),
               ((int)(((byte)(163)))),
               ((int)(((byte)(124)))));
            this.MyCommandButtonNET66.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET66.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET66.Depth = ((short)(2));
            this.MyCommandButtonNET66.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET66.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET66.DropDownPicture = null;
            this.MyCommandButtonNET66.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET66.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET66.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET66.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET66.ForeColorFocus = System.Drawing.SystemColors.ActiveCaptionText;
            this.MyCommandButtonNET66.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET66.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET66.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET66.Image = null;
            this.MyCommandButtonNET66.ImageDisabled = null;
            this.MyCommandButtonNET66.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET66.ImageDown = null;
            this.MyCommandButtonNET66.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET66.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET66.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET66.ImageFocus = null;
            this.MyCommandButtonNET66.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET66.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET66.ImageOver = null;
            this.MyCommandButtonNET66.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET66.Location = new System.Drawing.Point(293, 128);
            this.MyCommandButtonNET66.Name = "MyCommandButtonNET66";
            this.MyCommandButtonNET66.ShowFocus = false;
            this.MyCommandButtonNET66.Size = new System.Drawing.Size(115, 38);
            this.MyCommandButtonNET66.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET66.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET66.TabIndex = 52;
            this.MyCommandButtonNET66.Text = "XP Beige theme";
            this.MyCommandButtonNET66.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET66.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET66.TextEffectSize = 1F;
            this.MyCommandButtonNET66.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET66.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET66.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET66.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET66.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET66.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET66.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET67
            // 
            this.MyCommandButtonNET67.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE2OUT;
            this.MyCommandButtonNET67.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_CLASSIC;
            this.MyCommandButtonNET67.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.SILVER;
            this.MyCommandButtonNET67.BackColor = System.Drawing.Color.White;
            this.MyCommandButtonNET67.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(241)))),
               ((int)(((byte)(241)))),
               ((int)(((byte)(237)))));
            this.MyCommandButtonNET67.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(229)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(239)))));
            this.MyCommandButtonNET67.BackColorFocus = System.Drawing.Color.White;
            this.MyCommandButtonNET67.BackColorOver = System.Drawing.Color.White;
            this.MyCommandButtonNET67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET67.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(0)))),
               ((int)(((byte)(60)))),
               ((int)(((byte)(116)))));
            this.MyCommandButtonNET67.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET67.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET67.Depth = ((short)(2));
            this.MyCommandButtonNET67.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET67.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET67.DropDownPicture = null;
            this.MyCommandButtonNET67.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET67.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET67.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET67.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET67.ForeColorFocus = System.Drawing.SystemColors.ActiveCaptionText;
            this.MyCommandButtonNET67.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET67.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET67.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET67.Image = null;
            this.MyCommandButtonNET67.ImageDisabled = null;
            this.MyCommandButtonNET67.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET67.ImageDown = null;
            this.MyCommandButtonNET67.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET67.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET67.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET67.ImageFocus = null;
            this.MyCommandButtonNET67.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET67.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET67.ImageOver = null;
            this.MyCommandButtonNET67.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET67.Location = new System.Drawing.Point(293, 84);
            this.MyCommandButtonNET67.Name = "MyCommandButtonNET67";
            this.MyCommandButtonNET67.ShowFocus = false;
            this.MyCommandButtonNET67.Size = new System.Drawing.Size(115, 38);
            this.MyCommandButtonNET67.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET67.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET67.TabIndex = 51;
            this.MyCommandButtonNET67.Text = "XP Silver";
            this.MyCommandButtonNET67.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NOSHADOW;
            this.MyCommandButtonNET67.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET67.TextEffectSize = 1F;
            this.MyCommandButtonNET67.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET67.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET67.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET67.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET67.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET67.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET67.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET68
            // 
            this.MyCommandButtonNET68.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FULL_ROJO;
            this.MyCommandButtonNET68.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_CLASSIC;
            this.MyCommandButtonNET68.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.FULL_BLACK;
            this.MyCommandButtonNET68.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(30)))),
               ((int)(((byte)(30)))),
               ((int)(((byte)(30)))));
            this.MyCommandButtonNET68.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(30)))),
               ((int)(((byte)(30)))),
               ((int)(((byte)(30)))));
            this.MyCommandButtonNET68.BackColorDown = System.Drawing.Color.Black;
            this.MyCommandButtonNET68.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(60)))),
               ((int)(((byte)(60)))),
               ((int)(((byte)(60)))));
            this.MyCommandButtonNET68.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(60)))),
               ((int)(((byte)(60)))),
               ((int)(((byte)(60)))));
            this.MyCommandButtonNET68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET68.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(64)))),
               ((int)(((byte)(64)))),
               ((int)(((byte)(64)))));
            this.MyCommandButtonNET68.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET68.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET68.Depth = ((short)(2));
            this.MyCommandButtonNET68.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET68.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET68.DropDownPicture = null;
            this.MyCommandButtonNET68.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET68.Font = new System.Drawing.Font(
               "Microsoft Sans Serif",
               8.25F,
               System.Drawing.FontStyle.Bold,
               System.Drawing.GraphicsUnit.Point,
               ((byte)(0)));
            this.MyCommandButtonNET68.ForeColor = System.Drawing.Color.White;
            this.MyCommandButtonNET68.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET68.ForeColorDown = System.Drawing.Color.White;
            this.MyCommandButtonNET68.ForeColorFocus = System.Drawing.Color.White;
            this.MyCommandButtonNET68.ForeColorOver = System.Drawing.Color.White;
            this.MyCommandButtonNET68.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET68.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET68.Image = null;
            this.MyCommandButtonNET68.ImageDisabled = null;
            this.MyCommandButtonNET68.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET68.ImageDown = null;
            this.MyCommandButtonNET68.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET68.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET68.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET68.ImageFocus = null;
            this.MyCommandButtonNET68.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET68.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET68.ImageOver = null;
            this.MyCommandButtonNET68.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET68.Location = new System.Drawing.Point(13, 388);
            this.MyCommandButtonNET68.Name = "MyCommandButtonNET68";
            this.MyCommandButtonNET68.ShowFocus = false;
            this.MyCommandButtonNET68.Size = new System.Drawing.Size(115, 38);
            this.MyCommandButtonNET68.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET68.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET68.TabIndex = 50;
            this.MyCommandButtonNET68.Text = "Fashion";
            this.MyCommandButtonNET68.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET68.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET68.TextEffectSize = 1F;
            this.MyCommandButtonNET68.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET68.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET68.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET68.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET68.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET68.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET68.ToolTipText = "In each release we will try to include a new button that we can find on the web";
            this.MyCommandButtonNET68.ToolTipTitle = "Fashion 2008";
            this.MyCommandButtonNET68.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET69
            // 
            this.MyCommandButtonNET69.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE1GRADIENT;
            this.MyCommandButtonNET69.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_CLASSIC;
            this.MyCommandButtonNET69.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.BLUE;
            this.MyCommandButtonNET69.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(173)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(255)))));
            this.MyCommandButtonNET69.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(173)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(255)))));
            this.MyCommandButtonNET69.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(152)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(239)))));
            this.MyCommandButtonNET69.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(190)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(253)))));
            this.MyCommandButtonNET69.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(190)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(253)))));
            this.MyCommandButtonNET69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET69.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(81)))),
               ((int)(((byte)(127)))),
               ((int)(((byte)(187)))));
            this.MyCommandButtonNET69.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET69.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET69.Depth = ((short)(2));
            this.MyCommandButtonNET69.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET69.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET69.DropDownPicture = null;
            this.MyCommandButtonNET69.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET69.Font = new System.Drawing.Font(
               "Microsoft Sans Serif",
               8.25F,
               System.Drawing.FontStyle.Bold,
               System.Drawing.GraphicsUnit.Point,
               ((byte)(0)));
            this.MyCommandButtonNET69.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET69.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET69.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET69.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET69.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET69.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET69.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET69.Image = null;
            this.MyCommandButtonNET69.ImageDisabled = null;
            this.MyCommandButtonNET69.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET69.ImageDown = null;
            this.MyCommandButtonNET69.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET69.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET69.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET69.ImageFocus = null;
            this.MyCommandButtonNET69.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET69.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET69.ImageOver = null;
            this.MyCommandButtonNET69.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET69.Location = new System.Drawing.Point(13, 337);
            this.MyCommandButtonNET69.Name = "MyCommandButtonNET69";
            this.MyCommandButtonNET69.ShowFocus = false;
            this.MyCommandButtonNET69.Size = new System.Drawing.Size(115, 36);
            this.MyCommandButtonNET69.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET69.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET69.TabIndex = 48;
            this.MyCommandButtonNET69.Text = "Gradient";
            this.MyCommandButtonNET69.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET69.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET69.TextEffectSize = 1F;
            this.MyCommandButtonNET69.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET69.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET69.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET69.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET69.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET69.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET69.ToolTipText = "Control the direction of the gradient, the colors...";
            this.MyCommandButtonNET69.ToolTipTitle = "Gradient button";
            this.MyCommandButtonNET69.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET70
            // 
            this.MyCommandButtonNET70.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE2OUT;
            this.MyCommandButtonNET70.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_CLASSIC;
            this.MyCommandButtonNET70.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.WINXP;
            this.MyCommandButtonNET70.BackColor = System.Drawing.Color.White;
            this.MyCommandButtonNET70.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(245)))),
               ((int)(((byte)(244)))),
               ((int)(((byte)(234)))));
            this.MyCommandButtonNET70.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(226)))),
               ((int)(((byte)(226)))),
               ((int)(((byte)(218)))));
            this.MyCommandButtonNET70.BackColorFocus = System.Drawing.Color.White;
            this.MyCommandButtonNET70.BackColorOver = System.Drawing.Color.White;
            this.MyCommandButtonNET70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET70.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(0)))),
               ((int)(((byte)(60)))),
               ((int)(((byte)(116)))));
            this.MyCommandButtonNET70.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET70.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET70.Depth = ((short)(2));
            this.MyCommandButtonNET70.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET70.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET70.DropDownPicture = null;
            this.MyCommandButtonNET70.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET70.Font = new System.Drawing.Font(
               "Microsoft Sans Serif",
               8.25F,
               System.Drawing.FontStyle.Bold,
               System.Drawing.GraphicsUnit.Point,
               ((byte)(0)));
            this.MyCommandButtonNET70.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET70.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET70.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET70.ForeColorFocus = System.Drawing.SystemColors.ActiveCaptionText;
            this.MyCommandButtonNET70.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET70.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET70.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET70.Image = ((System.Drawing.Image)(resources.GetObject("MyCommandButtonNET70.Image")));
            this.MyCommandButtonNET70.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.MyCommandButtonNET70.ImageDisabled = null;
            this.MyCommandButtonNET70.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET70.ImageDown = null;
            this.MyCommandButtonNET70.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET70.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET70.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET70.ImageFocus = null;
            this.MyCommandButtonNET70.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET70.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET70.ImageOver = null;
            this.MyCommandButtonNET70.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET70.Location = new System.Drawing.Point(293, 51);
            this.MyCommandButtonNET70.Name = "MyCommandButtonNET70";
            this.MyCommandButtonNET70.ShowFocus = false;
            this.MyCommandButtonNET70.Size = new System.Drawing.Size(115, 27);
            this.MyCommandButtonNET70.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET70.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET70.TabIndex = 47;
            this.MyCommandButtonNET70.Text = "Windows XP";
            this.MyCommandButtonNET70.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET70.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET70.TextEffectSize = 1F;
            this.MyCommandButtonNET70.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET70.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET70.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET70.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET70.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET70.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET70.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET71
            // 
            this.MyCommandButtonNET71.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE1;
            this.MyCommandButtonNET71.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_CLASSIC;
            this.MyCommandButtonNET71.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.WINXP;
            this.MyCommandButtonNET71.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(221)))),
               ((int)(((byte)(221)))),
               ((int)(((byte)(221)))));
            this.MyCommandButtonNET71.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(244)))),
               ((int)(((byte)(244)))),
               ((int)(((byte)(244)))));
            this.MyCommandButtonNET71.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(152)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(239)))));
            this.MyCommandButtonNET71.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(221)))),
               ((int)(((byte)(221)))),
               ((int)(((byte)(221)))));
            this.MyCommandButtonNET71.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(190)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(253)))));
            this.MyCommandButtonNET71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET71.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(112)))),
               ((int)(((byte)(112)))),
               ((int)(((byte)(112)))));
            this.MyCommandButtonNET71.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET71.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET71.Depth = ((short)(2));
            this.MyCommandButtonNET71.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET71.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET71.DropDownPicture = null;
            this.MyCommandButtonNET71.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET71.Font = new System.Drawing.Font(
               "Microsoft Sans Serif",
               8.25F,
               System.Drawing.FontStyle.Bold,
               System.Drawing.GraphicsUnit.Point,
               ((byte)(0)));
            this.MyCommandButtonNET71.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET71.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET71.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET71.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET71.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET71.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET71.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET71.Image = ((System.Drawing.Image)(resources.GetObject("MyCommandButtonNET71.Image")));
            this.MyCommandButtonNET71.ImageDisabled = null;
            this.MyCommandButtonNET71.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET71.ImageDown = null;
            this.MyCommandButtonNET71.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET71.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET71.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET71.ImageFocus = null;
            this.MyCommandButtonNET71.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET71.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET71.ImageOver = null;
            this.MyCommandButtonNET71.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET71.Location = new System.Drawing.Point(421, 337);
            this.MyCommandButtonNET71.Name = "MyCommandButtonNET71";
            this.MyCommandButtonNET71.ShowFocus = false;
            this.MyCommandButtonNET71.Size = new System.Drawing.Size(115, 38);
            this.MyCommandButtonNET71.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET71.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET71.TabIndex = 44;
            this.MyCommandButtonNET71.Text = "Shaped";
            this.MyCommandButtonNET71.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET71.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET71.TextEffectSize = 1F;
            this.MyCommandButtonNET71.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET71.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET71.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET71.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET71.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET71.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET71.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET72
            // 
            this.MyCommandButtonNET72.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE_FLAT;
            this.MyCommandButtonNET72.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_VISTA;
            this.MyCommandButtonNET72.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.WINXP;
            this.MyCommandButtonNET72.BackColor = System.Drawing.SystemColors.ButtonFace;
            this.MyCommandButtonNET72.BackColorDisabled = System.Drawing.SystemColors.ButtonFace;
            this.MyCommandButtonNET72.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(155)))),
               ((int)(((byte)(148)))),
               ((int)(((byte)(187)))));
            this.MyCommandButtonNET72.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(175)))),
               ((int)(((byte)(168)))),
               ((int)(((byte)(207)))));
            this.MyCommandButtonNET72.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(175)))),
               ((int)(((byte)(168)))),
               ((int)(((byte)(207)))));
            this.MyCommandButtonNET72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET72.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(0)))),
               ((int)(((byte)(0)))),
               ((int)(((byte)(127)))));
            this.MyCommandButtonNET72.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUSHOVER;
            this.MyCommandButtonNET72.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET72.Depth = ((short)(2));
            this.MyCommandButtonNET72.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET72.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET72.DropDownPicture = null;
            this.MyCommandButtonNET72.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET72.Font = new System.Drawing.Font(
               "Microsoft Sans Serif",
               8.25F,
               System.Drawing.FontStyle.Bold,
               System.Drawing.GraphicsUnit.Point,
               ((byte)(0)));
            this.MyCommandButtonNET72.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET72.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET72.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET72.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET72.ForeColorOver = System.Drawing.SystemColors.HotTrack;
            this.MyCommandButtonNET72.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET72.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET72.Image = null;
            this.MyCommandButtonNET72.ImageDisabled = null;
            this.MyCommandButtonNET72.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET72.ImageDown = null;
            this.MyCommandButtonNET72.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET72.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET72.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET72.ImageFocus = null;
            this.MyCommandButtonNET72.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET72.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET72.ImageOver = null;
            this.MyCommandButtonNET72.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET72.Location = new System.Drawing.Point(421, 283);
            this.MyCommandButtonNET72.Name = "MyCommandButtonNET72";
            this.MyCommandButtonNET72.Size = new System.Drawing.Size(116, 38);
            this.MyCommandButtonNET72.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET72.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET72.TabIndex = 43;
            this.MyCommandButtonNET72.Text = "Flat button";
            this.MyCommandButtonNET72.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET72.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET72.TextEffectSize = 1F;
            this.MyCommandButtonNET72.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET72.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET72.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET72.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET72.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET72.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET72.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET73
            // 
            this.MyCommandButtonNET73.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE3GRADIENT;
            this.MyCommandButtonNET73.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_VISTA;
            this.MyCommandButtonNET73.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.OLIVE;
            this.MyCommandButtonNET73.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(215)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(177)))));
            this.MyCommandButtonNET73.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(215)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(177)))));
            this.MyCommandButtonNET73.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(185)))),
               ((int)(((byte)(200)))),
               ((int)(((byte)(147)))));
            this.MyCommandButtonNET73.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(215)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(177)))));
            this.MyCommandButtonNET73.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(225)))),
               ((int)(((byte)(240)))),
               ((int)(((byte)(187)))));
            this.MyCommandButtonNET73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET73.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(119)))),
               ((int)(((byte)(134)))),
               ((int)(((byte)(81)))));
            this.MyCommandButtonNET73.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET73.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET73.Depth = ((short)(2));
            this.MyCommandButtonNET73.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET73.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET73.DropDownPicture = null;
            this.MyCommandButtonNET73.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET73.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET73.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET73.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET73.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET73.ForeColorOver = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET73.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET73.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET73.Image = null;
            this.MyCommandButtonNET73.ImageDisabled = null;
            this.MyCommandButtonNET73.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET73.ImageDown = null;
            this.MyCommandButtonNET73.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET73.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET73.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET73.ImageFocus = null;
            this.MyCommandButtonNET73.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET73.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET73.ImageOver = null;
            this.MyCommandButtonNET73.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET73.Location = new System.Drawing.Point(144, 290);
            this.MyCommandButtonNET73.Name = "MyCommandButtonNET73";
            this.MyCommandButtonNET73.ShowFocus = false;
            this.MyCommandButtonNET73.Size = new System.Drawing.Size(115, 38);
            this.MyCommandButtonNET73.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET73.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET73.TabIndex = 36;
            this.MyCommandButtonNET73.Text = "Google Olive";
            this.MyCommandButtonNET73.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.GLOW;
            this.MyCommandButtonNET73.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET73.TextEffectSize = 5F;
            this.MyCommandButtonNET73.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET73.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET73.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET73.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET73.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET73.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET73.ToolTipText = "We set the glow text effect and set the Drop down mode";
            this.MyCommandButtonNET73.ToolTipTitle = "Google button";
            this.MyCommandButtonNET73.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET74
            // 
            this.MyCommandButtonNET74.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FACE3GRADIENT;
            this.MyCommandButtonNET74.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_CLASSIC;
            this.MyCommandButtonNET74.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.BLUE;
            this.MyCommandButtonNET74.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(228)))),
               ((int)(((byte)(236)))),
               ((int)(((byte)(246)))));
            this.MyCommandButtonNET74.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(228)))),
               ((int)(((byte)(236)))),
               ((int)(((byte)(246)))));
            this.MyCommandButtonNET74.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(217)))),
               ((int)(((byte)(225)))),
               ((int)(((byte)(234)))));
            this.MyCommandButtonNET74.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(228)))),
               ((int)(((byte)(236)))),
               ((int)(((byte)(246)))));
            this.MyCommandButtonNET74.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(239)))),
               ((int)(((byte)(244)))),
               ((int)(((byte)(250)))));
            this.MyCommandButtonNET74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET74.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(189)))),
               ((int)(((byte)(201)))),
               ((int)(((byte)(225)))));
            this.MyCommandButtonNET74.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET74.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET74.Depth = ((short)(2));
            this.MyCommandButtonNET74.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET74.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET74.DropDownPicture = null;
            this.MyCommandButtonNET74.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET74.Font = new System.Drawing.Font(
               "Microsoft Sans Serif",
               8.25F,
               System.Drawing.FontStyle.Bold,
               System.Drawing.GraphicsUnit.Point,
               ((byte)(0)));
            this.MyCommandButtonNET74.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET74.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET74.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET74.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET74.ForeColorOver = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET74.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET74.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET74.Image = null;
            this.MyCommandButtonNET74.ImageDisabled = null;
            this.MyCommandButtonNET74.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET74.ImageDown = null;
            this.MyCommandButtonNET74.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET74.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET74.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET74.ImageFocus = null;
            this.MyCommandButtonNET74.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET74.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET74.ImageOver = null;
            this.MyCommandButtonNET74.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET74.Location = new System.Drawing.Point(13, 290);
            this.MyCommandButtonNET74.Name = "MyCommandButtonNET74";
            this.MyCommandButtonNET74.ShowFocus = false;
            this.MyCommandButtonNET74.Size = new System.Drawing.Size(115, 38);
            this.MyCommandButtonNET74.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET74.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET74.TabIndex = 35;
            this.MyCommandButtonNET74.Text = "Google";
            this.MyCommandButtonNET74.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.NONE;
            this.MyCommandButtonNET74.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET74.TextEffectSize = 1F;
            this.MyCommandButtonNET74.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET74.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET74.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET74.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET74.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET74.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET74.ToolTipText = "Button that we can find in Chrome, Picassa,...";
            this.MyCommandButtonNET74.ToolTipTitle = "Google button";
            this.MyCommandButtonNET74.UseVisualStyleBackColor = false;
            // 
            // MyCommandButtonNET75
            // 
            this.MyCommandButtonNET75.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.FULL_ROJO;
            this.MyCommandButtonNET75.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_VISTA;
            this.MyCommandButtonNET75.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.BLUE;
            this.MyCommandButtonNET75.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(173)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(255)))));
            this.MyCommandButtonNET75.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(173)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(255)))));
            this.MyCommandButtonNET75.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(152)))),
               ((int)(((byte)(209)))),
               ((int)(((byte)(239)))));
            this.MyCommandButtonNET75.BackColorFocus = System.Drawing.Color.FromArgb(
               ((int)(((byte)(190)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(253)))));
            this.MyCommandButtonNET75.BackColorOver = System.Drawing.Color.FromArgb(
               ((int)(((byte)(190)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(253)))));
            this.MyCommandButtonNET75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None;
            this.MyCommandButtonNET75.BorderColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(81)))),
               ((int)(((byte)(127)))),
               ((int)(((byte)(187)))));
            this.MyCommandButtonNET75.BorderDrawEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET75.DefaultThemes = Namtuk.MyCommandButtonNET.ecAppearanceThemesDefault.DEFAULT;
            this.MyCommandButtonNET75.Depth = ((short)(2));
            this.MyCommandButtonNET75.DepthEvent = Namtuk.MyCommandButtonNET.ecEvents.FOCUS;
            this.MyCommandButtonNET75.DepthMode = Namtuk.MyCommandButtonNET.ecDepthMode.DEPTH;
            this.MyCommandButtonNET75.DropDownPicture = null;
            this.MyCommandButtonNET75.DropDownWidth = ((short)(18));
            this.MyCommandButtonNET75.ForeColor = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET75.ForeColorDisabled = System.Drawing.SystemColors.GrayText;
            this.MyCommandButtonNET75.ForeColorDown = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET75.ForeColorFocus = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET75.ForeColorOver = System.Drawing.SystemColors.ControlText;
            this.MyCommandButtonNET75.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal;
            this.MyCommandButtonNET75.GradientType = Namtuk.MyCommandButtonNET.ecGradientType.NO_GRADIENT;
            this.MyCommandButtonNET75.Image = null;
            this.MyCommandButtonNET75.ImageDisabled = null;
            this.MyCommandButtonNET75.ImageDisabledFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET75.ImageDown = null;
            this.MyCommandButtonNET75.ImageDownFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET75.ImageEffect = Namtuk.MyCommandButtonNET.ecImageEffect.None;
            this.MyCommandButtonNET75.ImageEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET75.ImageFocus = null;
            this.MyCommandButtonNET75.ImageFocusFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET75.ImageOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET75.ImageOver = null;
            this.MyCommandButtonNET75.ImageOverFilter = Namtuk.MyCommandButtonNET.ecImageFilter.NONE;
            this.MyCommandButtonNET75.Location = new System.Drawing.Point(144, 388);
            this.MyCommandButtonNET75.Name = "MyCommandButtonNET75";
            this.MyCommandButtonNET75.ShowFocus = false;
            this.MyCommandButtonNET75.Size = new System.Drawing.Size(115, 27);
            this.MyCommandButtonNET75.SoundEvent = Namtuk.MyCommandButtonNET.ecEvents.NONE;
            this.MyCommandButtonNET75.SoundSystem = Namtuk.MyCommandButtonNET.ecSoundSystem.EDGE;
            this.MyCommandButtonNET75.TabIndex = 28;
            this.MyCommandButtonNET75.Text = "Fashion";
            this.MyCommandButtonNET75.TextEffect = Namtuk.MyCommandButtonNET.ecTextEffect.emEffect3D_L2;
            this.MyCommandButtonNET75.TextEffectEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET75.TextEffectSize = 1.5F;
            this.MyCommandButtonNET75.TextFadeCycle = ((short)(-1));
            this.MyCommandButtonNET75.TextFadeEvent = Namtuk.MyCommandButtonNET.ecEvents.ALWAYS;
            this.MyCommandButtonNET75.TextFadeSpeed = ((short)(10));
            this.MyCommandButtonNET75.TextOffset = new System.Drawing.Point(0, 0);
            this.MyCommandButtonNET75.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.MyCommandButtonNET75.ToolTipStyle = Namtuk.MyCommandButtonNET.emTooltipStyle.CLASSIC;
            this.MyCommandButtonNET75.UseVisualStyleBackColor = false;
            // 
            // Label5
            // 
            this.Label5.Font = new System.Drawing.Font(
               "Segoe UI Semibold",
               12F,
                System.Drawing.FontStyle.Bold,
                System.Drawing.GraphicsUnit.Point,
                ((byte)(0)));
            this.Label5.ForeColor = System.Drawing.Color.FromArgb(
                ((int)(((byte)(33)))),
                ((int)(((byte)(122)))),
                ((int)(((byte)(176)))));
            this.Label5.Location = new System.Drawing.Point(9, 198);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(588, 30);
            this.Label5.TabIndex = 84;
            this.Label5.Text = "Even Google && Apple buttons...";
            this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // MyCommandButtonNET26
            // 
            this.MyCommandButtonNET26.Appearance = Namtuk.MyCommandButtonNET.ecAppearance.APPLE;
            this.MyCommandButtonNET26.AppearanceMode = Namtuk.MyCommandButtonNET.ecAppearanceMode.NORMAL_VISTA;
            this.MyCommandButtonNET26.AppearanceTheme = Namtuk.MyCommandButtonNET.ecAppearanceThemes.OLIVE;
            this.MyCommandButtonNET26.BackColor = System.Drawing.Color.FromArgb(
               ((int)(((byte)(185)))),
               ((int)(((byte)(200)))),
               ((int)(((byte)(147)))));
            this.MyCommandButtonNET26.BackColorDisabled = System.Drawing.Color.FromArgb(
               ((int)(((byte)(215)))),
               ((int)(((byte)(230)))),
               ((int)(((byte)(177)))));
            this.MyCommandButtonNET26.BackColorDown = System.Drawing.Color.FromArgb(
               ((int)(((byte)(185)))),
               ((int)(((byte)(200)))),
               ((int)(((byte)(147)))));
        }
    }
}
