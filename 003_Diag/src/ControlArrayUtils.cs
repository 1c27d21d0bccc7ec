using System.Collections;
using System.Windows.Forms;

namespace controlArray
{
	/// <summary>
	/// Gathers numbered controls, such as pbout1..pbout16, into one list.
	/// </summary>
	public class ControlArrayUtils
	{
		// Index i holds the child of parent named prefix + i + suffix; index 0 holds nothing.
		public static ArrayList getControlArray(Control parent, string prefix, string suffix)
		{
			ArrayList controls = new ArrayList();
			controls.Add(null);
			for (int i = 1; parent.Controls.ContainsKey(prefix + i + suffix); i++)
				controls.Add(parent.Controls[prefix + i + suffix]);
			return controls;
		}
	}
}
