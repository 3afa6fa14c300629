/*
 * Adds a nested ecFrame enumeration to the partial frmMain2 form.
 */
using System.Windows.Forms;
using Namtuk;

namespace MyCommandButton_CSHARP_Sample
{
	public partial class frmMain2 : Form
	{
		public enum ecFrame
		{
			ecMain = 0,
			/// <summary>
			/// Implicitly 1; each later member adds one, ending at ecOther = 7.
			/// </summary>
			ecAppearanceV2,
			ecAppearance,
			ecMode,
			ecImage,
			ecText,
			ecToolTip,
			ecOther
		}
	}
}
