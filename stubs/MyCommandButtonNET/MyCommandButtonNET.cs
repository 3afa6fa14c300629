// Stand-in for the maker's button control Namtuk.MyCommandButtonNET, which cannot be had here.
// It is a plain working button of the settings the sample forms use: it draws its state's colours,
// gradient, border, image and text, acts as a toggle or drop-down button by AppearanceMode, and shows
// its tooltip. Appearance, AppearanceTheme, DefaultThemes, Depth, DepthMode, the *Event settings,
// the image filters, ImageEffect, SoundSystem, TextEffect with its colour and size, and the TextFade
// settings are only kept, not drawn.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;

namespace Namtuk
{
    public class MyCommandButtonNET : Button
    {
        public enum ecAppearance
        {
            ecaMetroThemes = 0, flat_black = 0, Office2010 = 0,
            APPLE = 1, ecaOutlook = 1, ecWindows = 1, Outlook_2007 = 1, palmBeach = 1,
            emMetro5_Normal = 2, NoBorder = 2, Vista = 2, Xp11 = 2,
            ecNoBorders = 3, ecOffice2010Extra = 3, slate = 3,
            Office2013 = 4, Office_2010 = 4,
            ecaIdeCollapsePlus = 5, ecOffice2013 = 5, emMacOS_Blue_Applications = 5, Gradient = 5,
            Luna = 6, Menu = 6,
            Office2003 = 7, saVista = 7,
            saDotNet = 8,
            FACE1GRADIENT = 9, saOrange = 9,
            Custom2 = 10,
            ecOffice2010 = 11, ecOffice2k7 = 11, Office2007 = 11,
            FACE2OUT = 12, saOffice2007_Blue = 12,
            AeroSquare_Square = 13, ecaColouredUI = 13, XpStyler = 13,
            ecaControlSysTheme = 14, ecOffice2003 = 14,
            FACE3GRADIENT = 15, Metro = 15,
            FULL_ROJO = 16, Metro_BlackAndWhite = 16, saFashion_2008 = 16,
            ecaIdeCollapseMinus = 17, ecPureColor = 17,
            ecaModernUI1 = 18, wmNormal = 18,
            ecaTopBottom = 19, ecOfficeXP = 19,
            ecaVistaThemes = 20, ecOffice2010Beta = 20,
            emMacOS_Blue_Dashboard = 21, Office_2010_Blue = 21,
            emMacOS_Red_Dashboard = 22, VistaFull = 22,
            emMetro2_Splitter = 23, Metro_2 = 23,
            emMetro5_Splitter = 24, Office_2007 = 24,
            emOffice2010_Blue = 25, Outlook2010 = 25,
            ExplorerXp = 26, Radio = 26,
            FACE1 = 27, saLight = 27,
            FACE_FLAT = 28, Flat = 28,
            Metro_1 = 29, wm07 = 29,
            NetStandard = 30, Standard = 30,
            Option = 31,
        }

        public enum ecAppearanceMode
        {
            Advanced = 0, amThemes = 0, Custom = 0, ecCustom = 0, ecDefault = 0, emAppearanceThemes = 0, emCustom = 0, Normal = 0, NORMAL_CLASSIC = 0, rmDefault = 0, Standard = 0, UsingProperties = 0, VB6Classic = 0, XP = 0,
            Check = 1, Default = 1, UsingAppearance = 1,
            amTheme = 2, Class = 2, Drop_Down = 2, ecDefaultThemes = 2, ecNoMouse = 2, emAppearancePaint = 2, emDropDown = 2, NORMAL_VISTA = 2, Themes = 2, UsingTheme = 2, XPStyle = 2,
            ecStandard = 3, ecThemes = 3, emAppearanceThemes_BlackAndWhite = 3, Toggle = 3, Toggle_Button = 3,
            emToggle = 4, Winform = 4,
        }

        public enum ecAppearanceThemes
        {
            atOriginal = 0, Blue = 0, Classic = 0, ec2007Blue = 0, ecRecentBack = 0, ecThemeDefault = 0, emClassic = 0, emThemeDefault = 0, mThemeNoTheme = 0, None = 0, Office = 0, Office2010Blue = 0, Windows_Vista_Aero__Default_ = 0, WINXP = 0,
            atDotNET_05_Vista_Sunset = 1, BLUE = 1, emThemesOffice2007Blue = 1, Office2010_Simple = 1,
            Office2010_Custom = 2, OSXSnowLion = 2,
            atARESAPP_02_Grass_Green = 3, emThemesOffice2007Olive = 3, OLIVE = 3, rmTheme02 = 3,
            Black = 4, ecThemeBlack = 4,
            atDotNET_04_Fashion_Black = 5, FULL_BLACK = 5, Office2003_Custom = 5,
            atOffice2007_Blue = 6, BEIGE = 6, Office2003_Beige = 6,
            emOffice2013 = 7, OS_X_Theme = 7, rmTheme05 = 7,
            atOffice2007_Silver = 8, SILVER = 8,
            ec2010Black = 9, rmTheme03 = 9,
            ec2010Silver = 10, rmTheme06 = 10,
            ecPearBlue = 11, Gray = 11,
            ecThemeBlue = 12, Standard = 12,
            emOffice2007 = 13, SpecialOS10 = 13,
        }

