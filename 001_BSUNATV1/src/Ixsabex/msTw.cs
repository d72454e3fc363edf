/*
 * Runs one method whose catch block stores the exception text in a public field and shows a modal
 * error box.
 */
using System;
using System.Windows.Forms;

namespace Ixsabex
{
    class msTw
    {
        /// <summary>
        /// Stays empty until Main catches an exception, then holds that exception's full ToString
        /// text.
        /// </summary>
        public string error = "";
        public void Main(string mensaje)
        {
            try
            {
                String AccountSID = "<ACCOUNT_SID>"; //secreto
                String AuthToken = "<AUTH_TOKEN>"; //secreto
            }
            catch (Exception exc)
            {
                error = exc.ToString();
                MessageBox.Show("No se pudo enviar el Mensaje\r\n Revise el Número de Celular de Destino", "IXSABEX", MessageBoxButtons.OK, MessageBoxIcon.Error);
            }

        }
    }
}
