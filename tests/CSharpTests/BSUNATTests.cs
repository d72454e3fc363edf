/*
 * Tests of the BSUNAT_V1 forms that reach private controls and handlers through FormDriver's Field
 * and Call, then check what the program wrote to its SQLite database. The constructor gives each
 * test a fresh current directory, so every test starts with no database. Started shows a form and
 * records it, and Dispose later hides tray icons, disposes the forms and restores the directory.
 * Query opens a separate connection for each call. Mailbox builds the JSON list that
 * cs_pxLeerBandeja takes, and OpenFiles counts this process's handles on the database file through
 * /proc, so that test needs Linux.
 */
using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Threading;
using System.Windows.Forms;
using BSUNAT_V1;
using Xunit;
using static CSharpTests.FormDriver;

namespace CSharpTests
{
	/// <summary>
	/// The program keeps its database in the current directory: each test runs in a directory of its own.
	/// The stand-ins of stubs/start.sh answer the start's connection check and take the e-mails.
	/// </summary>
	public class BSUNATTests : IDisposable
	{
		/// <summary>
		/// Under Mono on Linux the backslashes are ordinary file-name characters, so this names one
		/// file in the current directory, which is the file File.Exists and SQLite look for.
		/// </summary>
		private const string Database = "C:\\ProgramData\\IXSABEX\\sfrig\\cs_bdbsunat_1.dll";
		/// <summary>
		/// Field initializers run before the constructor body, so this holds the directory in
		/// effect before the constructor switches it.
		/// </summary>
		private readonly string previous = Environment.CurrentDirectory;
		/// <summary>
		/// Holds every form the test shows, including the detail window a test adds by hand, so
		/// Dispose can close them all.
		/// </summary>
		private readonly List<Form> forms = new List<Form>();

		public BSUNATTests()
		{
			// The Guid keeps the directories apart, so no test reads another test's database.
			string folder = Path.Combine(Path.GetTempPath(), "bsunat-" + Guid.NewGuid());
			Directory.CreateDirectory(folder);
			Environment.CurrentDirectory = folder;
		}

		public void Dispose()
		{
			foreach (Form form in forms)
			{
				// Mono leaves the tray icon of a disposed form in place until the domain ends; take it down here.
				if (form is BSUNAT)
					Field<NotifyIcon>(form, "ntMensajeEmergente").Visible = false;
				form.Dispose();
			}
			// Runs after the forms are disposed, so anything they do while closing still happens
			// in the test directory.
			Environment.CurrentDirectory = previous;
		}

		/// <summary>
		/// The form is recorded before Show, so Dispose still reaches it if showing fails; DoEvents
		/// runs the messages Show queued before the test reads the form.
		/// </summary>
		private T Started<T>(T form) where T : Form
		{
			forms.Add(form);
			form.Show();
			Application.DoEvents();
			return form;
		}

		/// <summary>
		/// The RUC is set before Show so that the Load handler sees it;
		/// LoadFillsUserAndPasswordOnlyWhenTheRucMatches depends on this order.
		/// </summary>
		private BSUNAT Started(string ruc)
		{
			BSUNAT form = new BSUNAT();
			Field<TextBox>(form, "txtRuc").Text = ruc;
			return Started(form);
		}

		/// <summary>
		/// Each value goes through ToString, so every cell compares as a string; a statement such
		/// as UPDATE returns no rows and gives an empty list.
		/// </summary>
		private static List<string[]> Query(string sql)
		{
			List<string[]> rows = new List<string[]>();
			using (SQLiteConnection connection = new SQLiteConnection("Data Source=" + Database + ";Version=3;"))
			{
				connection.Open();
				using (SQLiteDataReader reader = new SQLiteCommand(sql, connection).ExecuteReader())
					while (reader.Read())
						rows.Add(Enumerable.Range(0, reader.FieldCount).Select(i => reader[i].ToString()).ToArray());
			}
			return rows;
		}

		private static void LogIn(BSUNAT form, string ruc, string user, string password)
		{
			Field<TextBox>(form, "txtRuc").Text = ruc;
			Field<TextBox>(form, "txtUsuario").Text = user;
			Field<TextBox>(form, "txtClave").Text = password;
			Field<Button>(form, "btnInciar").PerformClick();
		}

