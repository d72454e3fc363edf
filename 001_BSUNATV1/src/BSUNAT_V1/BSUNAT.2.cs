using System.Windows.Forms;

namespace BSUNAT_V1
{
	public partial class BSUNAT : Form
	{
	}
}
