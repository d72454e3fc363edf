/*
 * Drives a WebBrowser created in code through the SUNAT site to check a taxpayer's mailbox. The
 * start button stores the RUC, user and password, and cs_pxIniciar loads the login page. Each
 * tmrSUNAT tick that finds a loaded page takes the step in cs_prPaso: log in, open the message
 * list, then pass the list's text to cs_pxLeerBandeja. That method saves new messages and refills
 * dgvMensajeria from storage. It hands unread messages announced fewer than three times to
 * cs_pxAnunciar for a balloon and e-mails. Separately, while Mostrar_Formulario_Detalle_Mensaje is
 * set, a finished page is read as one message's detail and shown.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Drawing;
using System.Linq;
using System.Web.Script.Serialization;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    /// <summary>
    /// The mailbox check: the site's steps in the browser, and what is done with each page's text.
    /// </summary>
    public partial class BSUNAT
    {
        private const string cs_prURLLogin = "https://e-menu.sunat.gob.pe/cl-ti-itmenu/MenuInternet.htm";
        private const string cs_prURLBandeja = "https://ww1.sunat.gob.pe/ol-ti-itvisornoti/visor/listNotiMenPag?tipoMsj=1&page=1&_=1463919982919";

        /// <summary>
        /// The bandeja columns after id and contribuyente_ruc, as the mailbox list names them.
        /// </summary>
        private static readonly string[] cs_prColumnasBandeja = { "numPag", "codMensaje", "indEstado", "indDesta", "indUrg", "fecVigencia", "indTipmsj", "desAsunto", "fecEnvio", "fecPublica", "codUsremisor", "indTexto", "indTipgen", "codDepen", "indAviso", "cantidadArchAdj", "codEtiqueta", "indMensaje", "codCarpeta", "numRuc" };

        private readonly WebBrowser cs_cmWbrSunat;
        private bool hayInternet;
        private clsEntidadContribuyente cs_cmContribuyente;
        /// <summary>
        /// While true, every page the browser finishes loading is parsed as one message's detail;
        /// cs_fxMostrarDetalle clears it after the first such page.
        /// </summary>
        private bool Mostrar_Formulario_Detalle_Mensaje;
        /// <summary>
        /// Next step for tmrSUNAT_Tick: 0 fills and submits the login form, 1 opens the message
        /// list, 2 or more reads the list and stops the timer.
        /// </summary>
        private int cs_prPaso;

        private readonly string ECliente = ConfigurationManager.AppSettings["ECliente"];
        private readonly string EPuerto = ConfigurationManager.AppSettings["EPuerto"];
        private readonly string REmail = ConfigurationManager.AppSettings["REmail"];
        private readonly string ENombre = ConfigurationManager.AppSettings["ENombre"];
        private readonly string EUsuario = ConfigurationManager.AppSettings["EUsuario"];
        private readonly string EPassword = ConfigurationManager.AppSettings["EPassword"];

        public BSUNAT()
        {
            InitializeComponent();
            cs_cmWbrSunat = new WebBrowser();
            cs_cmWbrSunat.ScriptErrorsSuppressed = true;
            cs_cmWbrSunat.DocumentCompleted += cs_cmWbrSunat_DocumentCompleted;
        }

        private void btnInciar_Click(object sender, EventArgs e)
        {
            cs_cmContribuyente.cs_prRUC = txtRuc.Text;
            cs_cmContribuyente.cs_prUSUARIO = txtUsuario.Text;
            cs_cmContribuyente.cs_prCLAVE = txtClave.Text;
            cs_cmContribuyente.cs_pxActualizar();
            cs_pxIniciar();
        }

        /// <summary>
        /// Sends the browser to the site's login page; tmrSUNAT takes the steps that follow.
        /// </summary>
        private void cs_pxIniciar()
        {
            if (!hayInternet)
                return;
            pbCargando.Visible = true;
            lblEstado.Text = "CARGANDO";
            // Resetting the step makes every start log in again, even after an earlier run.
            cs_prPaso = 0;
            cs_cmWbrSunat.Navigate(new Uri(cs_prURLLogin));
            tmrSUNAT.Enabled = true;
        }

        /// <summary>
        /// Each tick, once the browser is ready: log in, open the mailbox list, read it.
        /// </summary>
        private void tmrSUNAT_Tick(object sender, EventArgs e)
        {
            // Ticks that arrive while a navigation is still loading do nothing, so each step acts
            // on a fully loaded page.
            if (cs_cmWbrSunat.ReadyState != WebBrowserReadyState.Complete || cs_cmWbrSunat.Document == null)
                return;
            HtmlDocument pagina = cs_cmWbrSunat.Document;
            if (cs_prPaso == 0)
            {
                pagina.GetElementById("txtRuc").SetAttribute("value", cs_cmContribuyente.cs_prRUC);
                pagina.GetElementById("txtUsuario").SetAttribute("value", cs_cmContribuyente.cs_prUSUARIO);
                pagina.GetElementById("txtContrasena").SetAttribute("value", cs_cmContribuyente.cs_prCLAVE);
                pagina.GetElementById("btnAceptar").InvokeMember("click");
            }
            else if (cs_prPaso == 1)
            {
                cs_cmWbrSunat.Navigate(new Uri(cs_prURLBandeja));
            }
            else
            {
                tmrSUNAT.Enabled = false;
                cs_pxLeerBandeja(pagina.Body.InnerText);
            }
            // Example: the counter is 0 on the login page, 1 once the page after login has loaded,
            // and 2 when the list has loaded, after which the timer is off.
            cs_prPaso++;
        }

        /// <summary>
        /// Reads the mailbox list (a JSON array of messages), stores the new ones, refills the grid
        /// and announces the unread messages.
        /// </summary>
        private void cs_pxLeerBandeja(string texto)
        {
            string ruc = cs_cmContribuyente.cs_prRUC;
            // Each array element becomes a key-to-value dictionary; a body that is not such an
            // array makes Deserialize throw.
            foreach (Dictionary<string, object> mensaje in new JavaScriptSerializer().Deserialize<List<Dictionary<string, object>>>(texto))
            {
                // A message already stored under this codMensaje and RUC is skipped, so rereading
                // the list adds only new ones; an element with no codMensaje key throws.
                if (clsEntidadBandeja.cs_fxRegistroDuplicado(Convert.ToString(mensaje["codMensaje"]), ruc))
                    continue;
                // Row layout: a new GUID, the RUC, then the 20 columns in cs_prColumnasBandeja
                // order, 22 values in all; absent keys and JSON nulls become empty strings.
                List<string> valores = new List<string> { Guid.NewGuid().ToString(), ruc };
                foreach (string columna in cs_prColumnasBandeja)
                    valores.Add(mensaje.ContainsKey(columna) ? Convert.ToString(mensaje[columna]) : "");
                // Each value is wrapped in single quotes with inner quotes doubled, then the
                // values are joined by commas: it's becomes 'it''s'.
                clsEntidadBandeja.cs_fxInsertarRegistro(string.Join(", ", valores.Select(valor => "'" + valor.Replace("'", "''") + "'")));
            }

            List<List<string>> pendientes = new List<List<string>>();
            List<List<string>> filas = new clsEntidadBandeja().cs_fxSeleccionarTodo(ruc);
            dgvMensajeria.Rows.Clear();
            for (int i = 0; i < filas.Count; i++)
            {
                List<string> fila = filas[i];
                // In the insert order, index 3 is codMensaje, 9 is desAsunto and 10 is fecEnvio;
                // with the 1-based row number they fill the order, id, date and subject columns.
                DataGridViewRow renglon = dgvMensajeria.Rows[dgvMensajeria.Rows.Add(i + 1, fila[3], fila[10], fila[9])];
                // indEstado 0: not read yet.
                if (fila[4] == "0")
                {
                    renglon.DefaultCellStyle.BackColor = Color.Gold;
                    renglon.DefaultCellStyle.ForeColor = Color.DarkBlue;
                    // A message is announced only while its review count is under 3; cs_pxAnunciar
                    // writes count + 1, so counts 0, 1 and 2 each lead to one more announcement.
                    if (new clsNotificación().conteoDeRevision(fila[3]) < 3)
                        pendientes.Add(fila);
                }
            }
            lblMensajeCarga.Visible = filas.Count == 0;
            pbCargando.Visible = false;
            lblEstado.Text = "ACTUALIZADO";
            if (pendientes.Count > 0)
                cs_pxAnunciar(pendientes);
        }

        /// <summary>
        /// A balloon and an e-mail to every recipient; each message is recorded as announced once more.
        /// </summary>
        private void cs_pxAnunciar(List<List<string>> pendientes)
        {
            // With one message its subject (index 9) is the balloon text; with several the text is
            // a count, for example "Tiene 4 mensajes sin leer".
            if (pendientes.Count == 1)
                SetBalloonTip("Mensaje", pendientes[0][9], pendientes[0][3]);
            else
                SetBalloonTip("Mensajes", "Tiene " + pendientes.Count + " mensajes sin leer", pendientes[0][3]);
            ntMensajeEmergente.ShowBalloonTip(10000);

            string cuerpo = "";
            foreach (List<string> fila in pendientes)
                cuerpo = cuerpo + fila[3] + " - " + fila[10] + " - " + fila[9] + "<br>";
            // Index 2 of each stored recipient row is the address. The subject reads the
            // NotifyIcon's balloon title and text, so this step comes after the balloon set-up.
            foreach (List<string> destinatario in new clsDireccionElectronica().cs_fxSeleccionarTodoCorreoElectronico())
                EnvioCorreoElectronico(destinatario[2], ntMensajeEmergente.BalloonTipTitle + " SUNAT: " + ntMensajeEmergente.BalloonTipText, cuerpo);

            // Runs after the e-mails and records each message's count as one more than before, as
            // text.
            foreach (List<string> fila in pendientes)
                new clsNotificación().cs_fxInsertarNotificacion(fila[3], (new clsNotificación().conteoDeRevision(fila[3]) + 1).ToString());
        }

        private void cs_cmWbrSunat_DocumentCompleted(object sender, WebBrowserDocumentCompletedEventArgs e)
        {
            if (Mostrar_Formulario_Detalle_Mensaje)
                cs_fxMostrarDetalle(cs_cmWbrSunat.Document.Body.InnerText);
        }

        /// <summary>
        /// Fills a clsMensajeSUNAT from the message's detail page (a JSON object) and shows it.
        /// </summary>
        private clsMensajeSUNAT cs_fxMostrarDetalle(string texto)
        {
            // The body must be a JSON object with codMensaje, fecEnvio, desAsunto and msjMensaje.
            // A missing key throws KeyNotFoundException before the form opens, and the flag stays
            // set.
            Dictionary<string, object> detalle = new JavaScriptSerializer().Deserialize<Dictionary<string, object>>(texto);
            clsMensajeSUNAT mensaje = new clsMensajeSUNAT();
            mensaje.codigo = Convert.ToString(detalle["codMensaje"]);
            mensaje.fecha = Convert.ToString(detalle["fecEnvio"]);
            mensaje.asunto = Convert.ToString(detalle["desAsunto"]);
            mensaje.mensaje = Convert.ToString(detalle["msjMensaje"]);
            new DetalleMensaje(mensaje).Show();
            Mostrar_Formulario_Detalle_Mensaje = false;
            return mensaje;
        }
    }
}