		/// <summary>
		/// How many handles this process holds on the database file.
		/// </summary>
		private static int OpenFiles()
		{
			// Each entry in /proc/<pid>/fd is a link to an open file; -lname keeps the links whose
			// target ends in the database name, and find prints one line for each.
			Process find = Process.Start(new ProcessStartInfo("find", "/proc/" + Process.GetCurrentProcess().Id + "/fd -lname *cs_bdbsunat_1.dll")
				{ UseShellExecute = false, RedirectStandardOutput = true });
			// The output is read before WaitForExit, so a full pipe cannot stall find.
			string output = find.StandardOutput.ReadToEnd();
			find.WaitForExit();
			// RemoveEmptyEntries drops the trailing newline, so no match counts as 0.
			return output.Split(new[] { '\n' }, StringSplitOptions.RemoveEmptyEntries).Length;
		}

		/// <summary>
		/// A mailbox list as the site gives it: a JSON array of messages keyed by the bandeja columns.
		/// </summary>
		private static string Mailbox(IEnumerable<int> codes, string state)
		{
			// The minutes are code % 60 with no padding, so 1030 gives 10 and a time of 10:10. The
			// apostrophe in each subject has to survive storage, which the 25-row test reads back.
			return "[" + string.Join(",", codes.Select(code => "{\"numPag\":\"1\",\"codMensaje\":\"" + code + "\",\"indEstado\":\"" + state
				+ "\",\"desAsunto\":\"Aviso " + code + " de l'Intendencia\",\"fecEnvio\":\"15/12/2026 10:" + code % 60 + "\",\"numRuc\":\"20123456789\"}")) + "]";
		}

		[Fact]
		public void FirstStartCreatesTheSchemaAndTheTaxpayerRowAndASecondStartKeepsThem()
		{
			BSUNAT first = Started("");
			Assert.True(File.Exists(Database));
			Assert.Equal(new[] { "bandeja", "contribuyente", "tbCorreoElectronico", "tbNotificacion" },
				Query("SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY name").Select(row => row[0]));
			// Single also asserts that the start created exactly one taxpayer row.
			Assert.Equal(new[] { "1", "", "", "" }, Query("SELECT * FROM contribuyente").Single());
			LogIn(first, "20123456789", "USUARIO1", "clave1");

			BSUNAT second = Started("20123456789");
			Assert.Equal(new[] { "1", "20123456789", "USUARIO1" }, Query("SELECT id, ruc, usuario FROM contribuyente").Single());
			// The password is stored, but not in its plain form, and the second start still shows
			// it in clear text.
			Assert.DoesNotContain("clave1", Query("SELECT clave FROM contribuyente").Single()[0]);
			Assert.Equal("USUARIO1", Field<TextBox>(second, "txtUsuario").Text);
			Assert.Equal("clave1", Field<TextBox>(second, "txtClave").Text);

			// A password saved in plain text before still reads.
			Query("UPDATE contribuyente SET clave = 'clave0'");
			// This third form starts after the UPDATE, so its Load reads the changed row.
			Assert.Equal("clave0", Field<TextBox>(Started("20123456789"), "txtClave").Text);
		}

		[Fact]
		public void LoadFillsUserAndPasswordOnlyWhenTheRucMatches()
		{
			LogIn(Started(""), "20123456789", "USUARIO1", "clave1");
			// A RUC that differs from the saved one leaves both boxes empty.
			BSUNAT other = Started("20999999999");
			Assert.Equal("", Field<TextBox>(other, "txtUsuario").Text);
			Assert.Equal("", Field<TextBox>(other, "txtClave").Text);
			BSUNAT same = Started("20123456789");
			Assert.Equal("USUARIO1", Field<TextBox>(same, "txtUsuario").Text);
		}

		[Fact]
		public void RucBoxDropsALetter()
		{
			BSUNAT form = Started("");
			TextBox ruc = Field<TextBox>(form, "txtRuc");
			foreach (char key in new[] { 'a', '7', '\b', '-' })
			{
				KeyPressEventArgs press = new KeyPressEventArgs(key);
				Call(form, "txtRuc_KeyPress", ruc, press);
				// Only digits and backspace pass: 'a' and '-' are marked handled and so dropped,
				// while '7' and '\b' are not.
				Assert.Equal(!char.IsDigit(key) && key != '\b', press.Handled);
			}
		}

