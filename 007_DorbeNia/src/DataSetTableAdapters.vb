' Each adapter subclasses TypedTableAdapter, passing its default select text or a stored procedure
' name. Some also pass a writeTable, and one passes a keyColumn. Fill overloads and FillBy methods
' run FillWith with their own SQL, command type and Param values, while the delete methods run
' Execute with a parameterised statement. The two CarisiyahiTableAdapter classes share the account
' query held in CarisiyahiQuery.
Imports System.Data.SqlClient

' Table adapters of typed DataSets whose designer files hold the DataTable but not its adapter.
' Each names its select (the same shape as its DataTable) and the queries its callers use.

Namespace SETETIKETTableAdapters
    Partial Public Class MehsulaxtarTableAdapter
        Inherits TypedTableAdapter(Of SETETIKET.MehsulaxtarDataTable)
        Public Sub New()
            ' Only active products (aktiv = 1) are selected. The LEFT joins keep a product whose
            ' unit, category, group or supplier has no match, with that name column null.
            MyBase.New("SELECT mehsul.id, mehsul.mehsul, mehsul.idqrub, mehsul.idkateqoriya, mehsul.kod, mehsul.barkod, mehsul.ref, mehsul.aqiymet, mehsul.sqiymet, mehsul.perakendeqiymet, mehsul.edv, mehsul.marka, mehsul.model, mehsul.idolcu, mehsulolcu.olcu, mehsulkateqroiya.kateqoriyad, mehsulqrub.qrubad, mehsul.idtedaukcu, cariler.cariad FROM mehsul LEFT OUTER JOIN mehsulolcu ON mehsul.idolcu = mehsulolcu.id LEFT OUTER JOIN mehsulkateqroiya ON mehsul.idkateqoriya = mehsulkateqroiya.id LEFT OUTER JOIN mehsulqrub ON mehsul.idqrub = mehsulqrub.id LEFT OUTER JOIN cariler ON mehsul.idtedaukcu = cariler.id WHERE (mehsul.aktiv = 1)")
        End Sub
    End Class
End Namespace

Namespace Set_HesabatTableAdapters
    Partial Public Class TbalisTableAdapter
        Inherits TypedTableAdapter(Of Set_Hesabat.TbalisDataTable)
        ''' <summary>
        ''' The conditional SUMs return purchases (type 1) and purchase returns (type 2) as one row.
        ''' COALESCE turns a range with no matching invoices into 0 instead of NULL. Both date
        ''' bounds are inclusive.
        ''' </summary>
        Private Const SelectText As String = "SELECT COALESCE(SUM(CASE WHEN idqaimetip = 1 THEN yekunmebleg END), 0) AS toplam_alis, COALESCE(SUM(CASE WHEN idqaimetip = 2 THEN yekunmebleg END), 0) AS alis_qaytarma FROM Qaimeler WHERE (tarix1 >= @Param1) AND (tarix1 <= @Param2)"
        Public Sub New()
            MyBase.New(SelectText)
        End Sub
        ''' <summary>
        ''' Overloads replaces the base Fill with one that requires both bounds and binds them by
        ''' name.
        ''' </summary>
        Public Overloads Function Fill(dataTable As Set_Hesabat.TbalisDataTable, Param1 As Date, Param2 As Date) As Integer
            Return FillWith(dataTable, SelectText, CommandType.Text, Param("@Param1", Param1), Param("@Param2", Param2))
        End Function
    End Class

    ''' <summary>Stock left at the given date, valued at purchase, sale and wholesale price.</summary>
    Partial Public Class TbmalqaliqTableAdapter
        Inherits TypedTableAdapter(Of Set_Hesabat.TbmalqaliqDataTable)
        Private Const SelectText As String = "SELECT COALESCE(SUM(q.qaliq * m.aqiymet), 0) AS ToplamAlis, COALESCE(SUM(q.qaliq * m.sqiymet), 0) AS ToplamSatis, COALESCE(SUM(q.qaliq * m.sqiymet2), 0) AS ToplamToplan FROM mehsul AS m INNER JOIN (SELECT idmal, SUM(COALESCE(giren, 0) - COALESCE(cixan, 0)) AS qaliq FROM malhereket WHERE (tarix1 <= @Param1) GROUP BY idmal) AS q ON q.idmal = m.id"
        Public Sub New()
            MyBase.New(SelectText)
        End Sub
        Public Overloads Function Fill(dataTable As Set_Hesabat.TbmalqaliqDataTable, Param1 As Date) As Integer
            Return FillWith(dataTable, SelectText, CommandType.Text, Param("@Param1", Param1))
        End Function
    End Class
