/*
 * Counts and adds rows of the SQLite table tbNotificacion, which records message codes with a
 * count value. The two counting methods read every matching row and tally them in one instance
 * field. The insert uses the total row count to pick the new id. Errors are shown in a message
 * box.
 */
using System;
using System.Linq;
using System.Data.SQLite;
using System.Windows.Forms;

namespace BSUNAT_V1
{
    class clsNotificación
    {
        /// <summary>
        /// Shared tally for both counting methods. Each one resets it to zero before reading,
        /// because the field outlives a call and would otherwise add to the previous result.
        /// </summary>
        private int contador_numero_de_veces_revisión_de_Notificaciones = 0;

        /// <summary>
        /// Counts rows whose codigoMensaje equals the code by reading them one at a time. On any
        /// error it shows the exception and returns 3 in place of a count.
        /// </summary>
        public int conteoDeRevision(string CodigoMensaje)
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                string consulta_val = "SELECT * from tbNotificacion WHERE codigoMensaje = @codigo";
                cls_Conexion.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(consulta_val, cls_Conexion);
                cmd_val.Parameters.AddWithValue("@codigo", CodigoMensaje);
                SQLiteDataReader dr_val = cmd_val.ExecuteReader();
                contador_numero_de_veces_revisión_de_Notificaciones = 0;
                while (dr_val.Read())
                {
                    contador_numero_de_veces_revisión_de_Notificaciones++;
                }
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion.Close();
                cls_Conexion.Dispose();
                return contador_numero_de_veces_revisión_de_Notificaciones;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.ToString());
                return 3;
            }
        }
        /// <summary>
        /// Same tally over the whole table, also returning 3 on error.
        /// </summary>
        public int conteoRegistros()
        {
            try
            {
                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                string consulta_val = "SELECT * from tbNotificacion";
                cls_Conexion.Open();
                SQLiteCommand cmd_val = new SQLiteCommand(consulta_val, cls_Conexion);
                SQLiteDataReader dr_val = cmd_val.ExecuteReader();
                contador_numero_de_veces_revisión_de_Notificaciones = 0;
                while (dr_val.Read())
                {
                    contador_numero_de_veces_revisión_de_Notificaciones++;
                }
                dr_val.Close();
                cmd_val.Dispose();
                cls_Conexion.Close();
                cls_Conexion.Dispose();
                return contador_numero_de_veces_revisión_de_Notificaciones;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.ToString());
                return 3;
            }
        }
        public void cs_fxInsertarNotificacion(string CodigoMensaje, string count)
        {
            try
            {

                SQLiteConnection cls_Conexion = new clsBase().cs_cmConexion;
                clsNotificación cls_notificacion = new clsNotificación();
                // The new id is the current row count plus one, taken through a separate instance
                // and connection; for example, 4 rows give id 5. If counting fails, 3 comes back
                // and the id becomes 4.
                int n = cls_notificacion.conteoRegistros() + 1;
                cls_Conexion.Open();
                SQLiteCommand cls_Comando = new SQLiteCommand("INSERT INTO tbNotificacion " +
                "(id, codigoMensaje, conteo) " +
                "VALUES " +
                "(" + n.ToString() + ",@codigo,@conteo)", cls_Conexion);
                cls_Comando.Parameters.AddWithValue("@codigo", CodigoMensaje);
                // count is stored exactly as the string passed in.
                cls_Comando.Parameters.AddWithValue("@conteo", count);
                cls_Comando.ExecuteNonQuery();
                cls_Conexion.Close();
                cls_Conexion.Dispose();
            }
            catch (Exception Ex)
            {
                MessageBox.Show(Ex.ToString());
            }
        }
    }
}
