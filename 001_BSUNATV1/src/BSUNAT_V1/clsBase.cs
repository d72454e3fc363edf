/*
 * Prepares the local SQLite store when it is constructed: it makes sure the data folder exists
 * and, on first run, creates the database file with notification, email, taxpayer and inbox tables
 * plus one placeholder taxpayer row. The shared connection field is built but not opened, so
 * callers open it before use.
 */
using System;


using System.Data.SQLite;

using System.IO;

namespace BSUNAT_V1
{
	public class clsBase
	{
		public clsBase()
		{
			this.cs_cmConexion = new SQLiteConnection("Data Source=" + cs_cmBaseDatos + ";Version=3;");
			// The folder has to exist first, because creating the database file does not create
			// missing parent directories.
			if (!Directory.Exists(this.folderName))
			{
				Directory.CreateDirectory(this.folderName);
			}
			// Tables are created only for a new file; an existing file is used as it is, whatever
			// its schema.
			if (!File.Exists(cs_cmBaseDatos))
			{
				SQLiteConnection.CreateFile(cs_cmBaseDatos);
				SQLiteConnection sqliteConnection = new SQLiteConnection("Data Source=" + cs_cmBaseDatos + ";Version=3;");
				sqliteConnection.Open();
				new SQLiteCommand("create table tbNotificacion (id VARCHAR(50), codigoMensaje VARCHAR(50), conteo VARCHAR(50))", sqliteConnection).ExecuteNonQuery();
				new SQLiteCommand("create table tbCorreoElectronico (id VARCHAR(50), nombrePersona VARCHAR(50), direccionElectronica VARCHAR(100))", sqliteConnection).ExecuteNonQuery();
				new SQLiteCommand("create table contribuyente (id VARCHAR(50), ruc VARCHAR(50), usuario VARCHAR(50), clave VARCHAR(50))", sqliteConnection).ExecuteNonQuery();
				new SQLiteCommand("create table bandeja (id VARCHAR(50), contribuyente_ruc VARCHAR(50), numPag VARCHAR(50), codMensaje VARCHAR(50), indEstado VARCHAR(50), indDesta VARCHAR(50), indUrg VARCHAR(50), fecVigencia VARCHAR(50), indTipmsj VARCHAR(50), desAsunto VARCHAR(350), fecEnvio VARCHAR(50), fecPublica VARCHAR(50), codUsremisor VARCHAR(50), indTexto VARCHAR(50), indTipgen VARCHAR(50), codDepen VARCHAR(50), indAviso VARCHAR(50), cantidadArchAdj VARCHAR(50), codEtiqueta VARCHAR(50), indMensaje VARCHAR(50), codCarpeta VARCHAR(50), numRuc VARCHAR(50))", sqliteConnection).ExecuteNonQuery();
				// Seeds one contribuyente row with id '1' and empty strings, written only on this
				// first run.
				new SQLiteCommand("insert into contribuyente (id, ruc, usuario, clave) values ('1', '', '', '')", sqliteConnection).ExecuteNonQuery();
				sqliteConnection.Close();
				sqliteConnection.Dispose();
			}
		}

		public SQLiteConnection cs_cmConexion;

		public string folderName = "c:\\ProgramData\\IXSABEX\\sfrig";

		public const string cs_cmBaseDatos = "C:\\ProgramData\\IXSABEX\\sfrig\\cs_bdbsunat_1.dll";

		public string pathString = "";
	}
}