End Namespace

Namespace UmumicarihesabatTableAdapters
    Partial Public Class cari_umumi_hesabat_pprocedurTableAdapter
        Inherits TypedTableAdapter(Of Umumicarihesabat.cari_umumi_hesabat_pprocedurDataTable)
        Public Sub New()
            ' The procedure name doubles as command text, and StoredProcedure makes it run by
            ' name.
            MyBase.New("dbo.cari_umumi_hesabat_pprocedur", CommandType.StoredProcedure)
        End Sub
        Public Overloads Function Fill(dataTable As Umumicarihesabat.cari_umumi_hesabat_pprocedurDataTable, BasTarix As Date?, SonTarix As Date?) As Integer
            ' The parameter names must match the procedure's @BasTarix and @SonTarix.
            Return FillWith(dataTable, "dbo.cari_umumi_hesabat_pprocedur", CommandType.StoredProcedure, Param("@BasTarix", BasTarix), Param("@SonTarix", SonTarix))
        End Function
    End Class
End Namespace

Namespace set_satisraporTableAdapters
    Partial Public Class CarisiyahiTableAdapter
        Inherits TypedTableAdapter(Of set_satisrapor.CarisiyahiDataTable)
        Public Sub New()
            MyBase.New(CarisiyahiQuery.SelectText)
        End Sub
        Public Overloads Function Fill(dataTable As set_satisrapor.CarisiyahiDataTable, id As Integer) As Integer
            ' The shared text ends in HAVING (cariler.id > 1), so the appended AND joins that
            ' HAVING condition. A call with id 1, or any id of 1 or less, therefore fills nothing.
            Return FillWith(dataTable, CarisiyahiQuery.SelectText & " AND (cariler.id = @id)", CommandType.Text, Param("@id", id))
        End Function
    End Class
End Namespace

Namespace setambarqaliqTableAdapters
    Partial Public Class usp_MehsulQaliq_ListeleTableAdapter
        Inherits TypedTableAdapter(Of setambarqaliq.usp_MehsulQaliq_ListeleDataTable)
        Public Sub New()
            MyBase.New("dbo.usp_MehsulQaliq_Listele", CommandType.StoredProcedure)
        End Sub
        Public Overloads Function Fill(dataTable As setambarqaliq.usp_MehsulQaliq_ListeleDataTable, BasTarix As Date?, SonTarix As Date?, IdKateqoriya As Integer?, IdQrup As Integer?, IdTedaukcu As Integer?) As Integer
            ' Five named parameters are passed to the procedure; the nullable category, group and
            ' supplier ids are passed through as given.
            Return FillWith(dataTable, "dbo.usp_MehsulQaliq_Listele", CommandType.StoredProcedure, Param("@BasTarix", BasTarix), Param("@SonTarix", SonTarix), Param("@IdKateqoriya", IdKateqoriya), Param("@IdQrup", IdQrup), Param("@IdTedaukcu", IdTedaukcu))
        End Function
    End Class
End Namespace

Namespace setcarilerTableAdapters
    Partial Public Class CarisiyahiTableAdapter
        Inherits TypedTableAdapter(Of setcariler.CarisiyahiDataTable)
        Public Sub New()
            MyBase.New(CarisiyahiQuery.SelectText)
        End Sub
        Public Function DeleteQuery(id As Integer) As Integer
            ' Removes one account row directly by id, without going through the filled DataTable.
            Return Execute("DELETE FROM cariler WHERE (id = @id)", Param("@id", id))
        End Function
    End Class

    Partial Public Class hereketlerTableAdapter
        Inherits TypedTableAdapter(Of setcariler.hereketlerDataTable)
        Public Sub New()
            ' Only id and idcari are loaded. FillBy narrows this to the movements of a single
            ' account.
            MyBase.New("SELECT id, idcari FROM hereketler", writeTable:="hereketler")
        End Sub
        Public Function FillBy(dataTable As setcariler.hereketlerDataTable, idcari As Integer) As Integer
            Return FillWith(dataTable, "SELECT id, idcari FROM hereketler WHERE (idcari = @idcari)", CommandType.Text, Param("@idcari", idcari))
        End Function
    End Class
End Namespace

Namespace setistifadecilerTableAdapters
    Partial Public Class SilinmeparolTableAdapter
        Inherits TypedTableAdapter(Of setistifadeciler.SilinmeparolDataTable)
        Public Sub New()
            ' Delete by id runs a direct statement rather than Update on the table.
            MyBase.New("SELECT id, silparol FROM Silinmeparol", writeTable:="Silinmeparol")
        End Sub
        Public Function DeleteQuery(id As Integer) As Integer
            Return Execute("DELETE FROM Silinmeparol WHERE (id = @id)", Param("@id", id))
        End Function
    End Class
