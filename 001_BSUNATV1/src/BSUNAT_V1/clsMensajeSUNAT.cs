/*
 * Holds one message's code, date, subject and body as assembly-internal strings.
 */
namespace BSUNAT_V1
{
	public class clsMensajeSUNAT
	{
		public clsMensajeSUNAT()
		{
		}

		internal string codigo;

		internal string fecha;

		internal string asunto;

		internal string mensaje;
	}
}
