namespace BSUNAT_V1
{
    partial class BSUNAT
    {
        private System.ComponentModel.IContainer components = null;
        private System.Windows.Forms.Timer tmrSUNAT;
        private System.Windows.Forms.Label lblRuc;
        private System.Windows.Forms.Label lblUsuario;
        private System.Windows.Forms.Label lblClave;
        private System.Windows.Forms.TextBox txtClave;
        private System.Windows.Forms.TextBox txtRuc;
        private System.Windows.Forms.TextBox txtUsuario;
        private System.Windows.Forms.DataGridView dgvMensajeria;
        private System.Windows.Forms.DataGridViewTextBoxColumn clm_orden;
        private System.Windows.Forms.DataGridViewTextBoxColumn cln_Id;
        private System.Windows.Forms.DataGridViewTextBoxColumn clm_Fecha;
        private System.Windows.Forms.DataGridViewTextBoxColumn clm_Asunto;
        private System.Windows.Forms.Timer tmrMensajeBuscar;
        private System.Windows.Forms.Label lblMensajeCarga;
        private System.Windows.Forms.ToolTip tltDescripcion;
        private System.Windows.Forms.Button btnSalir;
        private System.Windows.Forms.Button btnRegistroCorreo;
        private System.Windows.Forms.Button btnInciar;
        private System.Windows.Forms.NotifyIcon ntMensajeEmergente;
        private System.Windows.Forms.Label lblEstado;
        private System.Windows.Forms.PictureBox pbLogoFennodor;
        private System.Windows.Forms.PictureBox pbCargando;
        private System.Windows.Forms.PictureBox pbLogo;
    }
}