        public enum ecAppearanceThemesDefault
        {
            Always_All = 1, atLight = 1, bureau_blue_gold = 1, DEFAULT = 1, ecDefaultThemes = 1, ecThemeDefault = 1, emThemeXpFix = 1, emUserDefine = 1, Gradient = 1, NullToXP = 1, Silver = 1, SystemHighContrast = 1, ThemeNoTheme = 1, Windows8 = 1,
        }

        public enum ecDepthMode
        {
            All_3D = 0, DEPTH = 0, Depth = 0, dmOut = 0, dpDefault = 0, ecDepthDefault = 0, edmOutside = 0, emFadeAnimation = 0, emPaintShadow3D = 0, None = 0, NormalButton = 0, Press = 0, Standard = 0, VB6Classic = 0,
            Advanced = 1, emJump = 1,
        }

        public enum ecEvents
        {
            All = 0, ALWAYS = 0, ecNone = 0, emEventOnClick = 0, emNone = 0, Enabled = 0, eNone = 0, Mouse_None = 0, MouseOver = 0, NoEvent = 0, None = 0, Standard = 0,
            Disabled = 1, ecDefault = 1, ecPropertyChanged = 1, emEventOnMouseDown = 1, emOverFocus = 1, eOver = 1, Focus = 1, Mouse = 1, Mouse_In = 1, MouseClick = 1, MouseOverAndClick = 1, NONE = 1, Over = 1,
            ecMouseOver = 2, emAlways = 2, GotFocus = 2, MouseMove = 2,
            Click = 3, ecMouseDown = 3, emEventOnDrawDown = 3, emOverOut = 3, Enable = 3, eOverOut = 3, FOCUS = 3, Mouse_Up = 3, MouseDown = 3, MouseOut = 3,
            emEventOnDrawFocus = 4, FOCUSHOVER = 4,
            Advanced = 6,
        }

        public enum ecGradientType
        {
            back_single = 0, ecGradientVertical = 0, ectNormal = 0, emBlackAndWhite = 0, emNone = 0, FromWindowText = 0, gtNone = 0, gtOffice = 0, No = 0, NO_GRADIENT = 0, None = 0, Simple = 0,
            gtHorizontal = 1,
            emStandardGradient = 2, SurfaceBellCurveHorizontal = 2,
            gtVertical = 3, VERTICAL_GLASS = 3,
        }

        public enum ecImageEffect
        {
            ecDefault = 0, ecImageNoEffect = 0, EffNormal = 0, emNone = 0, ieNone = 0, ieNormal = 0, NoEffect = 0, None = 0, none = 0, Normal = 0, Normal_No_Effect = 0,
            emZoom = 1, Zoom = 1,
        }

        public enum ecImageFilter
        {
            ecDefault = 0, eifNoEffect = 0, emNoFilter = 0, FilNormal = 0, ifNormal = 0, NONE = 0, None = 0, none = 0, Normal = 0,
            Blur = 1, emFlickerFilter = 1,
            Highlight = 2, ifMonoGrayDark = 2,
            GrayScale = 3, ifMonoPurple = 3,
            Bright_Pass = 4, Gamma = 4,
            BrightnessDown = 5, Gray_Scale = 5,
            DarknessDown = 6, Hue_Rotate = 6,
            emLightFilter = 7,
        }

        public enum ecSoundSystem
        {
            Alert = 1, API = 1, ecSound = 1, ecStandard = 1, EDGE = 1, emFMOD = 1, emSoundTypeKey = 1, fOldSchool = 1, MousePattern = 1, None = 1, PlaySound_File = 1, SoundDisabled = 1, SoundSystem = 1, wavNAudio = 1,
        }

        public enum ecTextEffect
        {
            ecNoEffect = 0, ecText_Default = 0, Full_No_Effect = 0, NONE = 0, None = 0, none = 0, NormalText = 0, teNone = 0, teNormal = 0,
            emOutLine = 1, Fade_Length_Normal_Fade = 1, Reflection = 1, Shadow = 1,
            Reflected = 2,
            ecText_Glow = 3, emGlass = 3, Glowing = 3, SunkenShadow = 3, TextGlow = 3,
            Custom = 4, ecText_Mirror = 4, emGlow = 4, ExtrudeSharp = 4, TextMirror = 4,
            ecText_Emossed = 5, TextEngraved = 5,
            emEffectGlow = 6, Fade_Length_Flat_Fade = 6, GLOW = 6,
            emEffect3D_L2 = 7,
            emShadow = 8,
            NOSHADOW = 9, teNormal_Custom2 = 9,
        }

