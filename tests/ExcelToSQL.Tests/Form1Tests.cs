/*
 * Drives Form1 through its own buttons, file dialog and message boxes against a real SQL Server
 * test database, checking how it reads the connection file, lists a table's fields, loads a
 * workbook and transfers its rows. Every test gets a freshly shown form: the constructor writes
 * the connection file and opens the form, and Dispose disposes it and removes the connection file,
 * the log and the workbook. The tests share those files and the database, so parallel test runs
 * are switched off for the whole assembly. Load builds a workbook and opens it through the dialog,
 * Map picks a sheet column for a field, and Answering returns what each message box said.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using OfficeOpenXml;
using Xunit;
using static ExcelToSQL.Tests.FormDriver;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace ExcelToSQL.Tests
{
    /// <summary>
    /// xUnit makes a new instance for each test, so the constructor and Dispose run around every
    /// single test.
    /// </summary>
    public class Form1Tests : IDisposable
    {
        /// <summary>
        /// Not readonly, because one test disposes this form and replaces it with one built on a
        /// different connection file.
        /// </summary>
        private Form1 form = new Form1();

        public Form1Tests()
        {
            WriteConfig(ConnectionString);
            // Application.DoEvents lets the form's load code run. An empty list means no message
            // box was raised, so the connection file was found.
            Assert.Empty(Answering(() => { form.Show(); Application.DoEvents(); }));
        }

        public void Dispose()
        {
            form.Dispose();
            RemoveConfig();
            // File.Delete does not throw when the file is absent, so tests that never built a
            // workbook still clean up.
            File.Delete("mehsullar.xlsx");
        }

        // The first line of the connection file is the connection; the table's fields are listed.
        [Fact]
        public void Load_reads_the_connection_file_and_lists_the_fields()
        {
            // Only the first line is taken. WriteConfig adds a second line that must not appear
            // here.
            Assert.Equal(ConnectionString, Get<string>(form, "con"));

            form.vtGetir();
            var fields = Get<List<string>>(form, "veriTabaniAlan");
            // Only the first six entries are compared, so extra columns in the table do not break
            // the test. The id column must be absent.
            Assert.Equal(new[] { "mehsul", "barkod", "aqiymet", "sqiymet", "sqiymet2", "idolcu" }, fields.Take(6));
            Assert.DoesNotContain("id", fields);

            // Choosing this radio button switches the table that vtGetir reads the fields from.
            Get<RadioButton>(form, "rbCari").Checked = true;
            form.vtGetir();
            fields = Get<List<string>>(form, "veriTabaniAlan");
            Assert.Contains("cariad", fields);
            // Comparing the list with an ordinal sort of itself shows that the fields already come
            // back in that order.
            Assert.Equal(fields.OrderBy(name => name, StringComparer.Ordinal), fields);
        }

        [Fact]
        public void Load_without_the_connection_file_says_so_and_closes()
        {
            // The fixture's form has already loaded. Only a new form sees the missing file.
            RemoveConfig();
            using (var other = new Form1())
            {
                var said = Answering(() => { other.Show(); Application.DoEvents(); });
                Assert.Equal(new[] { "C:\\Miterodb\\miterodata.txt fayl tapılmadı!\nkonfiqurasiya faylı olmadan işləməyəcək!" }, said);
                // Either outcome counts as closed after the message has been answered.
                Assert.True(other.IsDisposed || !other.Visible);
            }
        }

        // "Excel Fayldan Yüklə", the workbook chosen in the file dialog; its sheet's header row gives
        // the columns each field of mehsul can be mapped to.
        [Fact]
        public void Load_reads_the_chosen_workbook_and_offers_its_columns_for_each_field()
        {
            // Two data rows sit under the header row Ad, Barkod, Qiymet.
            var said = Load(("Test A", "T004-1", 1.5), ("Test B", "T004-2", 2));

            Assert.Empty(said);
            var panel = Get<Panel>(form, "panel1");
            var fields = panel.Controls.OfType<TextBox>().Select(box => box.Text).ToList();
            Assert.Equal(new[] { "mehsul", "barkod", "aqiymet", "sqiymet", "sqiymet2", "idolcu" }, fields.Take(6));
            // Every combo offers the three header names in sheet order, and nothing else.
            Assert.All(panel.Controls.OfType<ComboBox>(), combo => Assert.Equal(new object[] { "Ad", "Barkod", "Qiymet" }, combo.Items.Cast<object>()));
            // There is exactly one combo for each field's text box.
            Assert.Equal(fields.Count, panel.Controls.OfType<ComboBox>().Count());
            var sheet = Get<DataTable>(form, "dt");
            // The table takes the file name without its folder.
            Assert.Equal("mehsullar.xlsx", sheet.TableName);
            // Rows[1] is the second data row, because the header row is not a row of the table.
            // The 2 written as a double reads back as 2.0.
            Assert.Equal(new object[] { "Test B", "T004-2", 2.0 }, sheet.Rows[1].ItemArray);
        }

        // A name typed into the file dialog that names no file is not taken as the workbook.
        [Fact]
        public void Load_of_a_file_that_does_not_exist_reads_no_workbook()
        {
            // A full path to a file that is never created.
            var said = Answering(() => Get<Button>(form, "btYukle").PerformClick(), Path.GetFullPath("yoxdur.xlsx"));

            Assert.Equal("Excel fayılı seçilmiyib..", said.Last());
            // No combo has any items, so no columns were offered.
            Assert.Empty(Get<Panel>(form, "panel1").Controls.OfType<ComboBox>().SelectMany(combo => combo.Items.Cast<object>()));
        }

        // A file named .xlsx that holds no workbook: the error is shown and the form stays, with no columns to map.
        [Fact]
        public void Load_of_a_file_that_is_no_workbook_says_so_and_reads_no_columns()
        {
            var book = Path.GetFullPath("mehsullar.xlsx");
            // Plain text, so the name says .xlsx but the content is no workbook package.
            File.WriteAllText(book, "Ad;Barkod;Qiymet\nTest A;T004-1;1.5\n");

            var said = Answering(() => Get<Button>(form, "btYukle").PerformClick(), book);

            // Only the error box appears.
            Assert.Single(said);
            Assert.False(form.IsDisposed);
            Assert.Empty(Get<Panel>(form, "panel1").Controls.OfType<ComboBox>().SelectMany(combo => combo.Items.Cast<object>()));
        }

        // Three rows mapped to mehsul, barkod and sqiymet2; the third row has no sqiymet2 (NOT NULL),
        // so the server refuses it and the others go in.
        [Fact]
        public void Transfer_inserts_each_row_counts_failures_and_writes_the_log()
        {
            // Removes rows left by earlier runs so the counts below start from zero.
            Scalar("DELETE FROM mehsul WHERE barkod LIKE @p", new SqlParameter("@p", "T004-%"));
            // The null price leaves the third row's Qiymet cell empty.
            Assert.Empty(Load(("Test A", "T004-1", 1.5), ("Test B", "T004-2", 2), ("Test C", "T004-3", null)));
            Map("mehsul", "Ad");
            Map("barkod", "Barkod");
            Map("sqiymet2", "Qiymet");

            var said = Answering(() => Get<Button>(form, "btAktar").PerformClick());

            // The refused row is the third data row. With the header on sheet row 1, it is
            // reported as row 4.
            var summary = "Yükləmə zamanı 1 sətir yüklənmədi !\n4. sətirdə: ";
            Assert.StartsWith(summary, Assert.Single(said));
            Assert.EndsWith("2 sətir yükləndi Lütfən programı retart edin.", said[0]);
            // Two of the three rows went in.
            Assert.Equal(2, Convert.ToInt32(Scalar("SELECT COUNT(*) FROM mehsul WHERE barkod LIKE @p", new SqlParameter("@p", "T004-%"))));
            // The 1.5 from the sheet is stored as the decimal 1.5.
            Assert.Equal(1.5m, Convert.ToDecimal(Scalar("SELECT sqiymet2 FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-1"))));
            Assert.Equal("Test B", Scalar("SELECT mehsul FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-2")));

            var log = ReadLog();
            Assert.Contains("Tablo: mehsul", log);
            Assert.Contains("Dosya: mehsullar.xlsx", log);
            Assert.Contains(said[0], log);
            var panel = Get<Panel>(form, "panel1");
            // After the transfer, the panel holds the txLog box showing the summary, with each \n
            // turned into the platform's newline.
            Assert.Equal(said[0].Replace("\n", Environment.NewLine), Assert.Single(panel.Controls.Find("txLog", false)).Text);
        }

        // A refused row gives its connection back: with a pool of one, the next row still goes in.
        [Fact]
        public void Transfer_goes_on_after_a_refused_row_with_a_pool_of_one_connection()
        {
            Scalar("DELETE FROM mehsul WHERE barkod LIKE @p", new SqlParameter("@p", "T004-%"));
            form.Dispose();
            // With a pool of one and a two-second timeout, a connection kept after the refused row
            // would make the next open time out.
            WriteConfig(new SqlConnectionStringBuilder(ConnectionString) { MaxPoolSize = 1, ConnectTimeout = 2 }.ConnectionString);
            form = new Form1();
            Assert.Empty(Answering(() => { form.Show(); Application.DoEvents(); }));
            // Here the refused row comes first, so it is reported as sheet row 2.
            Assert.Empty(Load(("Test E", "T004-5", null), ("Test F", "T004-6", 3)));
            Map("mehsul", "Ad");
            Map("barkod", "Barkod");
            Map("sqiymet2", "Qiymet");

            var said = Answering(() => Get<Button>(form, "btAktar").PerformClick());

            Assert.StartsWith("Yükləmə zamanı 1 sətir yüklənmədi !\n2. sətirdə: ", Assert.Single(said));
            Assert.Equal("Test F", Scalar("SELECT mehsul FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-6")));
        }

        // After a transfer the panel holds only the summary; a second click asks for the mapping again.
        [Fact]
        public void Transfer_clicked_again_after_a_transfer_asks_for_the_mehsul_mapping()
        {
            Scalar("DELETE FROM mehsul WHERE barkod LIKE @p", new SqlParameter("@p", "T004-%"));
            Assert.Empty(Load(("Test G", "T004-7", 4)));
            Map("mehsul", "Ad");
            Map("barkod", "Barkod");
            Map("sqiymet2", "Qiymet");
            // Only the first transfer's effect matters here, so its messages are ignored.
            Answering(() => Get<Button>(form, "btAktar").PerformClick());

            var said = Answering(() => Get<Button>(form, "btAktar").PerformClick());

            // The panel now holds only the summary, so no mehsul mapping exists for the second
            // click.
            Assert.Equal(new[] { "Yükləmək üçün MƏHSUL sütünü seçməlisiniz !" }, said);
            // Still one row, so the second click inserted nothing.
            Assert.Equal(1, Convert.ToInt32(Scalar("SELECT COUNT(*) FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-7"))));
        }

        [Fact]
        public void Transfer_is_refused_without_the_barkod_mapping()
        {
            Assert.Empty(Load(("Test D", "T004-4", 3)));
            Map("mehsul", "Ad");

            var said = Answering(() => Get<Button>(form, "btAktar").PerformClick());

            Assert.Equal(new[] { "Yükləmək üçün BARKOD sütünü seçməlisiniz !" }, said);
            // Without the barkod mapping, nothing is inserted and no log is written.
            Assert.Null(Scalar("SELECT mehsul FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-4")));
            Assert.Null(ReadLog());
        }

        /// <summary>
        /// Writes mehsullar.xlsx (one sheet, "Məhsul siyahısı": a header row, then the rows) and opens it
        /// through "Excel Fayldan Yüklə" and the file dialog; returns what the message boxes said.
        /// </summary>
        private List<string> Load(params (string ad, string barkod, double? qiymet)[] rows)
        {
            var book = Path.GetFullPath("mehsullar.xlsx");
            // Deleting first makes ExcelPackage start a new workbook instead of opening the
            // previous one.
            File.Delete(book);
            using (var package = new ExcelPackage(new FileInfo(book)))
            {
                var sheet = package.Workbook.Worksheets.Add("Məhsul siyahısı");
                // The header row goes first, then one row per tuple.
                sheet.Cells["A1"].LoadFromArrays(new[] { new object[] { "Ad", "Barkod", "Qiymet" } }
                    .Concat(rows.Select(row => new object[] { row.ad, row.barkod, row.qiymet })));
                package.Save();
            }
            // The dialog is given the full path typed into its file-name box.
            return Answering(() => Get<Button>(form, "btYukle").PerformClick(), book);
        }

        private void Map(string field, string sheetColumn)
        {
            var panel = Get<Panel>(form, "panel1");
            // Single throws if the field has no text box, or has more than one.
            var text = panel.Controls.OfType<TextBox>().Single(box => box.Text == field);
            // The combo is paired with the text box by name, so textBox3 pairs with comboBox3.
            var combo = (ComboBox)panel.Controls.Find(text.Name.Replace("textBox", "comboBox"), false).Single();
            // IndexOf returns -1 for a column the sheet lacks, which leaves the combo with no
            // selection.
            combo.SelectedIndex = combo.Items.IndexOf(sheetColumn);
        }
    }
}