		[Fact]
		public void RecipientsAreAddedChangedAndDeleted()
		{
			// Starting the main form first creates the database and its tables, as the first test
			// checks.
			Started("");
			GestionCorreoElectronico recipients = Started(new GestionCorreoElectronico());
			DataGridView grid = Field<DataGridView>(recipients, "dgvCorreos");
			Field<TextBox>(recipients, "txtNombre").Text = "Ana";
			Field<TextBox>(recipients, "txtCorreo").Text = "ana@localhost";
			Field<Button>(recipients, "btnAgregar").PerformClick();
			Assert.Equal(1, grid.Rows.Count);
			Assert.Equal(new[] { "Ana", "ana@localhost" }, Query("SELECT nombrePersona, direccionElectronica FROM tbCorreoElectronico").Single());

			// A click on row 0 loads that recipient into the text boxes, which Modify and Delete
			// then act on.
			Call(recipients, "dgvCorreos_CellClick", grid, new DataGridViewCellEventArgs(1, 0));
			Assert.Equal("ana@localhost", Field<TextBox>(recipients, "txtCorreo").Text);
			Field<TextBox>(recipients, "txtNombre").Text = "Ana Ruiz";
			Field<Button>(recipients, "btnModificar").PerformClick();
			Assert.Equal(new[] { "Ana Ruiz", "ana@localhost" }, Query("SELECT nombrePersona, direccionElectronica FROM tbCorreoElectronico").Single());
			Assert.Equal("Ana Ruiz", grid.Rows[0].Cells[1].Value);

			Call(recipients, "dgvCorreos_CellClick", grid, new DataGridViewCellEventArgs(1, 0));
			Field<Button>(recipients, "btnEliminar").PerformClick();
			Assert.Empty(Query("SELECT * FROM tbCorreoElectronico"));
			Assert.Equal(0, grid.Rows.Count);
		}

		[Fact]
		public void AMailboxListIsStoredOnceAndTheGridHoldsTheHighest25()
		{
			BSUNAT form = Started("");
			LogIn(form, "20123456789", "USUARIO1", "clave1");
			// Codes 1001 to 1030, all with state "1".
			string list = Mailbox(Enumerable.Range(1001, 30), "1");
			Call(form, "cs_pxLeerBandeja", list);
			// Collecting and finalizing first releases handles left by objects the first read no
			// longer uses, so the baseline counts only the handles that stay open.
			GC.Collect();
			GC.WaitForPendingFinalizers();
			int files = OpenFiles();
			Call(form, "cs_pxLeerBandeja", list);
			// Checking the 30 codes again for duplicates leaves no database file open.
			Assert.Equal(files, OpenFiles());
			Assert.Equal("30", Query("SELECT COUNT(*) FROM bandeja WHERE contribuyente_ruc = '20123456789'").Single()[0]);
			Assert.Equal("Aviso 1030 de l'Intendencia", Query("SELECT desAsunto FROM bandeja WHERE codMensaje = '1030'").Single()[0]);
			DataGridView grid = Field<DataGridView>(form, "dgvMensajeria");
			// Only 25 of the 30 stored messages are shown, highest code first: row 0 is 1030 and
			// row 24 is 1030 - 24 = 1006.
			Assert.Equal(25, grid.Rows.Count);
			Assert.Equal(new object[] { 1, "1030", "15/12/2026 10:10", "Aviso 1030 de l'Intendencia" }, grid.Rows[0].Cells.Cast<DataGridViewCell>().Select(cell => cell.Value));
			Assert.Equal("1006", grid.Rows[24].Cells[1].Value);
		}

