Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DorbeNia

''' <summary>
''' The switch of database (double-click on "Şöbə :" → DbDeyisdir): the program writes the
''' chosen connection and restarts itself (Application.Exit), so test.sh runs this class in a
''' process of its own.
''' </summary>
Public Class SwitchDatabaseTests
    Implements IClassFixture(Of JobsDatabase)

    Public Sub New(db As JobsDatabase)
    End Sub

    ''' <summary>Of the saved connections one naming a missing database is refused and removed from the list; the other database is written to the connection file and the program restarts.</summary>
    <Fact>
    Public Sub Switching_database_writes_the_chosen_connection_and_restarts_after_refusing_a_missing_one()
        Dim other = StartDatabase.Name & "_sobe"
        If IsDBNull(JobsDatabase.Scalar("SELECT DB_ID(@p0)", other)) Then JobsDatabase.Scalar("CREATE DATABASE " & other)
        Dim catalog = Function(name As String) New SqlConnectionStringBuilder(StartDatabase.ConnectionString()) With {.InitialCatalog = name}.ConnectionString
        Dim list = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DbConnections.json")
        File.WriteAllText(list, Newtonsoft.Json.JsonConvert.SerializeObject(
            {New DbDeyisdir.DbConnectionItem With {.ConnName = "Əsas", .ConnString = StartDatabase.ConnectionString()},
             New DbDeyisdir.DbConnectionItem With {.ConnName = "Yoxdur", .ConnString = catalog(StartDatabase.Name & "_yoxdur")},
             New DbDeyisdir.DbConnectionItem With {.ConnName = "Şöbə", .ConnString = catalog(other)}}))

        FormDriver.Said.Clear()
        ' The status bar's "Şöbə :" label as the user double-clicks it.
        Dim label = CType(Field(DorbeNia.My.MyProject.Forms.Esasform.BarStaticItem2, "_views"), IList)(0)
        FormDriver.WhileShown(Of DbDeyisdir)(
            Sub() label.GetType().GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(label, {EventArgs.Empty}),
            Sub(f)
                Dim grid = CType(Field(f, "DataGridView1"), DataGridView)
                Dim choose = Sub(row As Integer)
                                 grid.CurrentCell = grid.Rows(row).Cells("Name")
                                 CObj(Field(f, "SimpleButton1")).PerformClick()
                                 MainMenuData.Until(Function() CObj(Field(f, "SimpleButton1")).Enabled)
                             End Sub
                choose(1)
                Assert.True(f.Visible)
                CObj(Field(f, "SimpleButton2")).PerformClick()
                choose(grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CStr(r.Cells("Name").Value) = "Şöbə").Index)
            End Sub)

        Try
            Assert.Contains(FormDriver.Said, Function(s) s.StartsWith("Xəta"))
            Assert.DoesNotContain("Yoxdur", DbConnectionStore.ReadDbConnectionsJson(list))
            ' The file names the chosen database for the restarted program; this one keeps its first connection.
            Assert.Equal(other, New SqlConnectionStringBuilder(DbConnectionStore.ReadConfiguredConnectionString(Path.GetFullPath("C:\Miterodb\miterodata.txt"))).InitialCatalog)
            Assert.Throws(Of DatabaseConnectionException)(Function() DbConnectionStore.ReadConnectionString())
            Assert.True(RestartHelper.Restarting)
        Finally
            StartDatabase.WriteConnectionFile()
            File.Delete(list)
        End Try
    End Sub
End Class
