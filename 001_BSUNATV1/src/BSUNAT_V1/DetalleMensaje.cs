/*
 * Builds in code a form filled by one read-only multiline box. The box shows the message's code,
 * date and subject, a blank line, then its text, and the window title carries the code.
 */
using System.Drawing;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    /// <summary>
    /// Shows one message of the mailbox: code, date, subject and text.
    /// </summary>
    public class DetalleMensaje : Form
    {
        public DetalleMensaje(clsMensajeSUNAT mensaje)
        {
            TextBox txtMensaje = new TextBox();
            txtMensaje.Multiline = true;
            txtMensaje.ReadOnly = true;
            txtMensaje.ScrollBars = ScrollBars.Vertical;
            txtMensaje.Dock = DockStyle.Fill;
            // Lines are split with \r\n, which a multiline TextBox shows as line breaks.
            txtMensaje.Text = "Código: " + mensaje.codigo + "\r\nFecha: " + mensaje.fecha + "\r\nAsunto: " + mensaje.asunto + "\r\n\r\n" + mensaje.mensaje;
            Controls.Add(txtMensaje);
            ClientSize = new Size(520, 320);
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Mensaje " + mensaje.codigo;
        }
    }
}