        public enum emTooltipStyle
        {
            emRectangular = 0, Rectangle = 0,
            Ballon = 1, Balloon = 1, CLASSIC = 1, ecBalloon = 1, emBalloon = 1, etsBalloon = 1, Info = 1, Office = 1, Standard = 1, ToolTip = 1, XP = 1,
        }

        bool _toggleValue, _over, _pressed;
        ToolTip _toolTip;

        public ecAppearance Appearance { get; set; }
        public ecAppearanceMode AppearanceMode { get; set; }
        public ecAppearanceThemes AppearanceTheme { get; set; }
        public ecAppearanceThemesDefault DefaultThemes { get; set; }
        public ecDepthMode DepthMode { get; set; }
        public ecGradientType GradientType { get; set; }
        public ecImageEffect ImageEffect { get; set; }
        public ecSoundSystem SoundSystem { get; set; }
        public ecTextEffect TextEffect { get; set; }
        public emTooltipStyle ToolTipStyle { get; set; }
        public ecImageFilter ImageDisabledFilter { get; set; }
        public ecImageFilter ImageDownFilter { get; set; }
        public ecImageFilter ImageFocusFilter { get; set; }
        public ecImageFilter ImageOverFilter { get; set; }
        public ecEvents BorderDrawEvent { get; set; }
        public ecEvents DepthEvent { get; set; }
        public ecEvents ImageEffectEvent { get; set; }
        public ecEvents SoundEvent { get; set; }
        public ecEvents TextEffectEvent { get; set; }
        public ecEvents TextFadeEvent { get; set; }
        public Color BackColorDisabled { get; set; }
        public Color BackColorDown { get; set; }
        public Color BackColorFocus { get; set; }
        public Color BackColorOver { get; set; }
        public Color BorderColor { get; set; }
        public Color ForeColorDisabled { get; set; }
        public Color ForeColorDown { get; set; }
        public Color ForeColorFocus { get; set; }
        public Color ForeColorOver { get; set; }
        public Color TextEffectColor { get; set; }
        public short Depth { get; set; }
        public short DropDownWidth { get; set; }
        public short TextFadeCycle { get; set; }
        public short TextFadeSpeed { get; set; }
        public float TextEffectSize { get; set; }
        public int TextRotationAngle { get; set; }
        public Image DropDownPicture { get; set; }
        public Image ImageDisabled { get; set; }
        public Image ImageDown { get; set; }
        public Image ImageFocus { get; set; }
        public Image ImageOver { get; set; }
        public Point ImageOffset { get; set; }
        public Point TextOffset { get; set; }
        public bool ImageStretch { get; set; }
        public bool ShowFocus { get; set; }
        public LinearGradientMode GradientMode { get; set; }
        public ToolTipIcon ToolTipIcon { get; set; }
        public string ToolTipText { get; set; }
        public string ToolTipTitle { get; set; }

        public bool ToggleValue
        {
            get { return _toggleValue; }
            set { _toggleValue = value; Invalidate(); }
        }

        bool IsToggle
        {
            get { int mode = (int)AppearanceMode; return mode == 1 || mode == 3 || mode == 4; }
        }

        protected override void OnClick(EventArgs e)
        {
            // The toggle turns over before the Click handlers run, so a handler that sets
            // ToggleValue itself has the last word.
            if (IsToggle)
                ToggleValue = !ToggleValue;
            base.OnClick(e);
        }

        protected override void OnMouseEnter(EventArgs e) { _over = true; Invalidate(); base.OnMouseEnter(e); }

        protected override void OnMouseLeave(EventArgs e)
        {
            _over = false;
            Invalidate();
            if (_toolTip != null)
                _toolTip.Hide(this);
            base.OnMouseLeave(e);
        }

        protected override void OnMouseDown(MouseEventArgs e) { _pressed = e.Button == MouseButtons.Left; Invalidate(); base.OnMouseDown(e); }

        protected override void OnMouseUp(MouseEventArgs e) { _pressed = false; Invalidate(); base.OnMouseUp(e); }

