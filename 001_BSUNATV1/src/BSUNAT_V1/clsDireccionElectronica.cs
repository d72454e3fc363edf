/*
 * Keeps named e-mail addresses in the SQLite table tbCorreoElectronico, one row per address, keyed
 * by a string id. Every method opens its own connection from clsBase().cs_cmConexion, runs one
 * parameterized statement and closes it, so calls share no connection. Inserting takes the name
 * and address as arguments. Updating reads them from the instance's cs_prNombreRemitente and
 * cs_prCorreoRemitente, so those must be set first. Failures are shown in a message box and
 * swallowed, so no method throws or tells its caller it failed.
 */
using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    public class clsDireccionElectronica
    {
        #region DECLARACION ATRIBUTOS PRIVADOS

        /// <summary>
        /// Row key. A row created by the insert gets a GUID string here, and
        /// cs_pxObtenerCorreoElectronico fills it from the first column.
        /// </summary>
        private string ID;
        private string NombreRemitente;
        private string CorreoRemitente;
        #endregion
        #region PROPIEDADES
        public string cs_prID
        {
            get { return ID; }
            set { ID = value; }
        }
        public string cs_prNombreRemitente
        {
            get { return NombreRemitente; }
            set { NombreRemitente = value; }
        }
        public string cs_prCorreoRemitente
        {
            get { return CorreoRemitente; }
            set { CorreoRemitente = value; }
        }
        #endregion
        #region METODOS PUBLICOS

        /// <summary>
        /// Each call makes a fresh GUID key, so inserting the same name and address twice gives two
        /// separate rows rather than a conflict.
        /// </summary>
        internal void cs_fxInsertarRegistroCorreoElectronico(string nombre, string direccionElectronica)
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                cls_Conexion.Open();
                SQLiteCommand cls_Comando = new SQLiteCommand("INSERT INTO tbCorreoElectronico " +
                "(id,nombrePersona, direccionElectronica) " +
                "VALUES " +
                "(@id" +
                ", @nombre" +
                ", @direccion" +
                ")", cls_Conexion);
                cls_Comando.Parameters.AddWithValue("@id", System.Guid.NewGuid().ToString());
                cls_Comando.Parameters.AddWithValue("@nombre", nombre);
                cls_Comando.Parameters.AddWithValue("@direccion", direccionElectronica);
                cls_Comando.ExecuteNonQuery();
                cls_Conexion.Close();
                cls_Conexion.Dispose();
            }
            catch (Exception Ex)
            {
                MessageBox.Show(Ex.ToString());
            }
        }
        /// <summary>
        /// The id picks the row, and the new values come from the two properties, not from
        /// arguments. An id that matches no row changes nothing and raises no error.
        /// </summary>
        internal void cs_pxActualizarCorreoElectronico(string id)
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                string query = "UPDATE tbCorreoElectronico " +
                " SET " +
                "nombrePersona" + "=" + "@nombre" +
                ", direccionElectronica" + "=" + "@direccion" +
                "  WHERE " + "id=@id;";
                cls_Conexion.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(query, cls_Conexion);
                cmd_val.Parameters.AddWithValue("@nombre", cs_prNombreRemitente);
                cmd_val.Parameters.AddWithValue("@direccion", cs_prCorreoRemitente);
                cmd_val.Parameters.AddWithValue("@id", id);
                // The UPDATE runs when the reader is created. It yields no rows, so the reader is
                // closed at once, before the command and connection are released.
                SQLiteDataReader dr_val = cmd_val.ExecuteReader();
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion.Close();
                cls_Conexion.Dispose();
            }
            catch (Exception Ex)
            {
                MessageBox.Show(Ex.ToString());
            }
        }
        /// <summary>
        /// Returns a new instance in every case. If no row has this id, the list stays empty and
        /// ls_Datos[0] throws ArgumentOutOfRangeException. The message box shows it, and the
        /// returned instance has all three properties null.
        /// </summary>
        internal static clsDireccionElectronica cs_pxObtenerCorreoElectronico(string id)
        {
            clsDireccionElectronica cls_Entidad = new clsDireccionElectronica();
            List<string> ls_Datos = new List<string>();
            try
            {
                SQLiteConnection cls_Conexion_local = new clsBase().cs_cmConexion;
                string consulta_val = "SELECT * FROM tbCorreoElectronico WHERE id = @id";
                cls_Conexion_local.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(consulta_val, cls_Conexion_local);
                cmd_val.Parameters.AddWithValue("@id", id);
                SQLiteDataReader dr_val = cmd_val.ExecuteReader();
                while (dr_val.Read())
                {
                    // Takes the first three columns by position, matching the insert order id,
                    // nombrePersona, direccionElectronica. If several rows matched, later rows
                    // append past index 2 and are ignored.
                    for (int i = 0; i <= 2; i++)
                    {
                        ls_Datos.Add(dr_val[i].ToString().Trim());
                    }
                }
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion_local.Close();
                cls_Conexion_local.Dispose();
                cls_Entidad.cs_prID = ls_Datos[0];
                cls_Entidad.cs_prNombreRemitente = ls_Datos[1];
                cls_Entidad.cs_prCorreoRemitente = ls_Datos[2];
                
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.ToString());
            }
            return cls_Entidad;
        }
        /// <summary>
        /// Returns one list per row, holding every column as trimmed text. If an error comes after
        /// some rows were read, those rows are still returned. An empty list means either no rows
        /// or an early failure.
        /// </summary>
        public List<List<string>> cs_fxSeleccionarTodoCorreoElectronico()
        {
            List<List<string>> ls_Datos = new List<List<string>>();
            try
            {
                ls_Datos = new List<List<string>>();
                string consulta_val = "SELECT * FROM tbCorreoElectronico";
                SQLiteConnection cls_Conexion_local = new clsBase().cs_cmConexion;
                cls_Conexion_local.Open();
                SQLiteDataReader dr_val = new SQLiteCommand(consulta_val, cls_Conexion_local).ExecuteReader();
                while (dr_val.Read())
                {
                    List<string> lsDatosFila = new List<string>();
                    for (int i = 0; i < dr_val.FieldCount; i++)
                    {
                        lsDatosFila.Add(dr_val[i].ToString().Trim());
                    }
                    ls_Datos.Add(lsDatosFila);
                }
                cls_Conexion_local.Close();
                cls_Conexion_local.Dispose();
            }
            catch (Exception Ex)
            {
                MessageBox.Show(Ex.ToString());
            }
            return ls_Datos;
        }
        /// <summary>
        /// Removes the row with this id. A missing id deletes nothing and shows no message.
        /// </summary>
        internal void cs_pxEliminarCorreoElectronico(string id)
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                string query = "DELETE FROM tbCorreoElectronico WHERE " + "id=@id;";
                cls_Conexion.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(query, cls_Conexion);
                cmd_val.Parameters.AddWithValue("@id", id);
                SQLiteDataReader dr_val = cmd_val.ExecuteReader();
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion.Close();
                cls_Conexion.Dispose();
            }
            catch (Exception Ex)
            {
                MessageBox.Show(Ex.ToString());
            }
        }
        #endregion


    }
}
