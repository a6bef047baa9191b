/*
 * Loads rows from the first worksheet of an Excel file into a chosen SQL Server table. On load,
 * the form reads the connection string from a configuration file. The load button picks a
 * workbook, reads it into dt, queries the target table's non-identity columns and builds one row
 * of controls per field in panel1: a read-only TextBox with the field name and a ComboBox of sheet
 * columns. The two controls in a row share a numeric name suffix. The transfer button checks the
 * required mappings, inserts each sheet row with its own parameterized command, counts successes
 * and failures, then shows a summary and can append it to a log file.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Text;
using System.IO;
using System.Windows.Forms;
using System.Data.OleDb;
using System.Data.SqlClient;

namespace ExcelToSQL
{
    public partial class Form1 : Form
    {
        //**** Macrodata configFile ****
        const string configDirectory = @"C:\Miterodb";
        /// <summary>
        /// Form1_Load reads the first line of this file as the SQL Server connection string, and
        /// logSave writes its log file into the same directory.
        /// </summary>
        const string configFile = @"C:\Miterodb\miterodata.txt";
        //**** Macrodata configFile ****

        //**** Private Varaibles ****
        private Button btYukle;
        private Panel panel1;
        private Button btAktar;
        private GroupBox groupBox1;
        private RadioButton rbCari;
        private RadioButton rbMehsul;
        private ProgressBar progressBar1;
        private Label label1;
        private Panel panel2;
        private CheckBox chLog;
        private TextBox txLog;
        private List<string> veriTabaniAlan = new List<string>();
        /// <summary>
        /// Sheet column captions in dt.Columns order, so a combo's SelectedIndex is also the
        /// DataTable column ordinal that aktar reads.
        /// </summary>
        private List<string> excelAlan = new List<string>();
        /// <summary>
        /// Last loaded sheet; temizle does not reset it, so logSave can still read its TableName
        /// after a transfer has cleared the panel.
        /// </summary>
        private DataTable dt = new DataTable();
        //**** Private Varaibles ****

        //**** Private Varaibles ****
        private string tabloAd = "mehsul";
        private string filePath = string.Empty;
        private string fileName = string.Empty;
        /// <summary>
        /// Filled once by Form1_Load; vtGetir and every row insert in aktar open a new
        /// SqlConnection from it.
        /// </summary>
        private string con = string.Empty;
        //**** Private Varaibles ****


        public Form1()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Escape clears the mapping, which leaves that database field out of the INSERT.
        /// </summary>
        private void comboBox_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.KeyData == Keys.Escape) (sender as ComboBox).SelectedIndex = -1;
        }

        /// <summary>
        /// When focus leaves a combo, this rejects a sheet column already mapped to another field.
        /// All combos hold the same item list, so an equal SelectedIndex means the same column; the
        /// combo is then reset and refocused.
        /// </summary>
        private void comboBox_Leave(object sender, EventArgs e)
        {
            ComboBox cmb = sender as ComboBox;            
            if (cmb.SelectedIndex > -1) 
            {
                foreach(Control c in panel1.Controls)
                {
                    if (c is ComboBox) 
                    {
                        ComboBox cb = c as ComboBox;
                        // The name checks skip other combos and this combo itself; for example,
                        // comboBox0 and comboBox3 both at index 2 trigger the warning.
                        if (cb.SelectedIndex > -1 & 
                            cb.Name.StartsWith("comboBox") && 
                            cb.Name != cmb.Name &&
                            cb.SelectedIndex == cmb.SelectedIndex)
                        {
                            msgBx("Xəta Baş Verdi!", "Bu colon seçilib !", MessageBoxIcon.Exclamation);
                            cmb.SelectedIndex = -1;
                            cmb.Focus();
                            return;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Resets the per-load lists, the file names and the progress bar. It also removes every
        /// generated control, including a result TextBox from logBox.
        /// </summary>
        private void temizle()
        {
            fileName = filePath = string.Empty;
            veriTabaniAlan.Clear();
            excelAlan.Clear();
            progressBar1.Value = 0;
            progressBar1.Maximum = 1;
            panel1.Controls.Clear();
        }

        /// <summary>
        /// Shows the file dialog and stores the chosen name and path; yukle_excel treats an empty
        /// file name as no selection.
        /// </summary>
        private void dosyaSec()
        {            
            temizle();

            OpenFileDialog dialog = new OpenFileDialog();
            dialog.Filter = "Excel Fayılı|*.xlsx| Excel Fayılı|*.xls";
            dialog.FilterIndex = 1;
            dialog.RestoreDirectory = true;
            dialog.CheckFileExists = true;
            dialog.Title = "Excel faylını seçin";
            dialog.ShowDialog();
            fileName = dialog.SafeFileName;
            filePath = dialog.FileName;
            if (fileName is null) fileName = "";
        }

        /// <summary>
        /// Fills dt and excelAlan from the chosen file. With no file, an unreadable one or no data
        /// rows, excelAlan stays empty, so the combos that yukle builds afterwards have no items.
        /// </summary>
        private void yukle_excel()
        {
            dosyaSec();

            if (fileName == "")
            {
                msgBx("Xəta Baş Verdi!", "Excel fayılı seçilmiyib..", MessageBoxIcon.Exclamation);
            }
            else
            {
                try
                {
                    dt = ReadExcelFile(filePath);
                }
                catch (Exception ex)
                {
                    msgBx("Xəta Baş Verdi!", ex.Message, MessageBoxIcon.Error);
                    return;
                }
                // The file name is kept as the DataTable name for the log header written by
                // logSave.
                dt.TableName = fileName;
                if (dt.Rows.Count < 1)
                {
                    msgBx("Xəta Baş Verdi!", "Excel faylında ən azı 1 sətir olmalıdır!", MessageBoxIcon.Exclamation);
                }
                else
                {
                    // With HDR=YES the captions are the header cells, and they are added in column
                    // order to keep combo indices aligned with dt.
                    foreach (DataColumn dc in dt.Columns) excelAlan.Add(dc.Caption);
                }
            }
        }


        /// <summary>
        /// Builds the mapping area. vtGetir runs even when no sheet was loaded, so the field rows
        /// can still appear with empty combos. aktar later finds a row's partner control with
        /// Controls.Find by swapping the name prefix.
        /// </summary>
        private void yukle()
        {
            temizle();
            yukle_excel();
            vtGetir();
            if (veriTabaniAlan.Count < 1)
            {
                msgBx("Xəta Baş Verdi!", "Sahə verilənlər bazasında aşkarlana bilmədi!", MessageBoxIcon.Error);
            }
            else
            {
                int top = 0;
                for (int I = 0; I < veriTabaniAlan.Count; I++)
                {

                    //*** TextBox ***
                    TextBox txt = new TextBox();
                    txt.Name = string.Format("textBox{0}", I);
                    txt.Text = veriTabaniAlan[I];
                    txt.Top = top;
                    txt.Width = 100;
                    txt.Height = 20;
                    txt.ReadOnly = true;
                    txt.TabIndex = 0;
                    panel1.Controls.Add(txt);
                    //*** TextBox ***

                    ComboBox cmb = new ComboBox();
                    cmb.Name = string.Format("comboBox{0}", I);
                    cmb.Top = top;
                    cmb.Left = 150;
                    cmb.Width = 100;
                    cmb.Height = 20;
                    // Tab order follows the list of fields from top to bottom.
                    cmb.TabIndex = I;
                    for (int x = 0; x < excelAlan.Count; x++) cmb.Items.Add(excelAlan[x]);
                    cmb.AutoCompleteSource = AutoCompleteSource.ListItems;
                    // DropDownList allows only listed items, so SelectedIndex is always a column
                    // ordinal or -1.
                    cmb.DropDownStyle = ComboBoxStyle.DropDownList;
                    cmb.AutoCompleteMode = AutoCompleteMode.SuggestAppend;
                    cmb.KeyDown += new KeyEventHandler(comboBox_KeyDown);
                    cmb.Leave += new EventHandler(comboBox_Leave);
                    panel1.Controls.Add(cmb);

                    // Each row sits 30 pixels below the previous one (20 high plus a 10 gap), so
                    // row 3 is at top 90.
                    top = top + txt.Height + 10;
                }
            }
        }
        
        /// <summary>
        /// Chooses the table from the radio buttons and lists its columns, leaving out identity
        /// columns because the server fills them. Errors are only shown in a message box; yukle
        /// then reports an error if the list is empty.
        /// </summary>
        public void vtGetir()
        {
            try
            {
                SqlConnection vCon = new SqlConnection(con);
                vCon.Open();

                if (rbCari.Checked) tabloAd = "cariler"; else tabloAd = "mehsul";
                string sql = "select c.name  FROM sys.columns c INNER JOIN sys.tables t ON t.object_id = c.object_id AND t.name = '" + tabloAd + "' WHERE c.is_identity = 0 " ;
                // For the product table, eight known fields get the keys '0' to '7' and come first
                // in that order. Any other column gets the key '9' plus its name, so such columns
                // follow alphabetically; for example, kodu gets '7' and a column x gets '9x'.
                if (tabloAd == "mehsul") sql += " ORDER BY (CASE c.name WHEN 'mehsul' THEN '0' WHEN 'barkod' THEN '1' WHEN 'aqiymet' THEN '2' WHEN 'sqiymet' THEN '3' WHEN 'sqiymet2' THEN '4' WHEN 'idolcu' THEN '5' WHEN 'ilkinqaliq' THEN '6'  WHEN 'kodu' THEN '7' ELSE '9' + c.name END) "; else sql += " ORDER BY c.name";

                SqlCommand cmd = new SqlCommand(sql, vCon);

                veriTabaniAlan.Clear();

                SqlDataReader sqlReader = cmd.ExecuteReader();
                if (sqlReader.HasRows)
                {
                    while (sqlReader.Read())
                    {
                        // The query selects one column, so each row adds one name.
                        for (int I = 0; I < sqlReader.FieldCount; I++) veriTabaniAlan.Add(sqlReader[I].ToString());
                    }
                }
                sqlReader.Close();
                sqlReader.Dispose();
                cmd.Dispose();
                vCon.Close();
            }
            catch (Exception ex)
            {
                msgBx("Xəta Baş Verdi!", ex.Message, MessageBoxIcon.Error);
            }
        }
        

        /// <summary>
        /// Opens the workbook through the ACE OLE DB provider and fills a DataTable from the first
        /// worksheet found. HDR=YES takes the first row as column names, and IMEX=1 reads
        /// mixed-type columns as text.
        /// </summary>
        public DataTable ReadExcelFile(string path)
        {
            DataTable dt = new DataTable();
            string ExcelCon = @"Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" + path + ";" +
                            "Extended Properties='" + (path.EndsWith(".xls", StringComparison.OrdinalIgnoreCase) ? "Excel 8.0" : "Excel 12.0 Xml") + ";HDR=YES;IMEX=1;MAXSCANROWS=0'";
            using (OleDbConnection objConn = new OleDbConnection(ExcelCon))
            {
                objConn.Open();
                OleDbCommand objCmdSelect = new OleDbCommand();
                objCmdSelect.Connection = objConn;
                //*** SheetName get ***
                string SheetName = "";
                // The schema lists worksheets and named ranges; worksheet names end in $ ($' where
                // the name is quoted, as for a name with blanks), and the first such name in
                // schema order is kept.
                DataTable dbSchema = objConn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, null);
                foreach (DataRow dr in dbSchema.Rows)
                {
                    String name = dr["TABLE_NAME"].ToString();
                    if (SheetName == "" & (name.EndsWith("$") || name.EndsWith("$'"))) SheetName = name;
                }
                //*** SheetName get ***
                objCmdSelect.CommandText = "Select * from [" + SheetName + "]";
                objCmdSelect.Connection = objConn;
                using (OleDbDataAdapter objAdapter1 = new OleDbDataAdapter())
                {
                    objAdapter1.SelectCommand = objCmdSelect;
                    objAdapter1.Fill(dt);
                    return dt;
                }
            }
        }

        /// <summary>
        /// Checks the mapping, then inserts each sheet row with its own command and connection. A
        /// failing row is counted and logged while the remaining rows are still inserted, because
        /// no transaction spans the rows.
        /// </summary>
        private void aktar()
        {
            int Secildi = 0;
            int BasarySiz = 0;
            int Basary = 0;
            // Starts at 1 for the header row and is incremented before each data row, so the first
            // data row is reported as row 2, its row number in the sheet.
            int ExcelSatir = 1;
            string Log = string.Empty;
            // Set when the mehsul, barkod or cariad field has a column mapped.
            Boolean mehsulSecildi = false, barkodSecildi = false, cariadSecildi = false;

            string SQLSChema, SQLValues;
            SQLSChema = SQLValues = string.Empty;


            if (dt.Rows.Count < 0)
            {
                msgBx("Xəta Baş Verdi!", "Exceldən import üçün minimum 1 Excel sətiri olmalıdır!", MessageBoxIcon.Error);
            }
            else
            {
                progressBar1.Value = 0;
                // Only successful inserts advance the bar, so it stops short of the end when rows
                // fail.
                progressBar1.Maximum = dt.Rows.Count;
                //--------------------------------------------------------------------------------------
                // Check Secim for mehsul
                foreach (Control c in panel1.Controls)
                {
                    if (c is TextBox && c.Name.StartsWith("textBox"))
                    {
                        TextBox t = c as TextBox;
                        // The partner combo is found by renaming the prefix, for example textBox4
                        // to comboBox4.
                        ComboBox m = (ComboBox)panel1.Controls.Find(t.Name.Replace("textBox", "comboBox"), true)[0];
                        if (m.SelectedIndex > -1)
                        {
                            // Product loads need mehsul and barkod mapped, and customer loads need
                            // cariad; the checks below report the first one missing.
                            if (rbMehsul.Checked && t.Text == "mehsul") mehsulSecildi = true; else if (rbMehsul.Checked && t.Text == "barkod") barkodSecildi = true; else if (rbCari.Checked && t.Text == "cariad") cariadSecildi = true;
                        }
                    }
                    else if (c is ComboBox)
                    {
                        ComboBox m = c as ComboBox;
                        // Counts the mapped combos for the check that at least one is mapped; the
                        // same variable is reused below as the per-row parameter counter.
                        if (m.SelectedIndex > -1) Secildi = Secildi + 1;
                    }
                }
                //--------------------------------------------------------------------------------------
                if (rbMehsul.Checked && !mehsulSecildi)
                {
                    msgBx("Xəta Baş Verdi!", "Yükləmək üçün MƏHSUL sütünü seçməlisiniz !", MessageBoxIcon.Error);
                }
                else if (rbMehsul.Checked && !barkodSecildi)  
                {
                    msgBx("Xəta Baş Verdi!", "Yükləmək üçün BARKOD sütünü seçməlisiniz !", MessageBoxIcon.Error);
                }
                else if (rbCari.Checked && !cariadSecildi)
                {
                    msgBx("Xəta Baş Verdi!", "Yükləmək üçün CARIAD sütünü seçməlisiniz !", MessageBoxIcon.Error);
                }
                else if (Secildi < 1)
                {
                    msgBx("Xəta Baş Verdi!", "Yükləmək üçün ən az 1 sütün seçməlisiniz !", MessageBoxIcon.Error);
                }
                else
                {
                    foreach (DataRow dr in dt.Rows)
                    {
                        Secildi = 0;
                        ExcelSatir++;
                        SQLSChema = "INSERT INTO " + tabloAd + " (";
                        SQLValues = "VALUES (";
                        List<SqlParameter> Parametreler = new List<SqlParameter>();
                        foreach (Control c in panel1.Controls)
                        {
                            if (c is ComboBox)
                            {
                                ComboBox m = c as ComboBox;
                                if (m.SelectedIndex > -1)
                                {
                                    // Field names and placeholders are appended in panel order
                                    // with one counter, so the n-th listed field gets @pn; mapping
                                    // mehsul and barkod gives INSERT INTO mehsul (mehsul, barkod)
                                    // VALUES (@p0, @p1).
                                    if (Secildi > 0) { SQLSChema += ", "; SQLValues += ", "; }
                                    TextBox t = (TextBox)panel1.Controls.Find(m.Name.Replace("comboBox", "textBox"), true)[0];
                                    SQLSChema += t.Text;
                                    // The combo index is the DataTable column ordinal, because the
                                    // items were added in dt.Columns order.
                                    int dri = m.SelectedIndex;
                                    SQLValues += string.Format("@p{0}", Secildi);
                                    // Cell values go in as parameters rather than as SQL text; an
                                    // empty cell arrives as DBNull and is sent as NULL.
                                    Parametreler.Add(new SqlParameter(string.Format("@p{0}", Secildi), dr[dri]));
                                    Secildi = Secildi + 1;
                                }
                            }
                        }
                        SQLSChema += ")";
                        SQLValues += ")";
                        Boolean satirHatali = false;
                        try
                        {
                            using (SqlConnection vCon = new SqlConnection(con))
                            {
                                vCon.Open();
                                using (SqlCommand cmd = new SqlCommand(SQLSChema + " " + SQLValues, vCon))
                                {
                                    cmd.Parameters.AddRange(Parametreler.ToArray());
                                    cmd.ExecuteNonQuery();
                                }
                            }
                            progressBar1.Value = progressBar1.Value + 1;
                        }
                        catch (Exception ex)
                        {
                            BasarySiz = BasarySiz + 1;
                            satirHatali = true;
                            // Each failure adds one line with the sheet row number, formatted with
                            // group separators (for example 1,234), and the server's message.
                            Log += string.Format("{0:#,##0}. sətirdə: {1}\n", ExcelSatir, ex.Message);
                        }
                        // satirHatali is set only in the catch block, so it marks a failed row.
                        if (!satirHatali) Basary = Basary + 1;
                    }

                    // Clears the mapping controls, so another transfer needs a fresh load.
                    temizle();
                    string Sonuc;
                    SQLValues = SQLSChema = Sonuc = string.Empty;
                    // The summary lists the failure count and the per-row errors first, then the
                    // success count.
                    if (BasarySiz > 0) Sonuc = Sonuc + string.Format("Yükləmə zamanı {0} sətir yüklənmədi !\n",BasarySiz) + Log;
                    if (Basary > 0) Sonuc += string.Format("{0} sətir yükləndi Lütfən programı retart edin.", Basary);
                    if (chLog.Checked) logSave("log.txt", Sonuc);
                    logBox(Sonuc);
                    msgBx("Yükləmə Bitdi", Sonuc, MessageBoxIcon.Information);
                }
            }
        }

        /// <summary>
        /// Shows the summary in a read-only multiline TextBox at x 390 inside panel1, anchored so
        /// it resizes with the panel. The \n separators are replaced because the TextBox breaks
        /// lines only on Environment.NewLine.
        /// </summary>
        private void logBox(string logMessage)
        {
            TextBox txLog = new TextBox();
            txLog.Location = new Point(390, 2);
            txLog.Size = new Size(panel1.Width - 394, panel1.Height - 4);
            txLog.Multiline = true;
            txLog.Text = logMessage.Replace("\n", Environment.NewLine);
            txLog.Name = "txLog";
            txLog.ReadOnly = true;
            txLog.TabIndex = 0;
            txLog.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            panel1.Controls.Add(txLog);
        }

        /// <summary>
        /// Appends to the named file in the configuration directory as UTF-8, creating it if
        /// needed: a timestamp, the table, the source file name, the message and two blank lines
        /// between entries. Any error is shown in a message box instead of being thrown.
        /// </summary>
        private void logSave(string logFileName, string logMessage)
        {
            try
            {
                StreamWriter sw = new StreamWriter(configDirectory + @"\" + logFileName, true, Encoding.UTF8);
                sw.WriteLine(string.Format("{0:dd.MM.yyyy HH:mm:ss}", DateTime.Now));
                sw.WriteLine(string.Format("Tablo: {0}", tabloAd));
                sw.WriteLine(string.Format("Dosya: {0}", dt.TableName));
                sw.WriteLine(logMessage);
                sw.WriteLine("");
                sw.WriteLine("");
                sw.Close();
                sw.Dispose();
            }
            catch (Exception ex)
            {
                msgBx("Günlük faylında Xəta baş verdi!", ex.Message, MessageBoxIcon.Error);
            }
        }

        /// <summary>
        /// Takes the caption first, while MessageBox.Show takes the text first.
        /// </summary>
        private void msgBx(string msgCaption, string msgDetail, MessageBoxIcon msgIcon)
        {
            MessageBox.Show(msgDetail, msgCaption, MessageBoxButtons.OK, msgIcon);
        }

        /// <summary>
        /// Needs both the configuration directory and the configuration file, and closes the form
        /// if either is missing. The whole first line of the file becomes the connection string; an
        /// empty file makes First throw.
        /// </summary>
        private void Form1_Load(object sender, EventArgs e)
        {
            if (!Directory.Exists(configDirectory))
            {
                msgBx("Xəta Baş Verdi!", @"C:\Miterodb qovluq tapılmadı!", MessageBoxIcon.Error);
                this.Close();
                return;
            }
            else if (!File.Exists(configFile))
            {
                msgBx("Xəta Baş Verdi!", "C:\\Miterodb\\miterodata.txt fayl tapılmadı!\nkonfiqurasiya faylı olmadan işləməyəcək!",
                    MessageBoxIcon.Error);
                this.Close();
                return;
            }
            con = File.ReadLines(configFile).First();
            //***showing form1 to maximize size or fill the screen if resulation small***
            this.FormBorderStyle = FormBorderStyle.None;
            this.WindowState = FormWindowState.Maximized;
            this.FormBorderStyle = FormBorderStyle.Sizable;
            //***showing form1 to maximize size or fill the screen if resulation small***
        }

        private void btYukle_Click(object sender, EventArgs e)
        {
            yukle();
        }

        private void btAktar_Click(object sender, EventArgs e)
        {
            aktar();
        }

        #region Component Designer generated code

        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.btYukle = new System.Windows.Forms.Button();
            this.panel1 = new System.Windows.Forms.Panel();
            this.btAktar = new System.Windows.Forms.Button();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.rbCari = new System.Windows.Forms.RadioButton();
            this.rbMehsul = new System.Windows.Forms.RadioButton();
            this.progressBar1 = new System.Windows.Forms.ProgressBar();
            this.label1 = new System.Windows.Forms.Label();
            this.panel2 = new System.Windows.Forms.Panel();
            this.chLog = new System.Windows.Forms.CheckBox();
            this.panel1.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.panel2.SuspendLayout();
            this.SuspendLayout();
            // 
            // btYukle
            // 
            this.btYukle.Location = new System.Drawing.Point(11, 9);
            this.btYukle.Margin = new System.Windows.Forms.Padding(4);
            this.btYukle.Name = "btYukle";
            this.btYukle.Size = new System.Drawing.Size(147, 74);
            this.btYukle.TabIndex = 0;
            this.btYukle.Text = "Excel Fayldan Yüklə";
            this.btYukle.UseVisualStyleBackColor = true;
            this.btYukle.Click += new System.EventHandler(this.btYukle_Click);
            // 
            // panel1
            // 
            this.panel1.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.panel1.AutoScroll = true;
            this.panel1.Location = new System.Drawing.Point(5, 112);
            this.panel1.Margin = new System.Windows.Forms.Padding(4);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(844, 153);
            this.panel1.TabIndex = 2;
            // 
            // btAktar
            // 
            this.btAktar.Location = new System.Drawing.Point(307, 11);
            this.btAktar.Margin = new System.Windows.Forms.Padding(4);
            this.btAktar.Name = "btAktar";
            this.btAktar.Size = new System.Drawing.Size(112, 74);
            this.btAktar.TabIndex = 3;
            this.btAktar.Text = "Yükləməyə Başla";
            this.btAktar.UseVisualStyleBackColor = true;
            this.btAktar.Click += new System.EventHandler(this.btAktar_Click);
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.rbCari);
            this.groupBox1.Controls.Add(this.rbMehsul);
            this.groupBox1.Location = new System.Drawing.Point(165, 9);
            this.groupBox1.Margin = new System.Windows.Forms.Padding(4);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Padding = new System.Windows.Forms.Padding(4);
            this.groupBox1.Size = new System.Drawing.Size(133, 76);
            this.groupBox1.TabIndex = 4;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Cədvəl Seç";
            // 
            // rbCari
            // 
            this.rbCari.AutoSize = true;
            this.rbCari.Location = new System.Drawing.Point(24, 48);
            this.rbCari.Margin = new System.Windows.Forms.Padding(4);
            this.rbCari.Name = "rbCari";
            this.rbCari.Size = new System.Drawing.Size(65, 20);
            this.rbCari.TabIndex = 1;
            this.rbCari.Text = "Carilər";
            this.rbCari.UseVisualStyleBackColor = true;
            // 
            // rbMehsul
            // 
            this.rbMehsul.AutoSize = true;
            this.rbMehsul.Checked = true;
            this.rbMehsul.Location = new System.Drawing.Point(24, 23);
            this.rbMehsul.Margin = new System.Windows.Forms.Padding(4);
            this.rbMehsul.Name = "rbMehsul";
            this.rbMehsul.Size = new System.Drawing.Size(84, 20);
            this.rbMehsul.TabIndex = 0;
            this.rbMehsul.TabStop = true;
            this.rbMehsul.Text = "Məhsullar";
            this.rbMehsul.UseVisualStyleBackColor = true;
            // 
            // progressBar1
            // 
            this.progressBar1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.progressBar1.Location = new System.Drawing.Point(5, 277);
            this.progressBar1.Margin = new System.Windows.Forms.Padding(4);
            this.progressBar1.Name = "progressBar1";
            this.progressBar1.Size = new System.Drawing.Size(844, 28);
            this.progressBar1.TabIndex = 5;
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.ForeColor = System.Drawing.Color.Red;
            this.label1.Location = new System.Drawing.Point(427, 11);
            this.label1.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(390, 16);
            this.label1.TabIndex = 6;
            this.label1.Text = "İmport edəcəyiniz excel fayılında sütün başlıqları mütləq olmalıdır";
            // 
            // panel2
            // 
            this.panel2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.panel2.Controls.Add(this.chLog);
            this.panel2.Controls.Add(this.btYukle);
            this.panel2.Controls.Add(this.label1);
            this.panel2.Controls.Add(this.groupBox1);
            this.panel2.Controls.Add(this.btAktar);
            this.panel2.Location = new System.Drawing.Point(5, 9);
            this.panel2.Margin = new System.Windows.Forms.Padding(4);
            this.panel2.Name = "panel2";
            this.panel2.Size = new System.Drawing.Size(844, 96);
            this.panel2.TabIndex = 7;
            // 
            // chLog
            // 
            this.chLog.AutoSize = true;
            this.chLog.Checked = true;
            this.chLog.CheckState = System.Windows.Forms.CheckState.Checked;
            this.chLog.Location = new System.Drawing.Point(431, 57);
            this.chLog.Margin = new System.Windows.Forms.Padding(4);
            this.chLog.Name = "chLog";
            this.chLog.Size = new System.Drawing.Size(242, 20);
            this.chLog.TabIndex = 7;
            this.chLog.Text = "əməliyyat nəticəsini log faylına yazın";
            this.chLog.UseVisualStyleBackColor = true;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(848, 320);
            this.Controls.Add(this.panel2);
            this.Controls.Add(this.progressBar1);
            this.Controls.Add(this.panel1);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(162)));
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Margin = new System.Windows.Forms.Padding(4);
            this.Name = "Form1";
            this.Text = "Excel Fayldan Yüklə";
            this.Load += new System.EventHandler(this.Form1_Load);
            this.panel1.ResumeLayout(false);
            this.panel1.PerformLayout();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.panel2.ResumeLayout(false);
            this.panel2.PerformLayout();
            this.ResumeLayout(false);

        }

        #endregion
    }
}