        protected override void OnMouseHover(EventArgs e)
        {
            if (!string.IsNullOrEmpty(ToolTipText))
            {
                if (_toolTip == null)
                    _toolTip = new ToolTip();
                _toolTip.IsBalloon = (int)ToolTipStyle == 1;
                _toolTip.ToolTipTitle = ToolTipTitle ?? "";
                _toolTip.ToolTipIcon = ToolTipIcon;
                _toolTip.Show(ToolTipText, this, Width / 2, Height);
            }
            base.OnMouseHover(e);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            Graphics g = e.Graphics;
            Color back, fore;
            Image image;
            if (!Enabled) { back = BackColorDisabled; fore = ForeColorDisabled; image = ImageDisabled; }
            else if (_pressed || (IsToggle && ToggleValue)) { back = BackColorDown; fore = ForeColorDown; image = ImageDown; }
            else if (_over) { back = BackColorOver; fore = ForeColorOver; image = ImageOver; }
            else if (Focused) { back = BackColorFocus; fore = ForeColorFocus; image = ImageFocus; }
            else { back = BackColor; fore = ForeColor; image = null; }
            image = image ?? Image;

            Rectangle bounds = ClientRectangle;
            using (Brush fill = GradientType != 0
                ? new LinearGradientBrush(bounds, back, ControlPaint.Light(back), GradientMode)
                : (Brush)new SolidBrush(back))
                g.FillRectangle(fill, bounds);

            Rectangle area = bounds;
            using (Pen border = new Pen(BorderColor))
            {
                if ((int)AppearanceMode == 2)
                {
                    area.Width -= DropDownWidth;
                    g.DrawLine(border, area.Right, 0, area.Right, bounds.Bottom);
                    Rectangle strip = new Rectangle(area.Right, 0, DropDownWidth, bounds.Height);
                    if (DropDownPicture != null)
                        g.DrawImage(DropDownPicture, Place(DropDownPicture.Size, ContentAlignment.MiddleCenter, strip));
                    else
                    {
                        int x = strip.X + strip.Width / 2, y = strip.Y + strip.Height / 2;
                        using (Brush arrow = new SolidBrush(fore))
                            g.FillPolygon(arrow, new[] { new Point(x - 4, y - 2), new Point(x + 4, y - 2), new Point(x, y + 2) });
                    }
                }
                g.DrawRectangle(border, 0, 0, bounds.Width - 1, bounds.Height - 1);
            }

            if (image != null && ImageStretch)
                g.DrawImage(image, bounds);
            else if (image != null)
            {
                Rectangle place = Place(image.Size, ImageAlign, area);
                place.Offset(ImageOffset);
                g.DrawImage(image, place);
            }

            Rectangle text = area;
            text.Offset(TextOffset);
            using (Brush brush = new SolidBrush(fore))
            using (StringFormat format = new StringFormat())
            {
                if (TextRotationAngle == 0)
                {
                    Align(TextAlign, format);
                    g.DrawString(Text, Font, brush, text, format);
                }
                else
                {
                    format.Alignment = format.LineAlignment = StringAlignment.Center;
                    g.TranslateTransform(text.X + text.Width / 2f, text.Y + text.Height / 2f);
                    g.RotateTransform(TextRotationAngle);
                    g.DrawString(Text, Font, brush, 0, 0, format);
                    g.ResetTransform();
                }
            }

            if (ShowFocus && Focused)
                ControlPaint.DrawFocusRectangle(g, Rectangle.Inflate(bounds, -3, -3));
        }

        // Splits a ContentAlignment into its horizontal and vertical parts.
        static void Align(ContentAlignment alignment, StringFormat format)
        {
            const ContentAlignment center = ContentAlignment.TopCenter | ContentAlignment.MiddleCenter | ContentAlignment.BottomCenter;
            const ContentAlignment right = ContentAlignment.TopRight | ContentAlignment.MiddleRight | ContentAlignment.BottomRight;
            const ContentAlignment middle = ContentAlignment.MiddleLeft | ContentAlignment.MiddleCenter | ContentAlignment.MiddleRight;
            const ContentAlignment bottom = ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight;
            format.Alignment = (alignment & center) != 0 ? StringAlignment.Center : (alignment & right) != 0 ? StringAlignment.Far : StringAlignment.Near;
            format.LineAlignment = (alignment & middle) != 0 ? StringAlignment.Center : (alignment & bottom) != 0 ? StringAlignment.Far : StringAlignment.Near;
        }

        static Rectangle Place(Size size, ContentAlignment alignment, Rectangle area)
        {
            using (StringFormat format = new StringFormat())
            {
                Align(alignment, format);
                int x = area.X + ((int)format.Alignment * (area.Width - size.Width)) / 2;
                int y = area.Y + ((int)format.LineAlignment * (area.Height - size.Height)) / 2;
                return new Rectangle(new Point(x, y), size);
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && _toolTip != null)
                _toolTip.Dispose();
            base.Dispose(disposing);
        }
    }
}