End Namespace

Namespace setkassaimtinaTableAdapters
    ''' <summary>Cancelled till lines (view apkimtinaekran) in a date range, end exclusive.</summary>
    Partial Public Class imtinacedvelTableAdapter
        Inherits TypedTableAdapter(Of setkassaimtina.imtinacedvelDataTable)
        Public Sub New()
            MyBase.New("SELECT kassaad, idkassasilinme, silinme, qeydler, qiymet, mehsul, barkod, tarix1, tarix2, saat, id, idmal, istifadeci, edv FROM apkimtinaekran")
        End Sub
        Public Function FillBy(dataTable As setkassaimtina.imtinacedvelDataTable, Param1 As Date, Param2 As Date) As Integer
            ' The end bound is exclusive (tarix1 < @Param2), so covering a single day takes that
            ' day and the next. Rows come newest first by saat.
            Return FillWith(dataTable, "SELECT kassaad, idkassasilinme, silinme, qeydler, qiymet, mehsul, barkod, tarix1, tarix2, saat, id, idmal, istifadeci, edv FROM apkimtinaekran WHERE (tarix1 >= @Param1) AND (tarix1 < @Param2) ORDER BY saat DESC", CommandType.Text, Param("@Param1", Param1), Param("@Param2", Param2))
        End Function
    End Class
End Namespace

Namespace setmehsulTableAdapters
    Partial Public Class BarkodlarTableAdapter
        Inherits TypedTableAdapter(Of setmehsul.BarkodlarDataTable)
        Public Sub New()
            ' Only this adapter names its key column explicitly, as barkodid.
            MyBase.New("SELECT barkodid, barkodean13, barkodean8 FROM Barkodlar", writeTable:="Barkodlar", keyColumn:="barkodid")
        End Sub
    End Class

    Partial Public Class malhereketTableAdapter
        Inherits TypedTableAdapter(Of setmehsul.malhereketDataTable)
        Public Sub New()
            MyBase.New("SELECT id, idmal FROM malhereket")
        End Sub
        Public Function FillBy(dataTable As setmehsul.malhereketDataTable, idmal As Integer) As Integer
            Return FillWith(dataTable, "SELECT id, idmal FROM malhereket WHERE (idmal = @idmal)", CommandType.Text, Param("@idmal", idmal))
        End Function
        Public Function birmehsulhereketinisil(idmal As Integer) As Integer
            ' Deletes every movement row of one product in a single statement.
            Return Execute("DELETE FROM malhereket WHERE (idmal = @idmal)", Param("@idmal", idmal))
        End Function
    End Class

    Partial Public Class mehsulkateqroiyaTableAdapter
        Inherits TypedTableAdapter(Of setmehsul.mehsulkateqroiyaDataTable)
        Public Sub New()
            MyBase.New("SELECT id, kateqoriyad FROM mehsulkateqroiya", writeTable:="mehsulkateqroiya")
        End Sub
        Public Function DeleteQuery(id As Integer) As Integer
            ' Like the group delete below, this removes the row by id directly, without using the
            ' DataTable.
            Return Execute("DELETE FROM mehsulkateqroiya WHERE (id = @id)", Param("@id", id))
        End Function
    End Class

    Partial Public Class mehsulolcuTableAdapter
        Inherits TypedTableAdapter(Of setmehsul.mehsulolcuDataTable)
        Public Sub New()
            MyBase.New("SELECT id, olcu FROM mehsulolcu", writeTable:="mehsulolcu")
        End Sub
    End Class

    Partial Public Class mehsulqrubTableAdapter
        Inherits TypedTableAdapter(Of setmehsul.mehsulqrubDataTable)
        Public Sub New()
            MyBase.New("SELECT id, qrubad FROM mehsulqrub", writeTable:="mehsulqrub")
        End Sub
        Public Function DeleteQuery(id As Integer) As Integer
            Return Execute("DELETE FROM mehsulqrub WHERE (id = @id)", Param("@id", id))
        End Function
    End Class
End Namespace

Namespace setodemelerTableAdapters
    Partial Public Class odemetiplerTableAdapter
        Inherits TypedTableAdapter(Of setodemeler.odemetiplerDataTable)
        Public Sub New()
            MyBase.New("SELECT id, odemetip FROM odemetipler", writeTable:="odemetipler")
        End Sub
    End Class
End Namespace

Namespace setsatis_raporlarTableAdapters
    Partial Public Class Anbarqaliq2TableAdapter
        Inherits TypedTableAdapter(Of setsatis_raporlar.Anbarqaliq2DataTable)
        Public Sub New()
            ' Computes the balance over all movements with no date bound and no aktiv filter, so
            ' inactive products appear too. The LEFT JOIN keeps products that have no movement,
            ' and COALESCE gives them a qaliq of 0. Every non-aggregated column has to be listed
            ' in GROUP BY.
            MyBase.New("SELECT mehsul.id, mehsul.mehsul, COALESCE(SUM(malhereket.giren), 0) - COALESCE(SUM(malhereket.cixan), 0) AS qaliq, mehsul.idqrub, mehsul.idkateqoriya, mehsul.kod, mehsul.barkod, mehsul.ref, mehsul.aqiymet, mehsul.sqiymet, mehsul.plu, mehsul.edv, mehsul.marka, mehsul.model, mehsul.idolcu, mehsulolcu.olcu, mehsulkateqroiya.kateqoriyad, mehsulqrub.qrubad, mehsul.idtedaukcu, cariler.cariad, mehsul.aktiv, mehsul.sqiymet2 FROM mehsul LEFT OUTER JOIN malhereket ON malhereket.idmal = mehsul.id LEFT OUTER JOIN mehsulolcu ON mehsul.idolcu = mehsulolcu.id LEFT OUTER JOIN mehsulkateqroiya ON mehsul.idkateqoriya = mehsulkateqroiya.id LEFT OUTER JOIN mehsulqrub ON mehsul.idqrub = mehsulqrub.id LEFT OUTER JOIN cariler ON mehsul.idtedaukcu = cariler.id GROUP BY mehsul.id, mehsul.mehsul, mehsul.idqrub, mehsul.idkateqoriya, mehsul.kod, mehsul.barkod, mehsul.ref, mehsul.aqiymet, mehsul.sqiymet, mehsul.plu, mehsul.edv, mehsul.marka, mehsul.model, mehsul.idolcu, mehsulolcu.olcu, mehsulkateqroiya.kateqoriyad, mehsulqrub.qrubad, mehsul.idtedaukcu, cariler.cariad, mehsul.aktiv, mehsul.sqiymet2")
        End Sub
    End Class

    ''' <summary>Net quantity and amount sold per product in a date range (satilantoplamliprocedur).</summary>
    Partial Public Class SatilanmehsulsaytoplamesasTableAdapter
        Inherits TypedTableAdapter(Of setsatis_raporlar.SatilanmehsulsaytoplamesasDataTable)
        Public Sub New()
            MyBase.New("dbo.satilantoplamliprocedur", CommandType.StoredProcedure)
        End Sub
        Public Overloads Function Fill(dataTable As setsatis_raporlar.SatilanmehsulsaytoplamesasDataTable, baslangicTarix As Object, bitisTarix As Object) As Integer
            ' Dates are taken as Object and bound under the procedure's @baslangicTarix and
            ' @bitisTarix names.
            Return FillWith(dataTable, "dbo.satilantoplamliprocedur", CommandType.StoredProcedure, Param("@baslangicTarix", baslangicTarix), Param("@bitisTarix", bitisTarix))
        End Function
    End Class
