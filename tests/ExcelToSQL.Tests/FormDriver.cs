/*
 * Runs the form's own code under Mono and Xvfb: reads its private state, and answers the modal boxes
 * it opens (a file dialog opens the given file or is cancelled, message boxes OK), keeping what each box said.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading.Tasks;
using System.Windows.Forms;
using DbProcesses;

namespace ExcelToSQL.Tests
{
    internal static class FormDriver
    {
        public const string ConfigDirectory = @"C:\Miterodb";
        public const string ConfigFile = @"C:\Miterodb\miterodata.txt";
        public const string LogFile = @"C:\Miterodb\log.txt";
        private const string DatabaseName = "exceltosql_test";

        private static readonly Lazy<string> Database = new Lazy<string>(() => Task.Run(async () =>
        {
            var server = Environment.GetEnvironmentVariable("STANDIN_SQL_CONNECTION")
                         ?? "Data Source=127.0.0.1,1433;User ID=sa;Password=standin;Encrypt=False;";
            var master = new SqlConnectionStringBuilder(server) { InitialCatalog = "master" };
            if (!await SqlDbGenerator.IsDbExist(master, DatabaseName))
                await SqlDbGenerator.CreateDatabaseIfNotExist(new SqlConnectionStringBuilder(server), DatabaseName);
            return new SqlConnectionStringBuilder(server) { InitialCatalog = DatabaseName }.ConnectionString;
        }).GetAwaiter().GetResult());

        /// <summary>The test database (base schema of 001) on the SQL Server stand-in.</summary>
        public static string ConnectionString => Database.Value;

        /// <summary>
        /// Under Mono C:\Miterodb is a folder of that literal name and the files lie beside it. With
        /// MONO_IOMAP=all (test.sh) a new file named with backslashes goes to C:/Miterodb/ instead,
        /// so that folder is made too, and the connection file is named by File.Move, which keeps
        /// the literal name that the form's File.Exists looks for.
        /// </summary>
        public static void WriteConfig(string connectionString)
        {
            RemoveConfig();
            Directory.CreateDirectory(ConfigDirectory);
            Directory.CreateDirectory("C:/Miterodb");
            File.WriteAllText("miterodata.tmp", connectionString + Environment.NewLine + "second line is not read");
            File.Move("miterodata.tmp", ConfigFile);
        }

        /// <summary>The folder C:\Miterodb stays: with MONO_IOMAP=all Directory.Delete cannot name it.</summary>
        public static void RemoveConfig()
        {
            File.Delete(ConfigFile);
            File.Delete(LogFile);
            if (Directory.Exists("C:")) Directory.Delete("C:", true);
        }

        /// <summary>The log the form wrote, or null when it wrote none.</summary>
        public static string ReadLog()
        {
            try { return File.ReadAllText(LogFile); }
            catch (IOException) { return null; }
        }

        public static T Get<T>(object form, string field) => (T)Field(form, field);

        /// <summary>A private field of owner's class or of a class it derives from.</summary>
        private static object Field(object owner, string field)
        {
            for (var type = owner.GetType(); ; type = type.BaseType)
            {
                var found = type.GetField(field, BindingFlags.Instance | BindingFlags.NonPublic);
                if (found != null) return found.GetValue(owner);
            }
        }

        /// <summary>Runs action; each modal box it opens is answered and its text returned in order.
        /// A file dialog (Mono's own form) opens file, typed into its name box, or is cancelled.</summary>
        public static List<string> Answering(Action action, string file = null)
        {
            var said = new List<string>();
            var timer = new Timer { Interval = 50 };
            timer.Tick += (sender, e) =>
            {
                foreach (var box in Application.OpenForms.Cast<Form>().Where(f => f.Modal).ToList())
                {
                    var text = box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
                    if (text != null)
                    {
                        said.Add((string)text.GetValue(box));
                        box.DialogResult = DialogResult.OK;
                    }
                    else if (file != null && box.GetType().Name == "DialogForm")
                    {
                        var dialog = Field(box, "owner");
                        ((Control)Field(dialog, "fileNameComboBox")).Text = file;
                        file = null;
                        // clicked after this tick, so a box the click opens is answered too
                        box.BeginInvoke((Action)((Button)Field(dialog, "openSaveButton")).PerformClick);
                    }
                    else box.DialogResult = DialogResult.Cancel;
                }
            };
            timer.Start();
            try { action(); }
            finally { timer.Dispose(); }
            return said;
        }

        public static object Scalar(string sql, params SqlParameter[] parameters)
        {
            using (var connection = new SqlConnection(ConnectionString))
            using (var command = new SqlCommand(sql, connection))
            {
                connection.Open();
                command.Parameters.AddRange(parameters);
                return command.ExecuteScalar();
            }
        }
    }
}
