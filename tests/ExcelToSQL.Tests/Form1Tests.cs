using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static ExcelToSQL.Tests.FormDriver;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

namespace ExcelToSQL.Tests
{
    public class Form1Tests : IDisposable
    {
        private readonly Form1 form = new Form1();

        public Form1Tests()
        {
            WriteConfig(ConnectionString);
            Assert.Empty(Answering(() => { form.Show(); Application.DoEvents(); }));
        }

        public void Dispose()
        {
            form.Dispose();
            RemoveConfig();
        }

        // 004-1: the first line of the connection file is the connection; the table's fields are listed.
        [Fact]
        public void Load_reads_the_connection_file_and_lists_the_fields()
        {
            Assert.Equal(ConnectionString, Get<string>(form, "con"));

            form.vtGetir();
            var fields = Get<List<string>>(form, "veriTabaniAlan");
            Assert.Equal(new[] { "mehsul", "barkod", "aqiymet", "sqiymet", "sqiymet2", "idolcu" }, fields.Take(6));
            Assert.DoesNotContain("id", fields);

            Get<RadioButton>(form, "rbCari").Checked = true;
            form.vtGetir();
            fields = Get<List<string>>(form, "veriTabaniAlan");
            Assert.Contains("cariad", fields);
            Assert.Equal(fields.OrderBy(name => name, StringComparer.Ordinal), fields);
        }

        [Fact]
        public void Load_without_the_connection_file_says_so_and_closes()
        {
            RemoveConfig();
            using (var other = new Form1())
            {
                var said = Answering(() => { other.Show(); Application.DoEvents(); });
                Assert.Equal(new[] { "C:\\Miterodb\\miterodata.txt fayl tapılmadı!\nkonfiqurasiya faylı olmadan işləməyəcək!" }, said);
                Assert.True(other.IsDisposed || !other.Visible);
            }
        }

        // 004-2 and 004-3: a sheet of three rows mapped to mehsul, barkod and sqiymet2; the third row
        // has no sqiymet2 (NOT NULL), so the server refuses it and the others go in.
        [Fact]
        public void Transfer_inserts_each_row_counts_failures_and_writes_the_log()
        {
            Scalar("DELETE FROM mehsul WHERE barkod LIKE @p", new SqlParameter("@p", "T004-%"));
            var sheet = Sheet(("Test A", "T004-1", "1.5"), ("Test B", "T004-2", "2"), ("Test C", "T004-3", null));
            LoadSheet(sheet);
            Map("mehsul", "Ad");
            Map("barkod", "Barkod");
            Map("sqiymet2", "Qiymet");

            var said = Answering(() => Call(form, "aktar"));

            var summary = "Yükləmə zamanı 1 sətir yüklənmədi !\n4. sətirdə: ";
            Assert.StartsWith(summary, Assert.Single(said));
            Assert.EndsWith("2 sətir yükləndi Lütfən programı retart edin.", said[0]);
            Assert.Equal(2, Convert.ToInt32(Scalar("SELECT COUNT(*) FROM mehsul WHERE barkod LIKE @p", new SqlParameter("@p", "T004-%"))));
            Assert.Equal(1.5m, Convert.ToDecimal(Scalar("SELECT sqiymet2 FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-1"))));
            Assert.Equal("Test B", Scalar("SELECT mehsul FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-2")));

            var log = ReadLog();
            Assert.Contains("Tablo: mehsul", log);
            Assert.Contains("Dosya: mehsullar.xlsx", log);
            Assert.Contains(said[0], log);
            var panel = Get<Panel>(form, "panel1");
            Assert.Equal(said[0].Replace("\n", Environment.NewLine), Assert.Single(panel.Controls.Find("txLog", false)).Text);
        }

        [Fact]
        public void Transfer_is_refused_without_the_barkod_mapping()
        {
            LoadSheet(Sheet(("Test D", "T004-4", "3")));
            Map("mehsul", "Ad");

            var said = Answering(() => Call(form, "aktar"));

            Assert.Equal(new[] { "Yükləmək üçün BARKOD sütünü seçməlisiniz !" }, said);
            Assert.Null(Scalar("SELECT mehsul FROM mehsul WHERE barkod = @p", new SqlParameter("@p", "T004-4")));
            Assert.Null(ReadLog());
        }

        private static DataTable Sheet(params (string ad, string barkod, string qiymet)[] rows)
        {
            var sheet = new DataTable();
            foreach (var column in new[] { "Ad", "Barkod", "Qiymet" }) sheet.Columns.Add(column);
            foreach (var row in rows) sheet.Rows.Add(row.ad, row.barkod, (object)row.qiymet ?? DBNull.Value);
            return sheet;
        }

        /// <summary>
        /// "Excel Fayldan Yüklə" as far as Mono goes: Mono has no OleDb, so the file dialog is
        /// cancelled and, while the form says no file was read, the test puts in place what
        /// ReadExcelFile and yukle_excel leave after a read: the sheet as dt, named after the file,
        /// and its column captions in excelAlan. The form then lists the fields and builds the mapping.
        /// </summary>
        private void LoadSheet(DataTable sheet)
        {
            Set(form, "dt", sheet);
            var said = Answering(() => Call(form, "yukle"), message =>
            {
                if (message != "Excel fayılı seçilmiyib..") return;
                sheet.TableName = "mehsullar.xlsx";
                var captions = Get<List<string>>(form, "excelAlan");
                foreach (DataColumn column in sheet.Columns) captions.Add(column.Caption);
            });
            Assert.Equal(new[] { "Excel fayılı seçilmiyib.." }, said);
        }

        private void Map(string field, string sheetColumn)
        {
            var panel = Get<Panel>(form, "panel1");
            var text = panel.Controls.OfType<TextBox>().Single(box => box.Text == field);
            var combo = (ComboBox)panel.Controls.Find(text.Name.Replace("textBox", "comboBox"), false).Single();
            combo.SelectedIndex = combo.Items.IndexOf(sheetColumn);
        }
    }
}
