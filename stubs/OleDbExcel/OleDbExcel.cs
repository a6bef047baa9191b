/*
 * OleDb stand-in for the Excel (ACE) provider, C#, for 004 ExcelToSQL under Mono: Mono's System.Data has no
 * OleDb and the ACE engine is Windows only. Compiled into ExcelToSQL as linked source, these types take the
 * place of System.Data.OleDb's (warning CS0436) and hold only the members Form1.ReadExcelFile calls. The read
 * is handed on to ExcelDataReader: the connection opens the workbook named by Data Source, its schema table
 * lists each sheet as ACE does (`Name$`, quoted when the name holds other than letters, digits and _, sorted by
 * name), and `SELECT * FROM [Name$]` fills a DataTable with the sheet's rows, the first row giving the column
 * names (HDR=YES; an empty header is F1, F2, ...) and a column of mixed cells read as text (IMEX=1, every row
 * scanned as MAXSCANROWS=0 asks). Not the Jet/SQLite stand-in of 003 (stubs of its own, VB).
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.Common;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using ExcelDataReader;

namespace System.Data.OleDb
{
    internal static class OleDbSchemaGuid
    {
        public static readonly Guid Tables = new Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d");
    }

    internal sealed class OleDbConnection : IDisposable
    {
        private readonly string path;
        private FileStream stream;
        private IExcelDataReader reader;

        public OleDbConnection(string connectionString)
        {
            var builder = new DbConnectionStringBuilder { ConnectionString = connectionString };
            path = (string)builder["Data Source"];
        }

        public void Open()
        {
            stream = new FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite);
            reader = ExcelReaderFactory.CreateReader(stream);
        }

        /// <summary>Tables alone: one row a sheet, TABLE_NAME as ACE lists it.</summary>
        public DataTable GetOleDbSchemaTable(Guid schema, object[] restrictions)
        {
            if (schema != OleDbSchemaGuid.Tables) throw new NotSupportedException("OleDb (Excel) stand-in: only the Tables schema");
            var table = new DataTable("Tables");
            table.Columns.Add("TABLE_NAME");
            foreach (var name in Sheets().Select(Listed).OrderBy(name => name, StringComparer.OrdinalIgnoreCase)) table.Rows.Add(name);
            return table;
        }

        private static string Listed(string sheet) =>
            Regex.IsMatch(sheet, @"^[\p{L}_][\p{L}\p{N}_]*$") ? sheet + "$" : "'" + sheet.Replace("'", "''") + "$'";

        private IEnumerable<string> Sheets()
        {
            reader.Reset();
            do yield return reader.Name; while (reader.NextResult());
        }

        /// <summary>Fills table from `SELECT * FROM [Name$]` and returns the number of rows added.</summary>
        internal int Fill(string commandText, DataTable table)
        {
            var query = Regex.Match(commandText, @"^\s*select\s+\*\s+from\s+\[(?:'(.+)\$'|(.+)\$)\]\s*$", RegexOptions.IgnoreCase);
            if (!query.Success) throw new NotSupportedException("OleDb (Excel) stand-in: only SELECT * FROM [Sheet$]: " + commandText);
            var sheet = query.Groups[1].Success ? query.Groups[1].Value.Replace("''", "'") : query.Groups[2].Value;
            reader.Reset();
            while (!string.Equals(reader.Name, sheet, StringComparison.OrdinalIgnoreCase))
                if (!reader.NextResult()) throw new InvalidOperationException(string.Format("The Microsoft Access database engine could not find the object '{0}$'.", sheet));

            var rows = new List<object[]>();
            while (reader.Read())
            {
                var cells = new object[reader.FieldCount];
                for (int i = 0; i < cells.Length; i++) cells[i] = reader.GetValue(i);
                rows.Add(cells);
            }
            if (rows.Count == 0) return 0;

            var body = rows.Skip(1).ToList();
            var columns = new DataColumn[rows[0].Length];
            for (int i = 0; i < columns.Length; i++)
            {
                var name = rows[0][i] == null ? "F" + (i + 1) : Convert.ToString(rows[0][i], CultureInfo.CurrentCulture);
                // One type for the column's cells, or text where they differ.
                var types = body.Where(cells => cells[i] != null).Select(cells => cells[i].GetType()).Distinct().ToList();
                columns[i] = table.Columns.Contains(name) ? table.Columns[name] : table.Columns.Add(name, types.Count == 1 ? types[0] : typeof(string));
            }
            foreach (var cells in body)
            {
                var row = table.NewRow();
                for (int i = 0; i < columns.Length; i++)
                    row[columns[i]] = cells[i] == null ? DBNull.Value
                        : columns[i].DataType == typeof(string) ? Convert.ToString(cells[i], CultureInfo.CurrentCulture) : cells[i];
                table.Rows.Add(row);
            }
            return body.Count;
        }

        public void Dispose()
        {
            reader?.Dispose();
            stream?.Dispose();
        }
    }

    internal sealed class OleDbCommand
    {
        public OleDbConnection Connection { get; set; }
        public string CommandText { get; set; }
    }

    internal sealed class OleDbDataAdapter : IDisposable
    {
        public OleDbCommand SelectCommand { get; set; }

        public int Fill(DataTable dataTable) => SelectCommand.Connection.Fill(SelectCommand.CommandText, dataTable);

        public void Dispose()
        {
        }
    }
}