		[Fact]
		public void AnUnreadMessageIsAnnouncedAndMailedUntilItWasAnnouncedThreeTimes()
		{
			string log = Path.Combine(Path.GetTempPath(), "bsunat-smtp.log");
			// The SMTP log is shared across tests, so a fresh address makes the count cover only
			// this test's mails.
			string address = "ana." + Guid.NewGuid().ToString("N") + "@localhost";
			BSUNAT form = Started("");
			LogIn(form, "20123456789", "USUARIO1", "clave1");
			Call(new clsDireccionElectronica(), "cs_fxInsertarRegistroCorreoElectronico", "Ana", address);
			// The brackets are trimmed from the two one-message lists so that they join into one
			// array: 2001 with state "1" and 2002 with state "0".
			string list = "[" + Mailbox(new[] { 2001 }, "1").Trim('[', ']') + "," + Mailbox(new[] { 2002 }, "0").Trim('[', ']') + "]";
			Func<int> mails = () => Regex.Matches(File.ReadAllText(log), "TO: " + Regex.Escape(address)).Count;
			for (int read = 1; read <= 4; read++)
			{
				Call(form, "cs_pxLeerBandeja", list);
				// Mail leaves asynchronously, so this polls for up to 50 × 100 ms. The expected
				// count climbs 1, 2, 3 and then stays at 3 on the fourth read.
				for (int wait = 0; wait < 50 && mails() < Math.Min(read, 3); wait++)
					Thread.Sleep(100);
				Assert.Equal(Math.Min(read, 3), mails());
			}
			Assert.Equal(3, Query("SELECT * FROM tbNotificacion WHERE codigoMensaje = '2002'").Count);
			object notifications = Activator.CreateInstance(typeof(BSUNAT).Assembly.GetType("BSUNAT_V1.clsNotificación"));
			// Two calls both return 3, so counting leaves the count unchanged.
			Assert.Equal(new object[] { 3, 3 }, new[] { Call(notifications, "conteoDeRevision", "2002"), Call(notifications, "conteoDeRevision", "2002") });
			// The state-"1" message gets no notification rows at all.
			Assert.Empty(Query("SELECT * FROM tbNotificacion WHERE codigoMensaje = '2001'"));
			Assert.Contains("Aviso 2002 de l'Intendencia", File.ReadAllText(log));
			NotifyIcon balloon = Field<NotifyIcon>(form, "ntMensajeEmergente");
			Assert.Equal("Mensaje", balloon.BalloonTipTitle);
			Assert.Equal("2002", balloon.Tag);

			// The unread message stands out in the grid until it is opened.
			DataGridView grid = Field<DataGridView>(form, "dgvMensajeria");
			// Row 0 holds 2002 because the higher code comes first.
			Assert.Equal("2002", grid.Rows[0].Cells[1].Value);
			Assert.NotEqual(Color.White, grid.Rows[0].DefaultCellStyle.BackColor);
			grid.CurrentCell = grid.Rows[0].Cells[1];
			Call(form, "dgvMensajeria_CellDoubleClick", grid, new DataGridViewCellEventArgs(1, 0));
			Assert.Equal(Color.White, grid.Rows[0].DefaultCellStyle.BackColor);
		}

		[Fact]
		public void ADetailPageFillsTheMessage()
		{
			BSUNAT form = Started("");
			// A double click on the header of the empty grid opens nothing.
			Call(form, "dgvMensajeria_CellDoubleClick", Field<DataGridView>(form, "dgvMensajeria"), new DataGridViewCellEventArgs(1, -1));
			Assert.False(Field<bool>(form, "Mostrar_Formulario_Detalle_Mensaje"));
			LogIn(form, "20123456789", "USUARIO1", "clave1");
			Call(form, "cs_pxLeerBandeja", Mailbox(new[] { 3001 }, "1"));
			DataGridView grid = Field<DataGridView>(form, "dgvMensajeria");
			grid.CurrentCell = grid.Rows[0].Cells[1];
			Call(form, "dgvMensajeria_CellDoubleClick", grid, new DataGridViewCellEventArgs(1, 0));
			Assert.True(Field<bool>(form, "Mostrar_Formulario_Detalle_Mensaje"));

			// The detail parser fills the fields codigo, fecha, asunto and mensaje from the JSON,
			// clears the flag and opens a DetalleMensaje window.
			object message = Call(form, "cs_fxMostrarDetalle", "{\"codMensaje\":\"3001\",\"fecEnvio\":\"15/12/2026\",\"desAsunto\":\"Aviso\",\"msjMensaje\":\"Su declaración fue recibida.\"}");
			Assert.Equal(new[] { "3001", "15/12/2026", "Aviso", "Su declaración fue recibida." },
				new[] { "codigo", "fecha", "asunto", "mensaje" }.Select(name => Field<string>(message, name)));
			Assert.False(Field<bool>(form, "Mostrar_Formulario_Detalle_Mensaje"));
			Form detail = Application.OpenForms.OfType<DetalleMensaje>().Single();
			// The window was opened by the program and not through Started, so it is added here
			// for Dispose.
			forms.Add(detail);
			Assert.Contains("Su declaración fue recibida.", detail.Controls[0].Text);
		}
	}
}
