/*
 * Runs a tabbed demo window in which a column of menu buttons switches between eight content
 * panels, only one of which is shown at a time. Each menu Click handler records its choice in
 * _FrameId and then calls mDisplayFrame. mDisplayFrame hides every panel, clears every menu
 * button's toggle, and then shows the one panel and toggles the one button that match _FrameId.
 * The Load handler runs the same routine once for the starting value. Two more handlers open a web
 * page, and one ends the application.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace MyCommandButton_CSHARP_Sample 
{
	public partial class frmMain2 : System.Windows.Forms.Form
	{
		/// <summary>
		/// Container whose contents are disposed in Dispose(bool); it stays null unless something
		/// assigns it, and Dispose checks for that.
		/// </summary>
		IContainer components = null;
        /// <summary>
        /// Controls of the form, typed either as the custom command button or as standard WinForms
        /// panels and labels. They are internal, so other code in the same assembly can reach them.
        /// mDisplayFrame relies on the eight pnl panels and the eight cmdMenu buttons being created
        /// before it runs.
        /// </summary>
        internal Namtuk.MyCommandButtonNET MyCommandButton40;
        internal System.Windows.Forms.Panel Panel1;
        internal Namtuk.MyCommandButtonNET cmdMenu_Order;
        internal Namtuk.MyCommandButtonNET cmdQuit;
        internal Namtuk.MyCommandButtonNET cmdMenu_AppearanceV1;
        internal Namtuk.MyCommandButtonNET cmdMenu_More;
        internal Namtuk.MyCommandButtonNET cmdMenu_ToolTip;
        internal Namtuk.MyCommandButtonNET cmdMenu_Text;
        internal Namtuk.MyCommandButtonNET cmdMenu_Images;
        internal Namtuk.MyCommandButtonNET cmdMenu_Type;
        internal Namtuk.MyCommandButtonNET cmdMenu_AppearanceV2;
        internal Namtuk.MyCommandButtonNET cmdMenu_Main;
		internal Namtuk.MyCommandButtonNET MyCommandButton39;
		internal System.Windows.Forms.Panel pnlText;
		internal Namtuk.MyCommandButtonNET MyCommandButton33;
		internal Namtuk.MyCommandButtonNET MyCommandButton34;
		internal Namtuk.MyCommandButtonNET MyCommandButton35;
		internal Namtuk.MyCommandButtonNET MyCommandButton36;
		internal System.Windows.Forms.Label lblText_Intro;
		internal System.Windows.Forms.Panel pnlToolTip;
		internal Namtuk.MyCommandButtonNET MyCommandButton42;
		internal Namtuk.MyCommandButtonNET MyCommandButton41;
		internal System.Windows.Forms.Label lblToolTip_Intro;
		internal System.Windows.Forms.LinkLabel lblMain_Source;
		internal System.Windows.Forms.Panel pnlMain;
		internal System.Windows.Forms.Label lblMain_Intro;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET3;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET28;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET2;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET1;
		internal System.Windows.Forms.Panel Panel3;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET11;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET10;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET9;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET6;
		internal Namtuk.MyCommandButtonNET cmdOutlook4;
        internal System.Windows.Forms.Label lblOther_Try;
        internal System.Windows.Forms.Label lblOther_List;
        internal System.Windows.Forms.Panel pnlOther;
		internal Namtuk.MyCommandButtonNET cmdDropDown4;
        internal System.Windows.Forms.Label lblImage_Effects;
		internal Namtuk.MyCommandButtonNET cmdDropDown3;
		internal Namtuk.MyCommandButtonNET MyCommandButton24;
		internal Namtuk.MyCommandButtonNET cmdDropDown2;
        internal System.Windows.Forms.Label lblImage_Strech;
        internal System.Windows.Forms.Label lblMode_DropDown;
		internal Namtuk.MyCommandButtonNET MyCommandButton38;
		internal Namtuk.MyCommandButtonNET cmdDropDown1;
		internal Namtuk.MyCommandButtonNET MyCommandButton19;
        internal System.Windows.Forms.Label lblImage_States;
		internal Namtuk.MyCommandButtonNET MyCommandButton18;
		internal Namtuk.MyCommandButtonNET MyCommandButton17;
		internal Namtuk.MyCommandButtonNET MyCommandButton30;
		internal Namtuk.MyCommandButtonNET MyCommandButton16;
		internal Namtuk.MyCommandButtonNET MyCommandButton32;
		internal System.Windows.Forms.Panel pnlMode;
		internal System.Windows.Forms.Label lblMode_Toggle;
		internal System.Windows.Forms.Label lblMode_Intro;
		internal System.Windows.Forms.Panel pnlImage;
		internal System.Windows.Forms.Label lblImage_Position;
        internal System.Windows.Forms.Label lblImage_Intro;
		internal System.Windows.Forms.Panel Panel2;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET4;
        internal System.Windows.Forms.Label Label3;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET50;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET51;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET52;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET53;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET54;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET55;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET56;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET57;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET58;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET59;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET60;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET61;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET62;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET63;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET64;
		internal System.Windows.Forms.Panel pnlAppearanceV1;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET65;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET66;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET67;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET68;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET69;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET70;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET71;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET72;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET73;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET74;
        internal Namtuk.MyCommandButtonNET MyCommandButtonNET75;
		internal System.Windows.Forms.Label Label5;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET26;
		internal Namtuk.MyCommandButtonNET cmdOutlook2;
		internal Namtuk.MyCommandButtonNET cmdOutlook3;
		internal Namtuk.MyCommandButtonNET cmdOutlook1;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET22;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET23;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET24;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET25;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET21;
		internal System.Windows.Forms.Panel pnlAppearanceV2;
		internal Namtuk.MyCommandButtonNET MyCommandButtonNET7;
		internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.Label Label2;

		//********Default Declarations********

		ecFrame _FrameId;

		/// <summary>
		/// _FrameId is not set here, so it holds the default (zero) value of ecFrame until a menu
		/// button is clicked.
		/// </summary>
		public frmMain2()
		{
            InitializeComponent();
		}

        /// <summary>
        /// Shows the frame for the current _FrameId. If no ecFrame member has the value zero, the
        /// switch matches nothing, so every panel stays hidden and no menu button is toggled.
        /// </summary>
        private void frmMain2_Load(System.Object sender, System.EventArgs e)
        {
			mDisplayFrame();
        }

		/// <summary>
		/// Keeps the rule that at most one panel is visible and at most one menu button is toggled,
		/// and that the two always match. Every change of frame must go through this method for
		/// that to hold.
		/// </summary>
		void mDisplayFrame()
		{
		
			//********Display the Choosen Frame********

			
			pnlMain.Visible = false;
            // Every panel is hidden first so that the one shown earlier does not stay visible
            // beside the new one. Any panel added later must be hidden here as well.
            pnlAppearanceV1.Visible = false;
			pnlAppearanceV2.Visible = false;
			pnlMode.Visible = false;
			pnlImage.Visible = false;
			pnlText.Visible = false;
			pnlToolTip.Visible = false;
			pnlOther.Visible = false;

            // Clearing all toggles before setting one keeps the menu behaving like a group of
            // radio buttons. Without this, each button clicked earlier would stay pressed.
            cmdMenu_Main.ToggleValue = false;
            cmdMenu_AppearanceV1.ToggleValue = false;
			cmdMenu_AppearanceV2.ToggleValue = false;
			cmdMenu_Type.ToggleValue = false;
			cmdMenu_Images.ToggleValue = false;
			cmdMenu_Text.ToggleValue = false;
			cmdMenu_ToolTip.ToggleValue = false;
			cmdMenu_More.ToggleValue = false;

            // A value that no case lists falls through with nothing shown, because the hiding and
            // clearing above have already run.
            switch (_FrameId)
            {
				case ecFrame.ecMain: // MAIN FRAME

					pnlMain.Visible = true;
					cmdMenu_Main.ToggleValue = true;
					break;
                // ecAppearance pairs with the V1 panel and menu button, while ecAppearanceV2 pairs
                // with the V2 ones.
                case ecFrame.ecAppearance: // APPEARANCE FRAME
					
					pnlAppearanceV1.Visible = true;
					cmdMenu_AppearanceV1.ToggleValue = true;
                    break;
				case ecFrame.ecAppearanceV2: // APPEARANCE FRAME


					pnlAppearanceV2.Visible = true;
					cmdMenu_AppearanceV2.ToggleValue = true;
					break;
				// The mode panel is driven by the button named cmdMenu_Type, not by a button named
				// after the mode.
				case ecFrame.ecMode: // MODE FRAME
					
					pnlMode.Visible = true;
					cmdMenu_Type.ToggleValue = true;
                    break;
				case ecFrame.ecImage: // IMAGE FRAME
					
					pnlImage.Visible = true;
					cmdMenu_Images.ToggleValue = true;
                    break;
				case ecFrame.ecText: // TEXT FRAME
					
					pnlText.Visible = true;
					cmdMenu_Text.ToggleValue = true;
                    break;
				case ecFrame.ecToolTip: // TOOLTIP FRAME
					
					pnlToolTip.Visible = true;
					cmdMenu_ToolTip.ToggleValue = true;
                    break;
				// ecOther pairs with pnlOther and with the button named cmdMenu_More.
				case ecFrame.ecOther: // OTHER FRAME
					
					pnlOther.Visible = true;
					cmdMenu_More.ToggleValue = true;
					break;
            }
		}

		/// <summary>
		/// Every menu handler follows the same two steps: set _FrameId, then redraw through
		/// mDisplayFrame. Calling mDisplayFrame before the assignment would redisplay the previous
		/// frame.
		/// </summary>
		private void cmdMenu_Main_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecMain;
            mDisplayFrame();
		}

		/// <summary>
		/// Hands a web address to Process.Start for the operating system to open. The link label
		/// below opens the same address.
		/// </summary>
		private void cmdMenu_Order_Click(System.Object sender, System.EventArgs e)
		{
            System.Diagnostics.Process.Start("http://www.vendor.example/mycommandbutton_DOTNET.aspx");
		}

		/// <summary>
		/// Behaves the same way whichever link in the label was clicked, because the event
		/// arguments are never read.
		/// </summary>
		private void lblMain_Source_LinkClicked(System.Object sender, System.Windows.Forms.LinkLabelLinkClickedEventArgs e)
		{
			//**Visit Event source**
            System.Diagnostics.Process.Start("http://www.vendor.example/mycommandbutton_DOTNET.aspx");
		}

		private void cmdMenu_AppearanceV2_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecAppearanceV2;
            mDisplayFrame();
		}

		private void cmdMenu_AppearanceV1_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecAppearance;
            mDisplayFrame();
		}

		private void cmdMenu_Type_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecMode;
            mDisplayFrame();
		}

		private void cmdMenu_Images_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecImage;
            mDisplayFrame();
		}
		
		private void cmdMenu_Text_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecText;
            mDisplayFrame();
		}
		
		private void cmdMenu_ToolTip_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecToolTip;
            mDisplayFrame();
		}
		
		private void cmdMenu_More_Click(System.Object sender, System.EventArgs e)
		{
            _FrameId = ecFrame.ecOther;
			mDisplayFrame();
		}
				
        /// <summary>
        /// Application.Exit asks every message loop to end and closes the application's windows,
        /// not only this form.
        /// </summary>
        private void cmdQuit_Click(System.Object sender, System.EventArgs e)
        {
            System.Windows.Forms.Application.Exit();
        }

		/// <summary>
		/// Standard WinForms dispose pattern. The disposing flag is true when Dispose is called
		/// explicitly and false when the finalizer runs, and managed objects are released only in
		/// the first case.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			if( disposing )
			{
				// The null check keeps disposal from failing on a form whose container was never
				// created.
				if (components != null) 
				{
					components.Dispose();
				}
			}
			// Called on every path, so the base Form releases its window handle and child controls
			// even when disposing is false.
			base.Dispose( disposing );
		}
	}
}