End Namespace

''' <summary>
''' The account list with each account's balance (bought minus paid) and its previous debt.
''' </summary>
Friend Module CarisiyahiQuery
    ''' <summary>
    ''' The qaliq column is mexaric minus medaxil over the account's hereketler, so 100 and 40 give
    ''' 60, and an account without movements gets 0. The evvelkiborc column is returned separately
    ''' and is not added in. HAVING drops every account with an id of 1 or less.
    ''' </summary>
    Public Const SelectText As String = "SELECT cariler.id, cariler.idqrub, cariler.kodu, cariler.cariad, cariler.adsoyad, cariler.firma, cariler.tel1, cariler.tel2, cariler.email1, cariler.email2, cariler.unvan, cariler.qeydler, COALESCE (SUM(hereketler.mexaric), 0) - COALESCE (SUM(hereketler.medaxil), 0) AS qaliq, cariqrublar.qrubad, cariler.evvelkiborc FROM cariler LEFT OUTER JOIN cariqrublar ON cariler.idqrub = cariqrublar.id LEFT OUTER JOIN hereketler ON cariler.id = hereketler.idcari GROUP BY cariler.id, cariler.idqrub, cariler.kodu, cariler.cariad, cariler.adsoyad, cariler.firma, cariler.tel1, cariler.tel2, cariler.email1, cariler.email2, cariler.unvan, cariler.qeydler, cariqrublar.qrubad, cariler.evvelkiborc HAVING (cariler.id > 1)"
End Module
