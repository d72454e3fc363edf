/*
 * Shows a title, product and description in one label on a fixed dialog. The constructor is
 * private, so OITUtilShowAboutBox is the way to open one; it shows the box modally, and its using
 * block disposes the form once OK, Enter or Esc closes it.
 */
using System.Drawing;
using System.Windows.Forms;

namespace OITUtilities
{
	public class OITUtilAboutBox : Form
	{
		private OITUtilAboutBox(string title, string product, string description)
		{
			Text = "About " + title;
			FormBorderStyle = FormBorderStyle.FixedDialog;
			MaximizeBox = false;
			MinimizeBox = false;
			StartPosition = FormStartPosition.CenterParent;
			ClientSize = new Size(360, 150);
			Label text = new Label();
			text.Text = title + "\n\n" + product + "\n\n" + description;
			text.SetBounds(12, 12, 336, 96);
			Button ok = new Button();
			ok.Text = "OK";
			ok.DialogResult = DialogResult.OK;
			ok.SetBounds(273, 115, 75, 23);
			Controls.Add(text);
			Controls.Add(ok);
			AcceptButton = ok;
			CancelButton = ok;
		}

		/// <summary>
		/// Shows the three texts in a small modal box with OK.
		/// </summary>
		public static void OITUtilShowAboutBox(string title, string product, string description)
		{
			using (OITUtilAboutBox box = new OITUtilAboutBox(title, product, description))
			{
				box.ShowDialog();
			}
		}
	}
}
