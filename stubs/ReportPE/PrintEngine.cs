// Stand-in for the report print engine (a report renderer that can't be had here). A job renders its report as a
// plain-text listing of the rows that its selection formula picks from the table that the formula names:
// destination 1 (printer) writes the listing to a file in the print folder, destination 0 (screen) shows it in
// a window. The printer settings are the system's print dialog.
using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using MySqlConnector;

namespace ReportPE
{
    public static class PrintEngine
    {
        private class Job
        {
            public string Report, Title, Formula = "", ConnectionString, PrintDir;
            public int Destination;
            public IWin32Window Owner;
        }

        private static readonly Dictionary<int, Job> jobs = new Dictionary<int, Job>();
        private static int lastJob;
        private static readonly PrinterSettings printer = new PrinterSettings();

        /// <summary>Opens a job on the report: destination 1 the printer (a file in printDir), 0 the screen.</summary>
        public static int OpenJob(string report, string title, int destination, string connectionString, string printDir, IWin32Window owner)
        {
            jobs[++lastJob] = new Job { Report = report, Title = title, Destination = destination, ConnectionString = connectionString, PrintDir = printDir, Owner = owner };
            return lastJob;
        }

        /// <summary>The job's selection formula: conditions {table.field} op value, joined by AND.</summary>
        public static int SetSelectionFormula(int job, string formula)
        {
            if (!jobs.ContainsKey(job)) return 1;
            jobs[job].Formula = formula ?? "";
            return 0;
        }

        private static readonly Regex condition = new Regex(@"\{(\w+)\.(\w+)\}\s*(=|<>|<=|>=|<|>)\s*('(?:[^']|'')*'|-?[\d.]+)");

        /// <summary>The listing of the job's rows.</summary>
        public static string Render(int job)
        {
            Job j = jobs[job];
            string formula = j.Formula.Replace("(", " ").Replace(")", " ");
            var where = new List<string>();
            string table = null;
            var parameters = new List<object>();
            foreach (string part in Regex.Split(formula, @"\s+AND\s+", RegexOptions.IgnoreCase).Where(p => p.Trim() != ""))
            {
                Match m = condition.Match(part);
                if (!m.Success) throw new InvalidOperationException("Formula di selezione non gestita: " + part.Trim());
                table = table ?? m.Groups[1].Value;
                string value = m.Groups[4].Value;
                parameters.Add(value.StartsWith("'") ? (object)value.Substring(1, value.Length - 2).Replace("''", "'") : decimal.Parse(value, CultureInfo.InvariantCulture));
                where.Add(m.Groups[2].Value + " " + m.Groups[3].Value + " @p" + (parameters.Count - 1));
            }
            if (table == null) throw new InvalidOperationException("La formula di selezione non nomina una tabella");
            var dtt = new DataTable();
            using (var cn = new MySqlConnection(j.ConnectionString))
            using (var cmd = new MySqlCommand("SELECT * FROM " + table.ToLowerInvariant() + " WHERE " + string.Join(" AND ", where), cn))
            {
                for (int i = 0; i < parameters.Count; i++) cmd.Parameters.AddWithValue("@p" + i, parameters[i]);
                new MySqlDataAdapter(cmd).Fill(dtt);
            }
            var cols = dtt.Columns.Cast<DataColumn>().ToList();
            int[] width = cols.Select(c => Math.Max(c.ColumnName.Length, dtt.Rows.Cast<DataRow>().Select(r => Convert.ToString(r[c]).Length).DefaultIfEmpty(0).Max())).ToArray();
            var sb = new StringBuilder();
            sb.AppendLine(j.Title + " (" + j.Report + ")");
            sb.AppendLine(j.Formula);
            sb.AppendLine();
            sb.AppendLine(string.Join("  ", cols.Select((c, i) => c.ColumnName.PadRight(width[i]))).TrimEnd());
            sb.AppendLine(string.Join("  ", width.Select(w => new string('-', w))));
            foreach (DataRow r in dtt.Rows)
                sb.AppendLine(string.Join("  ", cols.Select((c, i) => Convert.ToString(r[c]).PadRight(width[i]))).TrimEnd());
            sb.AppendLine();
            sb.AppendLine(dtt.Rows.Count + " righe");
            return sb.ToString();
        }

        /// <summary>Runs the job to its destination; 0 when done. The file written, for the printer, is in LastFile.</summary>
        public static int StartJob(int job)
        {
            Job j = jobs[job];
            string text = Render(job);
            jobs.Remove(job);
            if (j.Destination == 1)
            {
                Directory.CreateDirectory(j.PrintDir);
                LastFile = Path.Combine(j.PrintDir, Path.GetFileNameWithoutExtension(j.Report) + "_" + DateTime.Now.ToString("yyyyMMdd_HHmmss_fff") + ".txt");
                File.WriteAllText(LastFile, text);
                return 0;
            }
            var box = new TextBox { Name = "txtReport", Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, WordWrap = false, Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericMonospace, 9), Text = text };
            var frm = new Form { Name = "ReportPE", Text = j.Title, Size = new Size(700, 500) };
            frm.Controls.Add(box);
            if (j.Owner is Form owner) frm.Show(owner); else frm.Show();
            return 0;
        }

        /// <summary>The last file that a job for the printer wrote.</summary>
        public static string LastFile { get; private set; }

        /// <summary>Opens the printer settings.</summary>
        public static DialogResult PrinterSetup(IWin32Window owner)
        {
            using (var d = new PrintDialog { PrinterSettings = printer, UseEXDialog = true })
                return d.ShowDialog(owner);
        }
    }
}
