/*
 * Maintains the recipients that cs_pxAnunciar e-mails, on a form laid out in code. cs_pxListar
 * refills the grid from clsDireccionElectronica and empties the boxes and cs_prID. Clicking a row
 * loads that recipient, by the hidden Id column, into the boxes and cs_prID, which Modificar and
 * Eliminar then use. Agregar inserts the boxes' contents as a new entry. Each of the three buttons
 * ends with cs_pxListar, so a recipient must be picked again before the next change or deletion.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    /// <summary>
    /// The recipients of the alerts: lists them, adds one, loads the one picked, changes it, deletes it.
    /// </summary>
    public class GestionCorreoElectronico : Form
    {
        private readonly TextBox txtNombre = new TextBox();
        private readonly TextBox txtCorreo = new TextBox();
        private readonly DataGridView dgvCorreos = new DataGridView();
        private readonly Button btnAgregar = new Button();
        private readonly Button btnModificar = new Button();
        private readonly Button btnEliminar = new Button();
        private readonly Button btnCerrar = new Button();
        /// <summary>
        /// Id of the recipient last loaded by a row click; every cs_pxListar empties it.
        /// </summary>
        private string cs_prID = "";

        public GestionCorreoElectronico()
        {
            Label lblNombre = new Label();
            Label lblCorreo = new Label();
            lblNombre.Text = "Nombre";
            lblNombre.SetBounds(12, 15, 80, 20);
            txtNombre.SetBounds(95, 12, 250, 20);
            lblCorreo.Text = "Correo";
            lblCorreo.SetBounds(12, 41, 80, 20);
            txtCorreo.SetBounds(95, 38, 250, 20);
            btnAgregar.Text = "Agregar";
            btnAgregar.SetBounds(360, 10, 90, 24);
            btnAgregar.Click += btnAgregar_Click;
            btnModificar.Text = "Modificar";
            btnModificar.SetBounds(360, 38, 90, 24);
            btnModificar.Click += btnModificar_Click;
            btnEliminar.Text = "Eliminar";
            btnEliminar.SetBounds(360, 66, 90, 24);
            btnEliminar.Click += btnEliminar_Click;
            btnCerrar.Text = "Cerrar";
            btnCerrar.SetBounds(360, 94, 90, 24);
            btnCerrar.Click += delegate { Close(); };
            dgvCorreos.SetBounds(12, 70, 333, 220);
            dgvCorreos.AllowUserToAddRows = false;
            dgvCorreos.ReadOnly = true;
            // Read-only, whole-row selection with no new-row line, so each row is one stored
            // recipient.
            dgvCorreos.SelectionMode = DataGridViewSelectionMode.FullRowSelect;
            dgvCorreos.Columns.Add("clm_Id", "Id");
            dgvCorreos.Columns.Add("clm_Nombre", "Nombre");
            dgvCorreos.Columns.Add("clm_Correo", "Correo");
            // The Id column is hidden from view, yet dgvCorreos_CellClick still reads the id from
            // Cells[0].
            dgvCorreos.Columns[0].Visible = false;
            dgvCorreos.CellClick += dgvCorreos_CellClick;
            Controls.AddRange(new Control[] { lblNombre, txtNombre, lblCorreo, txtCorreo, btnAgregar, btnModificar, btnEliminar, btnCerrar, dgvCorreos });
            ClientSize = new Size(462, 302);
            FormBorderStyle = FormBorderStyle.FixedToolWindow;
            StartPosition = FormStartPosition.CenterParent;
            Text = "Correo Electrónico";
            cs_pxListar();
        }

        private void cs_pxListar()
        {
            dgvCorreos.Rows.Clear();
            // Row layout: 0 id, 1 name, 2 address; cs_pxAnunciar sends to index 2 of the same
            // list.
            foreach (List<string> fila in new clsDireccionElectronica().cs_fxSeleccionarTodoCorreoElectronico())
                dgvCorreos.Rows.Add(fila[0], fila[1], fila[2]);
            cs_prID = "";
            txtNombre.Clear();
            txtCorreo.Clear();
        }

        private void btnAgregar_Click(object sender, EventArgs e)
        {
            new clsDireccionElectronica().cs_fxInsertarRegistroCorreoElectronico(txtNombre.Text, txtCorreo.Text);
            cs_pxListar();
        }

        private void dgvCorreos_CellClick(object sender, DataGridViewCellEventArgs e)
        {
            // A click on a column header gives RowIndex -1 and loads nothing.
            if (e.RowIndex < 0)
                return;
            clsDireccionElectronica correo = clsDireccionElectronica.cs_pxObtenerCorreoElectronico(dgvCorreos.Rows[e.RowIndex].Cells[0].Value.ToString());
            cs_prID = correo.cs_prID;
            txtNombre.Text = correo.cs_prNombreRemitente;
            txtCorreo.Text = correo.cs_prCorreoRemitente;
        }

        private void btnModificar_Click(object sender, EventArgs e)
        {
            // A fresh object carries only the edited name and address; the cs_prID argument sets
            // which stored entry changes.
            clsDireccionElectronica correo = new clsDireccionElectronica();
            correo.cs_prNombreRemitente = txtNombre.Text;
            correo.cs_prCorreoRemitente = txtCorreo.Text;
            correo.cs_pxActualizarCorreoElectronico(cs_prID);
            cs_pxListar();
        }

        private void btnEliminar_Click(object sender, EventArgs e)
        {
            new clsDireccionElectronica().cs_pxEliminarCorreoElectronico(cs_prID);
            cs_pxListar();
        }
    }
}
