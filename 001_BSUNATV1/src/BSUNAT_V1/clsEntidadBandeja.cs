/*
 * Stores and reads inbox messages in the SQLite table bandeja, where each row belongs to one
 * taxpayer through contribuyente_ruc. Callers can check whether a message code is already stored
 * for a RUC, read the latest 25 rows, insert a row from a prepared value list, or clear every row
 * of a RUC. Each method opens and closes its own connection from clsBase().cs_cmConexion.
 */
using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    class clsEntidadBandeja
    {
        #region METODOS

        /// <summary>
        /// True only when a row with this message code and RUC exists; both inputs are trimmed
        /// before matching. Any exception, a null argument included, gives false, so a failed check
        /// reads as no duplicate.
        /// </summary>
        internal static bool cs_fxRegistroDuplicado(string codigo,string ruc)
        {
            try
            {
                bool flag = false;
                List<string> ls_Datos = new List<string>();
                SQLiteConnection cls_Conexion_local = new clsBase().cs_cmConexion;
                string consulta_val = "SELECT * FROM bandeja WHERE codMensaje=@codigo AND contribuyente_ruc=@ruc";
                cls_Conexion_local.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(consulta_val, cls_Conexion_local);
                cmd_val.Parameters.AddWithValue("@codigo", codigo.Trim());
                cmd_val.Parameters.AddWithValue("@ruc", ruc.Trim());
                SQLiteDataReader dr_val = cmd_val.ExecuteReader();
                while (dr_val.Read())
                {
                    // Only the first five columns of each row are read. By the insert's column
                    // order, index 3 is codMensaje, and only the first matched row's value is
                    // compared below.
                    for (int i = 0; i <= 4; i++)
                    {
                        ls_Datos.Add(dr_val[i].ToString().Trim());
                    }
                }
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion_local.Close();
                cls_Conexion_local.Dispose();
                if (ls_Datos.Count > 0)
                {
                    if (ls_Datos[3].Trim() == codigo.Trim())
                    {
                        flag = true;
                    }
                }
                return flag;
            }
            catch (Exception)
            {
                return false;
            }
        }

        internal List<List<string>> cs_fxSeleccionarTodo(string ruc)
        {
            try
            {
                SQLiteConnection cls_Conexion_local = new clsBase().cs_cmConexion;
                List<List<string>> ls_Datos = new List<List<string>>();
                SQLiteDataReader dr_val = null;
                // Rows come highest codMensaje first, under SQLite's ordering of the stored
                // values, and are capped at 25, so older messages of that RUC are not returned.
                string consulta_val = "SELECT * FROM bandeja WHERE contribuyente_ruc=@ruc ORDER BY codMensaje DESC LIMIT 25";
                cls_Conexion_local.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(consulta_val, cls_Conexion_local);
                cmd_val.Parameters.AddWithValue("@ruc", ruc);
                dr_val = cmd_val.ExecuteReader();
                while (dr_val.Read())
                {
                    List<string> lsDatosFila = new List<string>();
                    for (int i = 0; i < dr_val.FieldCount; i++)
                    {
                        lsDatosFila.Add(dr_val[i].ToString().Trim());
                    }
                    ls_Datos.Add(lsDatosFila);
                }
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion_local.Close();
                cls_Conexion_local.Dispose();
                return ls_Datos;
            }
            catch (Exception)
            {
                // Unlike the other methods here, this returns null on failure. Callers must tell
                // null (an error) apart from an empty list (no rows).
                return null;
            }
        }
        /// <summary>
        /// cadena_val is pasted as SQL text after VALUES. It must hold exactly 22 comma-separated
        /// literals, already quoted where needed, in the column order listed from id to numRuc.
        /// </summary>
        internal static void cs_fxInsertarRegistro(string cadena_val)
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                cls_Conexion.Open();
                SQLiteCommand cls_Comando = new SQLiteCommand("INSERT INTO bandeja " +
                "(id, contribuyente_ruc, numPag, codMensaje, indEstado, indDesta, indUrg, fecVigencia, indTipmsj, desAsunto, fecEnvio, fecPublica, codUsremisor, indTexto, indTipgen, codDepen, indAviso, cantidadArchAdj, codEtiqueta, indMensaje, codCarpeta, numRuc) " +
                "VALUES (" + cadena_val + ")", cls_Conexion);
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
        /// Deletes every message row of this RUC in one statement; a RUC with no rows deletes
        /// nothing.
        /// </summary>
        public void cs_fxLimpiarBuzon(string ruc)
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                string consulta_val = "DELETE FROM bandeja WHERE contribuyente_ruc = @ruc";
                cls_Conexion.Open();
                SQLiteCommand cls_Comando = new SQLiteCommand(consulta_val, cls_Conexion);
                cls_Comando.Parameters.AddWithValue("@ruc", ruc);
                cls_Comando.ExecuteNonQuery();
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
