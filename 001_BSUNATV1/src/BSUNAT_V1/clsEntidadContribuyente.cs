/*
 * Holds the single taxpayer login (RUC, user and password), stored in the contribuyente row whose
 * id is '1'. Constructing an instance reads that row at once. cs_pxActualizar writes the public
 * fields back, encrypting the password with DPAPI for the current Windows user and storing it as
 * Base64.
 */
using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.Security.Cryptography;
using System.Text;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    public class clsEntidadContribuyente
    {
        #region ATRIBUTOS

        public string cs_prRUC;
        public string cs_prUSUARIO ;
        public string cs_prCLAVE;
        #endregion

        #region CONSTRUCTOR
        /// <summary>
        /// Every new instance queries the database, so creating one is also how the stored values
        /// are loaded.
        /// </summary>
        public clsEntidadContribuyente()
        {
            cs_pxObtenerContribuyente();
        }
        #endregion

        #region METODOS


        /// <summary>
        /// Only the row with id '1' is updated; if that row does not exist, nothing is saved and no
        /// error appears. A null cs_prCLAVE makes Encoding.UTF8.GetBytes throw, and that exception
        /// ends up in the message box.
        /// </summary>
        internal void cs_pxActualizar()
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                string query = "UPDATE contribuyente " +
                " SET " +
                "ruc" + "=" + "@ruc" +
                ", usuario" + "=" + "@usuario" +
                ", clave" + "=" + "@clave" +
                "  WHERE " + "id='1';";
                cls_Conexion.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(query, cls_Conexion);
                cmd_val.Parameters.AddWithValue("@ruc", cs_prRUC);
                cmd_val.Parameters.AddWithValue("@usuario", cs_prUSUARIO);
                // The site needs the password itself: it is kept encrypted for this user (DPAPI), not hashed.
                cmd_val.Parameters.AddWithValue("@clave", Convert.ToBase64String(ProtectedData.Protect(Encoding.UTF8.GetBytes(cs_prCLAVE), null, DataProtectionScope.CurrentUser)));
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
        internal void cs_pxObtenerContribuyente()
        {
            List<string> ls_Datos = new List<string>();
            try
            {
                SQLiteConnection cls_Conexion_local = new clsBase().cs_cmConexion;
                string consulta_val = "SELECT * FROM contribuyente WHERE id = '1'";
                cls_Conexion_local.Open();
                SQLiteDataReader dr_val = new SQLiteCommand(consulta_val, cls_Conexion_local).ExecuteReader();
                while (dr_val.Read())
                {
                    // Columns are read by position as id, ruc, usuario, clave; index 0 is not
                    // kept.
                    for (int i = 0; i <= 3; i++)
                    {
                        ls_Datos.Add(dr_val[i].ToString().Trim());
                    }
                }
                cls_Conexion_local.Close();
                cls_Conexion_local.Dispose();

                cs_prRUC = ls_Datos[1];
                cs_prUSUARIO = ls_Datos[2];
                try
                {
                    // Decryption succeeds only for the same Windows user that saved the value,
                    // since the scope is CurrentUser.
                    cs_prCLAVE = Encoding.UTF8.GetString(ProtectedData.Unprotect(Convert.FromBase64String(ls_Datos[3]), null, DataProtectionScope.CurrentUser));
                }
                catch
                {
                    // A password saved before it was encrypted reads as it stands.
                    cs_prCLAVE = ls_Datos[3];
                }
            }
            catch 
            {
                // Reached when no row with id '1' exists (ls_Datos[1] is out of range) or the read
                // fails. All three fields then become empty strings rather than null.
                cs_prRUC = "";
                cs_prUSUARIO = "";
                cs_prCLAVE = "";
            }
        }
        #endregion

    }
}
