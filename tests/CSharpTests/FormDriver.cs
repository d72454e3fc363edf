using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using AxOUTSIDEXLib;
using OITUtilities;

namespace CSharpTests
{
	/// <summary>
	/// Reaches a program's form the way a user does: through its menu items and its viewer.
	/// </summary>
	public static class FormDriver
	{
		public static T Field<T>(object form, string name)
		{
			// Visual Basic keeps a WithEvents field behind a property of the same name.
			BindingFlags flags = BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public;
			FieldInfo field = form.GetType().GetField(name, flags);
			return (T)(field != null ? field.GetValue(form) : form.GetType().GetProperty(name, flags).GetValue(form));
		}

		public static object Call(object target, string method, params object[] args)
		{
			return target.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public).Invoke(target, args);
		}

		public static void Click(object form, string menuItem)
		{
			Field<ToolStripMenuItem>(form, menuItem).PerformClick();
		}

		public static Axoixctrl Viewer(object form)
		{
			return Field<Axoixctrl>(form, "m_MainOIX");
		}

		/// <summary>
		/// The viewer's selection: its start and length.
		/// </summary>
		public static int[] Selection(object form)
		{
			return new int[] { Field<int>(Viewer(form), "nSelStart"), Field<int>(Viewer(form), "nSelLength") };
		}

		/// <summary>
		/// Runs action, closing the first modal dialog that opens meanwhile with a button whose text is given.
		/// </summary>
		public static void WithDialog(Action action, string button, Action<Form> fill = null)
		{
			Timer timer = new Timer();
			timer.Interval = 200;
			timer.Tick += delegate
			{
				foreach (Form open in Application.OpenForms)
				{
					if (!open.Modal)
						continue;
					Button target = FindButton(open, button);
					if (target == null)
						continue;
					timer.Stop();
					if (fill != null)
						fill(open);
					target.PerformClick();
					return;
				}
			};
			timer.Start();
			try
			{
				action();
			}
			finally
			{
				timer.Stop();
				timer.Dispose();
			}
		}

		/// <summary>
		/// Runs action, choosing path in the open dialog that it shows.
		/// </summary>
		public static void ChooseFile(Action action, string path)
		{
			WithDialog(action, "Open", dialog => FileNameBox(dialog).Text = path);
		}

		private static ComboBox FileNameBox(Control dialog)
		{
			foreach (Control child in dialog.Controls)
				if (child.GetType() == typeof(ComboBox) && ((ComboBox)child).DropDownStyle == ComboBoxStyle.DropDown)
					return (ComboBox)child;
			return null;
		}

		private static Button FindButton(Control parent, string text)
		{
			foreach (Control child in parent.Controls)
			{
				Button button = child as Button;
				if (button != null && button.Text.Replace("&", "") == text)
					return button;
				Button inner = FindButton(child, text);
				if (inner != null)
					return inner;
			}
			return null;
		}

		/// <summary>
		/// Where "the" stands in Annotate.doc, in any case (no match crosses a raw text block).
		/// </summary>
		public static List<int> Matches()
		{
			string text = File.ReadAllText(MiscUtils.GetAnnotateFilename()).ToLower();
			List<int> found = new List<int>();
			for (int at = text.IndexOf("the"); at >= 0; at = text.IndexOf("the", at + 3))
				found.Add(at);
			return found;
		}

		/// <summary>
		/// Goes to the first annotation, then to the next until there is none; returns where each starts.
		/// </summary>
		public static List<int> Walk(Form form, string first, string next)
		{
			List<int> starts = new List<int>();
			Click(form, first);
			while (Selection(form)[1] == 3 && !starts.Contains(Selection(form)[0]))
			{
				starts.Add(Selection(form)[0]);
				Click(form, next);
			}
			return starts;
		}

		public static List<int> Every(List<int> list, int style)
		{
			return list.Where((at, index) => index % 3 == style - 1).ToList();
		}
	}
}
