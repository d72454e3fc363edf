/*
 * A Windows Forms window that watches for SUNAT messages. It has a login panel for RUC, user and
 * password, a grid of messages, a tray icon with balloon tips, and a helper that sends HTML email
 * over SMTP. Load checks for a connection and fills in stored credentials only when their RUC
 * matches the RUC box. A daily timer calls cs_pxIniciar. A grid double-click or a click on the
 * tray icon or balloon builds a detail URL from a message code and points the cs_cmWbrSunat
 * browser at it. The code reaches casoMensaje through the tray icon's Tag and balloon title, which
 * SetBalloonTip sets.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Net;
using System.Net.Mail;
using System.Net.Mime;
using System.Text;
using System.Web.Script.Serialization;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    public partial class BSUNAT : Form
    {
        /// <summary>
        /// Each read makes a real HTTP request and waits for it to finish. Any exception, such as a
        /// DNS, timeout or HTTP error, gives false. The using blocks dispose the stream and the
        /// client on both paths.
        /// </summary>
        private static bool cs_fxExisteConexionInternet
        {
            get
            {
                try
                {
                    using (var client = new WebClient())
                    using (client.OpenRead("http://www.google.com"))
                        return true;
                }
                catch (Exception)
                {
                    return false;
                }
            }
        }

        private void dgvMensajeria_CellDoubleClick(object sender, DataGridViewCellEventArgs e)
        {
            // With an empty grid there is no current row, so nothing happens.
            if (dgvMensajeria.CurrentRow == null)
                return;
            // The JJJ placeholder is replaced by the value in column index 1, the "Código" column.
            // The flag is then set and the browser navigates, the same two steps that casoMensaje
            // takes for the "Mensaje" case.
            string cs_prURL = "https://ww1.sunat.gob.pe/ol-ti-itvisornoti/visor/obtenerDetalleNotiMen?codigoMensaje=JJJ&tipoMsj=1&_=1463919982919".Replace("JJJ", dgvMensajeria.CurrentRow.Cells[1].Value.ToString());
            Mostrar_Formulario_Detalle_Mensaje = true;
            cs_cmWbrSunat.Navigate(new Uri(cs_prURL));
            dgvMensajeria.CurrentRow.DefaultCellStyle.BackColor = Color.White;
            dgvMensajeria.CurrentRow.DefaultCellStyle.ForeColor = Color.Black;
        }

        private void tmrMensajeBuscar_Tick(object sender, EventArgs e)
        {
            cs_pxIniciar();
        }

        /// <summary>
        /// Steps in order: start the search timer, hide the "nothing to show" label, turn off
        /// tmrSUNAT, stop any browser navigation, then check the connection. Both branches build a
        /// new clsEntidadContribuyente. Its user and password are copied only when its cs_prRUC
        /// equals txtRuc.Text; otherwise both boxes are cleared.
        /// </summary>
        private void BSUNAT_Load(object sender, EventArgs e)
        {
            tmrMensajeBuscar.Enabled = true;
            lblMensajeCarga.Visible = false;
            tmrSUNAT.Enabled = false;
            cs_cmWbrSunat.Stop();
            hayInternet = cs_fxExisteConexionInternet;
            if (!hayInternet)
            {
                MessageBox.Show("No hay conexión a Internet", "IXSABEX", MessageBoxButtons.OK, MessageBoxIcon.Information);
                cs_cmContribuyente = new clsEntidadContribuyente();
                this.txtUsuario.Clear();
                this.txtClave.Clear();
            }
            else
            {
                cs_cmContribuyente = new clsEntidadContribuyente();
                if (this.txtRuc.Text == cs_cmContribuyente.cs_prRUC)
                {
                    this.txtUsuario.Text = cs_cmContribuyente.cs_prUSUARIO;
                    this.txtClave.Text = cs_cmContribuyente.cs_prCLAVE;
                }
                else
                {
                    this.txtUsuario.Clear();
                    this.txtClave.Clear();
                }
            }
        }

        private void txtRuc_KeyPress(object sender, KeyPressEventArgs e)
        {
            // Only digits and backspace (character code 8) get through. Every other key is marked
            // handled and dropped. This covers typing only; pasted text is not checked here.
            if (!char.IsNumber(e.KeyChar) && e.KeyChar != 8)
            {
                e.Handled = true;
            }
        }

        private void btnSalir_Click(object sender, EventArgs e)
        {
            Close();
        }

        /// <summary>
        /// This sets the tray balloon's contents but does not show it. The title also acts as the
        /// selector that casoMensaje reads later, and Tag holds the message code.
        /// </summary>
        private void SetBalloonTip(string title, string asunto, string codigo)
        {
            ntMensajeEmergente.Icon = SystemIcons.Information;
            ntMensajeEmergente.BalloonTipTitle = title;
            ntMensajeEmergente.BalloonTipText = asunto;
            ntMensajeEmergente.BalloonTipIcon = ToolTipIcon.Info;
            ntMensajeEmergente.Tag = codigo;
        }

        private void casoMensaje(string TipoDeCaso, string codigoM)
        {
            // "Mensaje" opens the detail page for the code in Tag. "Mensajes" shows this window.
            // Any other title only shows a message box.
            if (TipoDeCaso == "Mensaje")
            {
                string cs_prURL = "https://ww1.sunat.gob.pe/ol-ti-itvisornoti/visor/obtenerDetalleNotiMen?codigoMensaje=JJJ&tipoMsj=1&_=1463919982919".Replace("JJJ", codigoM);
                Mostrar_Formulario_Detalle_Mensaje = true;
                cs_cmWbrSunat.Navigate(new Uri(cs_prURL));
            }
            else if (TipoDeCaso == "Mensajes")
            {
                Show();
            }
            else
            {
                MessageBox.Show("No Pasa Nada");
            }
        }

        /// <summary>
        /// If Tag was never set, Tag.ToString() throws. The catch then shows the "no pending
        /// messages" box, so the handler does not fail.
        /// </summary>
        private void ntMensajeEmergente_MouseClick(object sender, MouseEventArgs e)
        {
            try
            {
                casoMensaje(ntMensajeEmergente.BalloonTipTitle, ntMensajeEmergente.Tag.ToString());
            }
            catch
            {
                MessageBox.Show("No tiene Mensajes Pendientes por revisar");
            }
        }

        private void ntMensajeEmergente_BalloonTipClicked(object sender, EventArgs e)
        {
            try
            {
                casoMensaje(ntMensajeEmergente.BalloonTipTitle, ntMensajeEmergente.Tag.ToString());
            }
            catch
            {
                MessageBox.Show("No tiene Mensajes Pendientes por revisar");
            }
        }

        /// <summary>
        /// All three buttons share one hover pattern: DodgerBlue with white text while the mouse
        /// moves over, Blue while pressed, and back to white with black text on release or leave.
        /// </summary>
        private void btnInciar_MouseUp(object sender, MouseEventArgs e)
        {
            btnInciar.BackColor = Color.White;
            btnInciar.ForeColor = Color.Black;
        }

        private void btnInciar_MouseDown(object sender, MouseEventArgs e)
        {
            btnInciar.BackColor = Color.Blue;
            btnInciar.ForeColor = Color.White;
        }

        private void btnInciar_MouseMove(object sender, MouseEventArgs e)
        {
            btnInciar.BackColor = Color.DodgerBlue;
            btnInciar.ForeColor = Color.White;
        }

        private void btnInciar_MouseLeave(object sender, EventArgs e)
        {
            btnInciar.BackColor = Color.White;
            btnInciar.ForeColor = Color.Black;
        }

        private void btnSalir_MouseUp(object sender, MouseEventArgs e)
        {
            btnSalir.BackColor = Color.White;
            btnSalir.ForeColor = Color.Black;
        }

        private void btnSalir_MouseDown(object sender, MouseEventArgs e)
        {
            btnSalir.BackColor = Color.Blue;
            btnSalir.ForeColor = Color.White;
        }

        private void btnSalir_MouseMove(object sender, MouseEventArgs e)
        {
            btnSalir.BackColor = Color.DodgerBlue;
            btnSalir.ForeColor = Color.White;
        }

        private void btnSalir_MouseLeave(object sender, EventArgs e)
        {
            btnSalir.BackColor = Color.White;
            btnSalir.ForeColor = Color.Black;
        }

        private void btnRegistroCorreo_MouseUp(object sender, MouseEventArgs e)
        {
            btnRegistroCorreo.BackColor = Color.White;
            btnRegistroCorreo.ForeColor = Color.Black;
        }

        private void btnRegistroCorreo_MouseDown(object sender, MouseEventArgs e)
        {
            btnRegistroCorreo.BackColor = Color.Blue;
            btnRegistroCorreo.ForeColor = Color.White;
        }

        private void btnRegistroCorreo_MouseMove(object sender, MouseEventArgs e)
        {
            btnRegistroCorreo.BackColor = Color.DodgerBlue;
            btnRegistroCorreo.ForeColor = Color.White;
        }

        private void btnRegistroCorreo_MouseLeave(object sender, EventArgs e)
        {
            btnRegistroCorreo.BackColor = Color.White;
            btnRegistroCorreo.ForeColor = Color.Black;
        }

        /// <summary>
        /// The body is HTML: a heading, then Mensaje as given, then a footer. Sender address, host,
        /// port and credentials come from the fields REmail, ENombre, ECliente, EPuerto, EUsuario
        /// and EPassword. SSL is always on. A non-numeric EPuerto, a malformed recipient or a
        /// failed Send all land in the catch. There the error is shown in a message box and not
        /// rethrown. The finally block disposes the message and the client on every path.
        /// </summary>
        private void EnvioCorreoElectronico(string DEDestinatario, string AsuntoMensaje, string Mensaje)
        {
            MailMessage miCorreoElectronico = new MailMessage();
            SmtpClient Servidor = new SmtpClient(ECliente);
            try
            {
                string cuerpo = "";

                miCorreoElectronico.From = new MailAddress(REmail, ENombre, Encoding.UTF8);
                miCorreoElectronico.Subject = AsuntoMensaje;
                cuerpo = cuerpo + "<h1>Estimado cliente usted tiene un mensaje nuevo de SUNAT: </h1><br>";
                cuerpo = cuerpo + Mensaje + "<br><br>";
                cuerpo = cuerpo + "<h3>Servicio de Alerta Contribuyente - IXSABEX </h3><br>";
                miCorreoElectronico.Body = cuerpo;
                miCorreoElectronico.BodyEncoding = Encoding.UTF8;
                miCorreoElectronico.IsBodyHtml = true;
                miCorreoElectronico.To.Add(DEDestinatario);

                Servidor.Port = Convert.ToInt32(EPuerto);
                Servidor.Credentials = new System.Net.NetworkCredential(EUsuario, EPassword);
                Servidor.EnableSsl = true;
                Servidor.Send(miCorreoElectronico);
            }
            catch (Exception ex)
            {
                MessageBox.Show("No se pudo enviar el correo: " + ex.Message);
            }
            finally
            {
                miCorreoElectronico.Dispose();
                Servidor.Dispose();
            }
        }
        /// <summary>
        /// Opens the email recipients form as a modal dialog, so this window waits until it closes.
        /// </summary>
        private void btnRegistroCorreo_Click(object sender, EventArgs e)
        {
            GestionCorreoElectronico miFrmCorreo = new GestionCorreoElectronico();
            miFrmCorreo.ShowDialog();
        }

        /// <summary>
        /// Disposes the designer's component container, which owns both timers, the tooltip and the
        /// tray icon, before the base form is disposed.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Creates and lays out every control. tmrSUNAT ticks every 2000 ms but starts off.
        /// tmrMensajeBuscar runs every 86,400,000 ms, which is 24 hours. txtRuc allows 11
        /// characters and txtClave 12, masked with '*'. btnSalir is the form's CancelButton, so Esc
        /// closes the window.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(BSUNAT));
            this.tmrSUNAT = new System.Windows.Forms.Timer(this.components);
            this.lblRuc = new System.Windows.Forms.Label();
            this.lblUsuario = new System.Windows.Forms.Label();
            this.lblClave = new System.Windows.Forms.Label();
            this.txtClave = new System.Windows.Forms.TextBox();
            this.txtRuc = new System.Windows.Forms.TextBox();
            this.txtUsuario = new System.Windows.Forms.TextBox();
            this.dgvMensajeria = new System.Windows.Forms.DataGridView();
            this.clm_orden = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.cln_Id = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.clm_Fecha = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.clm_Asunto = new System.Windows.Forms.DataGridViewTextBoxColumn();
            this.tmrMensajeBuscar = new System.Windows.Forms.Timer(this.components);
            this.lblMensajeCarga = new System.Windows.Forms.Label();
            this.tltDescripcion = new System.Windows.Forms.ToolTip(this.components);
            this.btnSalir = new System.Windows.Forms.Button();
            this.btnRegistroCorreo = new System.Windows.Forms.Button();
            this.btnInciar = new System.Windows.Forms.Button();
            this.ntMensajeEmergente = new System.Windows.Forms.NotifyIcon(this.components);
            this.lblEstado = new System.Windows.Forms.Label();
            this.pbLogoFennodor = new System.Windows.Forms.PictureBox();
            this.pbCargando = new System.Windows.Forms.PictureBox();
            this.pbLogo = new System.Windows.Forms.PictureBox();
            ((System.ComponentModel.ISupportInitialize)(this.dgvMensajeria)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbLogoFennodor)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbCargando)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbLogo)).BeginInit();
            this.SuspendLayout();
            // 
            // tmrSUNAT
            // 
            this.tmrSUNAT.Interval = 2000;
            this.tmrSUNAT.Tick += new System.EventHandler(this.tmrSUNAT_Tick);
            // 
            // lblRuc
            // 
            this.lblRuc.AutoSize = true;
            this.lblRuc.Font = new System.Drawing.Font("Palatino Linotype", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblRuc.Location = new System.Drawing.Point(196, 13);
            this.lblRuc.Name = "lblRuc";
            this.lblRuc.Size = new System.Drawing.Size(44, 22);
            this.lblRuc.TabIndex = 0;
            this.lblRuc.Text = "RUC";
            // 
            // lblUsuario
            // 
            this.lblUsuario.AutoSize = true;
            this.lblUsuario.Font = new System.Drawing.Font("Palatino Linotype", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblUsuario.Location = new System.Drawing.Point(196, 39);
            this.lblUsuario.Name = "lblUsuario";
            this.lblUsuario.Size = new System.Drawing.Size(84, 22);
            this.lblUsuario.TabIndex = 2;
            this.lblUsuario.Text = "USUARIO";
            // 
            // lblClave
            // 
            this.lblClave.AutoSize = true;
            this.lblClave.Font = new System.Drawing.Font("Palatino Linotype", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblClave.Location = new System.Drawing.Point(196, 65);
            this.lblClave.Name = "lblClave";
            this.lblClave.Size = new System.Drawing.Size(61, 22);
            this.lblClave.TabIndex = 4;
            this.lblClave.Text = "CLAVE";
            // 
            // txtClave
            // 
            this.txtClave.Location = new System.Drawing.Point(279, 66);
            this.txtClave.MaxLength = 12;
            this.txtClave.Name = "txtClave";
            this.txtClave.PasswordChar = '*';
            this.txtClave.Size = new System.Drawing.Size(175, 20);
            this.txtClave.TabIndex = 5;
            this.tltDescripcion.SetToolTip(this.txtClave, "Contraseña del Contribuyente");
            // 
            // txtRuc
            // 
            this.txtRuc.BackColor = System.Drawing.Color.White;
            this.txtRuc.Location = new System.Drawing.Point(279, 14);
            this.txtRuc.MaxLength = 11;
            this.txtRuc.Name = "txtRuc";
            this.txtRuc.Size = new System.Drawing.Size(175, 20);
            this.txtRuc.TabIndex = 1;
            this.tltDescripcion.SetToolTip(this.txtRuc, "RUC del Contribuyente");
            this.txtRuc.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.txtRuc_KeyPress);
            // 
            // txtUsuario
            // 
            this.txtUsuario.Location = new System.Drawing.Point(279, 40);
            this.txtUsuario.MaxLength = 20;
            this.txtUsuario.Name = "txtUsuario";
            this.txtUsuario.Size = new System.Drawing.Size(175, 20);
            this.txtUsuario.TabIndex = 3;
            this.tltDescripcion.SetToolTip(this.txtUsuario, "Usuario del Contribuyente");
            // 
            // dgvMensajeria
            // 
            this.dgvMensajeria.AllowUserToAddRows = false;
            this.dgvMensajeria.AllowUserToDeleteRows = false;
            this.dgvMensajeria.BackgroundColor = System.Drawing.Color.Silver;
            this.dgvMensajeria.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            this.dgvMensajeria.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing;
            this.dgvMensajeria.Columns.AddRange(new System.Windows.Forms.DataGridViewColumn[] {
            this.clm_orden,
            this.cln_Id,
            this.clm_Fecha,
            this.clm_Asunto});
            this.dgvMensajeria.EnableHeadersVisualStyles = false;
            this.dgvMensajeria.Location = new System.Drawing.Point(12, 96);
            this.dgvMensajeria.Name = "dgvMensajeria";
            this.dgvMensajeria.ReadOnly = true;
            this.dgvMensajeria.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single;
            this.dgvMensajeria.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing;
            this.dgvMensajeria.Size = new System.Drawing.Size(846, 436);
            this.dgvMensajeria.TabIndex = 7;
            this.dgvMensajeria.CellDoubleClick += new System.Windows.Forms.DataGridViewCellEventHandler(this.dgvMensajeria_CellDoubleClick);
            // 
            // clm_orden
            // 
            this.clm_orden.HeaderText = "Nº orden";
            this.clm_orden.Name = "clm_orden";
            this.clm_orden.ReadOnly = true;
            this.clm_orden.Width = 80;
            // 
            // cln_Id
            // 
            this.cln_Id.HeaderText = "Código";
            this.cln_Id.Name = "cln_Id";
            this.cln_Id.ReadOnly = true;
            this.cln_Id.Width = 80;
            // 
            // clm_Fecha
            // 
            this.clm_Fecha.HeaderText = "Fecha";
            this.clm_Fecha.Name = "clm_Fecha";
            this.clm_Fecha.ReadOnly = true;
            this.clm_Fecha.Width = 120;
            // 
            // clm_Asunto
            // 
            this.clm_Asunto.HeaderText = "Asunto";
            this.clm_Asunto.Name = "clm_Asunto";
            this.clm_Asunto.ReadOnly = true;
            this.clm_Asunto.Width = 550;
            // 
            // tmrMensajeBuscar
            // 
            this.tmrMensajeBuscar.Enabled = true;
            this.tmrMensajeBuscar.Interval = 86400000;
            this.tmrMensajeBuscar.Tick += new System.EventHandler(this.tmrMensajeBuscar_Tick);
            // 
            // lblMensajeCarga
            // 
            this.lblMensajeCarga.AutoSize = true;
            this.lblMensajeCarga.BackColor = System.Drawing.Color.Silver;
            this.lblMensajeCarga.Font = new System.Drawing.Font("Palatino Linotype", 14F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblMensajeCarga.Location = new System.Drawing.Point(287, 350);
            this.lblMensajeCarga.Name = "lblMensajeCarga";
            this.lblMensajeCarga.Size = new System.Drawing.Size(163, 26);
            this.lblMensajeCarga.TabIndex = 9;
            this.lblMensajeCarga.Text = "Nada que Mostrar";
            // 
            // tltDescripcion
            // 
            this.tltDescripcion.BackColor = System.Drawing.Color.Red;
            this.tltDescripcion.ForeColor = System.Drawing.Color.White;
            // 
            // btnSalir
            // 
            this.btnSalir.BackColor = System.Drawing.Color.White;
            this.btnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.btnSalir.FlatAppearance.BorderSize = 0;
            this.btnSalir.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btnSalir.Font = new System.Drawing.Font("Palatino Linotype", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnSalir.Image = ((System.Drawing.Image)(resources.GetObject("btnSalir.Image")));
            this.btnSalir.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            this.btnSalir.Location = new System.Drawing.Point(694, 4);
            this.btnSalir.Name = "btnSalir";
            this.btnSalir.Size = new System.Drawing.Size(67, 81);
            this.btnSalir.TabIndex = 8;
            this.btnSalir.Tag = "";
            this.btnSalir.Text = "Cerrar";
            this.btnSalir.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            this.tltDescripcion.SetToolTip(this.btnSalir, "Cerrar Formulario");
            this.btnSalir.UseVisualStyleBackColor = false;
            this.btnSalir.Click += new System.EventHandler(this.btnSalir_Click);
            this.btnSalir.MouseDown += new System.Windows.Forms.MouseEventHandler(this.btnSalir_MouseDown);
            this.btnSalir.MouseLeave += new System.EventHandler(this.btnSalir_MouseLeave);
            this.btnSalir.MouseMove += new System.Windows.Forms.MouseEventHandler(this.btnSalir_MouseMove);
            this.btnSalir.MouseUp += new System.Windows.Forms.MouseEventHandler(this.btnSalir_MouseUp);
            // 
            // btnRegistroCorreo
            // 
            this.btnRegistroCorreo.FlatAppearance.BorderSize = 0;
            this.btnRegistroCorreo.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btnRegistroCorreo.Font = new System.Drawing.Font("Palatino Linotype", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnRegistroCorreo.Image = global::BSUNAT_V1.Properties.Resources.CorreosElectronicos;
            this.btnRegistroCorreo.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            this.btnRegistroCorreo.Location = new System.Drawing.Point(593, 4);
            this.btnRegistroCorreo.Name = "btnRegistroCorreo";
            this.btnRegistroCorreo.Size = new System.Drawing.Size(80, 81);
            this.btnRegistroCorreo.TabIndex = 13;
            this.btnRegistroCorreo.Text = "Correo Electrónico";
            this.btnRegistroCorreo.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            this.tltDescripcion.SetToolTip(this.btnRegistroCorreo, "Destinatarios de la Notificación");
            this.btnRegistroCorreo.UseVisualStyleBackColor = true;
            this.btnRegistroCorreo.Click += new System.EventHandler(this.btnRegistroCorreo_Click);
            this.btnRegistroCorreo.MouseDown += new System.Windows.Forms.MouseEventHandler(this.btnRegistroCorreo_MouseDown);
            this.btnRegistroCorreo.MouseLeave += new System.EventHandler(this.btnRegistroCorreo_MouseLeave);
            this.btnRegistroCorreo.MouseMove += new System.Windows.Forms.MouseEventHandler(this.btnRegistroCorreo_MouseMove);
            this.btnRegistroCorreo.MouseUp += new System.Windows.Forms.MouseEventHandler(this.btnRegistroCorreo_MouseUp);
            // 
            // btnInciar
            // 
            this.btnInciar.BackColor = System.Drawing.Color.White;
            this.btnInciar.FlatAppearance.BorderSize = 0;
            this.btnInciar.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            this.btnInciar.Font = new System.Drawing.Font("Palatino Linotype", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.btnInciar.Image = ((System.Drawing.Image)(resources.GetObject("btnInciar.Image")));
            this.btnInciar.ImageAlign = System.Drawing.ContentAlignment.TopCenter;
            this.btnInciar.Location = new System.Drawing.Point(484, 4);
            this.btnInciar.Name = "btnInciar";
            this.btnInciar.Size = new System.Drawing.Size(88, 80);
            this.btnInciar.TabIndex = 6;
            this.btnInciar.Tag = "";
            this.btnInciar.Text = "Iniciar Sesión";
            this.btnInciar.TextAlign = System.Drawing.ContentAlignment.BottomCenter;
            this.tltDescripcion.SetToolTip(this.btnInciar, "Iniciar Sesión");
            this.btnInciar.UseVisualStyleBackColor = false;
            this.btnInciar.Click += new System.EventHandler(this.btnInciar_Click);
            this.btnInciar.MouseDown += new System.Windows.Forms.MouseEventHandler(this.btnInciar_MouseDown);
            this.btnInciar.MouseLeave += new System.EventHandler(this.btnInciar_MouseLeave);
            this.btnInciar.MouseMove += new System.Windows.Forms.MouseEventHandler(this.btnInciar_MouseMove);
            this.btnInciar.MouseUp += new System.Windows.Forms.MouseEventHandler(this.btnInciar_MouseUp);
            // 
            // ntMensajeEmergente
            // 
            this.ntMensajeEmergente.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info;
            this.ntMensajeEmergente.Icon = ((System.Drawing.Icon)(resources.GetObject("ntMensajeEmergente.Icon")));
            this.ntMensajeEmergente.Visible = true;
            this.ntMensajeEmergente.BalloonTipClicked += new System.EventHandler(this.ntMensajeEmergente_BalloonTipClicked);
            this.ntMensajeEmergente.MouseClick += new System.Windows.Forms.MouseEventHandler(this.ntMensajeEmergente_MouseClick);
            // 
            // lblEstado
            // 
            this.lblEstado.AutoSize = true;
            this.lblEstado.Font = new System.Drawing.Font("Palatino Linotype", 12F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblEstado.Location = new System.Drawing.Point(781, 65);
            this.lblEstado.Name = "lblEstado";
            this.lblEstado.Size = new System.Drawing.Size(73, 22);
            this.lblEstado.TabIndex = 12;
            this.lblEstado.Text = "ESTADO";
            // 
            // pbLogoFennodor
            // 
            this.pbLogoFennodor.Image = global::BSUNAT_V1.Properties.Resources.Firma;
            this.pbLogoFennodor.Location = new System.Drawing.Point(324, 538);
            this.pbLogoFennodor.Name = "pbLogoFennodor";
            this.pbLogoFennodor.Size = new System.Drawing.Size(214, 62);
            this.pbLogoFennodor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pbLogoFennodor.TabIndex = 14;
            this.pbLogoFennodor.TabStop = false;
            // 
            // pbCargando
            // 
            this.pbCargando.Image = global::BSUNAT_V1.Properties.Resources.Sell_50;
            this.pbCargando.Location = new System.Drawing.Point(792, 13);
            this.pbCargando.Name = "pbCargando";
            this.pbCargando.Size = new System.Drawing.Size(50, 50);
            this.pbCargando.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize;
            this.pbCargando.TabIndex = 11;
            this.pbCargando.TabStop = false;
            // 
            // pbLogo
            // 
            this.pbLogo.Image = global::BSUNAT_V1.Properties.Resources.HalconLogo;
            this.pbLogo.Location = new System.Drawing.Point(12, 12);
            this.pbLogo.Name = "pbLogo";
            this.pbLogo.Size = new System.Drawing.Size(174, 74);
            this.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage;
            this.pbLogo.TabIndex = 10;
            this.pbLogo.TabStop = false;
            // 
            // BSUNAT
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.White;
            this.CancelButton = this.btnSalir;
            this.ClientSize = new System.Drawing.Size(870, 612);
            this.Controls.Add(this.pbLogoFennodor);
            this.Controls.Add(this.btnRegistroCorreo);
            this.Controls.Add(this.lblEstado);
            this.Controls.Add(this.pbCargando);
            this.Controls.Add(this.pbLogo);
            this.Controls.Add(this.lblMensajeCarga);
            this.Controls.Add(this.btnSalir);
            this.Controls.Add(this.dgvMensajeria);
            this.Controls.Add(this.txtUsuario);
            this.Controls.Add(this.txtRuc);
            this.Controls.Add(this.txtClave);
            this.Controls.Add(this.btnInciar);
            this.Controls.Add(this.lblClave);
            this.Controls.Add(this.lblUsuario);
            this.Controls.Add(this.lblRuc);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "BSUNAT";
            this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            this.Text = "ALERTA CONTRIBUYENTE - FENNODOR S.A.C.";
            this.Load += new System.EventHandler(this.BSUNAT_Load);
            ((System.ComponentModel.ISupportInitialize)(this.dgvMensajeria)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbLogoFennodor)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbCargando)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.pbLogo)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();

        }
    }
}
