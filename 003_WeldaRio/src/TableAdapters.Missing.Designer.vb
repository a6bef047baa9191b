Option Strict Off
Option Explicit On

' Table adapters the designers and forms of this program name whose generated code is missing,
' written from their callers: one query each over SqlTableAdapterBase, the values as parameters.

Namespace setgirisTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class istifadecilerTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("istifadeciler", "SELECT id, istifadeci, parol, adsoyad, qeydtarix, aktiv, pinkod, idambar, idkassa FROM dbo.istifadeciler")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As setgiris.istifadecilerDataTable) As Integer
            Return FillAll(dataTable)
        End Function

        Public Overridable Function FillBy(ByVal dataTable As setgiris.istifadecilerDataTable, ByVal pinkod As String) As Integer
            Return FillWith(dataTable, "SELECT id, istifadeci, parol, adsoyad, qeydtarix, aktiv, pinkod, idambar, idkassa FROM dbo.istifadeciler WHERE pinkod = @pinkod", Value("@pinkod", pinkod))
        End Function

    End Class
End Namespace

Namespace setgirisTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class sirketTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("sirket", "SELECT id, sirketad, unvan, tel1, tel2, selahiyetli, voen FROM dbo.sirket")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As setgiris.sirketDataTable) As Integer
            Return FillAll(dataTable)
        End Function

    End Class
End Namespace

Namespace setperakendeTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class SilinmeparolTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Silinmeparol", "SELECT id, silparol FROM dbo.Silinmeparol")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As setperakende.SilinmeparolDataTable, ByVal silparol As String) As Integer
            Return FillWith(dataTable, "SELECT id, silparol FROM dbo.Silinmeparol WHERE silparol = @silparol", Value("@silparol", silparol))
        End Function

    End Class
End Namespace

Namespace setperakendeTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class MehsulTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Mehsul", "SELECT m.id, m.mehsul, m.idqrub, m.idkateqoriya, m.kod, m.barkod, m.ref, m.aqiymet, m.sqiymet, m.perakendeqiymet, m.plu, m.edv, m.marka, m.model, m.idolcu, mo.olcu, mk.kateqoriyad, mq.qrubad, ISNULL(m.qalan, 0) AS qaliq, m.qeyd, CASE WHEN m.aktiv = 1 THEN '' ELSE 'Passiv Mehsul' END AS AktivlikDurumu FROM dbo.mehsul AS m LEFT OUTER JOIN dbo.mehsulolcu AS mo ON m.idolcu = mo.id LEFT OUTER JOIN dbo.mehsulqrub AS mq ON m.idqrub = mq.id LEFT OUTER JOIN dbo.mehsulkateqroiya AS mk ON m.idkateqoriya = mk.id;")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As setperakende.MehsulDataTable) As Integer
            Return FillAll(dataTable)
        End Function

    End Class
End Namespace

Namespace setbonuskartTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KartbonusqaliqTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Kartbonusqaliq", "SELECT k.kartno, k.id, q.qaliq, q.cixan, q.giren, k.faiz, k.adsoyad, k.tel1 FROM dbo.Kartlar AS k INNER JOIN dbo.Kartbonusqaliq AS q ON q.id = k.id")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As setbonuskart.KartbonusqaliqDataTable) As Integer
            Return FillAll(dataTable)
        End Function

        Public Overridable Function FillBy(ByVal dataTable As setbonuskart.KartbonusqaliqDataTable, ByVal kartno As String) As Integer
            Return FillWith(dataTable, "SELECT k.kartno, k.id, q.qaliq, q.cixan, q.giren, k.faiz, k.adsoyad, k.tel1 FROM dbo.Kartlar AS k INNER JOIN dbo.Kartbonusqaliq AS q ON q.id = k.id WHERE k.kartno = @kartno", Value("@kartno", kartno))
        End Function

        Public Overridable Function FillBy2(ByVal dataTable As setbonuskart.KartbonusqaliqDataTable, ByVal id As Integer) As Integer
            Return FillWith(dataTable, "SELECT k.kartno, k.id, q.qaliq, q.cixan, q.giren, k.faiz, k.adsoyad, k.tel1 FROM dbo.Kartlar AS k INNER JOIN dbo.Kartbonusqaliq AS q ON q.id = k.id WHERE k.id = @id", Value("@id", id))
        End Function

    End Class
End Namespace

Namespace setqebzTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class KartbonusqaliqTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Kartbonusqaliq", "SELECT kartno, id, qaliq FROM dbo.Kartbonusqaliq")
        End Sub

        Public Overridable Function FillBy(ByVal dataTable As setqebz.KartbonusqaliqDataTable, ByVal id As Integer) As Integer
            Return FillWith(dataTable, "SELECT kartno, id, qaliq FROM dbo.Kartbonusqaliq WHERE id = @id", Value("@id", id))
        End Function

    End Class
End Namespace

Namespace setodemelerTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class odemetiplerTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("odemetipler", "SELECT id, odemetip FROM dbo.odemetipler")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As setodemeler.odemetiplerDataTable) As Integer
            Return FillAll(dataTable)
        End Function

    End Class
End Namespace

Namespace datamagazaDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class cariqrublarTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("cariqrublar", "SELECT id, qrubad FROM dbo.cariqrublar")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As datamagazaDataSet.cariqrublarDataTable) As Integer
            Return FillAll(dataTable)
        End Function

    End Class
End Namespace

Namespace DbsetReportsTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbxerclerTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Tbxercler", "SELECT hereketler.tarix1, hereketler.mexaric, hereketler.qeydler, hereketler.idherekettip, teyyinatlar.teyinatad FROM hereketler INNER JOIN teyyinatlar ON hereketler.idteyinat = teyyinatlar.id WHERE (hereketler.idherekettip = 1012) AND (hereketler.tarix1 >= @Param1) AND (hereketler.tarix1 <= @Param2)")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As DbsetReports.TbxerclerDataTable, ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date)) As Integer
            Return FillWith(dataTable, "SELECT hereketler.tarix1, hereketler.mexaric, hereketler.qeydler, hereketler.idherekettip, teyyinatlar.teyinatad FROM hereketler INNER JOIN teyyinatlar ON hereketler.idteyinat = teyyinatlar.id WHERE (hereketler.idherekettip = 1012) AND (hereketler.tarix1 >= @Param1) AND (hereketler.tarix1 <= @Param2)", Value("@Param1", Param1), Value("@Param2", Param2))
        End Function

    End Class
End Namespace

Namespace DbsetReportsTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbkassaTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Tbkassa", "SELECT SUM(CASE WHEN h.idodeme = 1 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 1 THEN h.mexaric ELSE 0 END) AS kassa_nagd, SUM(CASE WHEN h.idodeme = 2 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 2 THEN h.mexaric ELSE 0 END) AS kassa_kart, kassalar.kassaad, h.idkassa FROM hereketler AS h INNER JOIN odemetipler AS o ON h.idodeme = o.id INNER JOIN kassalar ON h.idkassa = kassalar.id WHERE (h.tarix1 >= @Param1) AND (h.tarix1 <= @Param2) GROUP BY kassalar.kassaad, h.idkassa;")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As DbsetReports.TbkassaDataTable, ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date)) As Integer
            Return FillWith(dataTable, "SELECT SUM(CASE WHEN h.idodeme = 1 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 1 THEN h.mexaric ELSE 0 END) AS kassa_nagd, SUM(CASE WHEN h.idodeme = 2 THEN h.medaxil ELSE 0 END) - SUM(CASE WHEN h.idodeme = 2 THEN h.mexaric ELSE 0 END) AS kassa_kart, kassalar.kassaad, h.idkassa FROM hereketler AS h INNER JOIN odemetipler AS o ON h.idodeme = o.id INNER JOIN kassalar ON h.idkassa = kassalar.id WHERE (h.tarix1 >= @Param1) AND (h.tarix1 <= @Param2) GROUP BY kassalar.kassaad, h.idkassa;", Value("@Param1", Param1), Value("@Param2", Param2))
        End Function

    End Class
End Namespace

Namespace DbsetReportsTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbalisTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Tbalis", "SELECT SUM(CASE WHEN idherekettip = 1 THEN medaxil ELSE 0 END) AS toplam_alis, SUM(CASE WHEN idherekettip = 1015 THEN mexaric ELSE 0 END) AS alis_qaytarma FROM dbo.hereketler WHERE idherekettip IN (1, 1015) AND tarix1 >= @Param1 AND tarix1 <= @Param2")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As DbsetReports.TbalisDataTable, ByVal Param1 As Global.System.Nullable(Of Date), ByVal Param2 As Global.System.Nullable(Of Date)) As Integer
            Return FillWith(dataTable, "SELECT SUM(CASE WHEN idherekettip = 1 THEN medaxil ELSE 0 END) AS toplam_alis, SUM(CASE WHEN idherekettip = 1015 THEN mexaric ELSE 0 END) AS alis_qaytarma FROM dbo.hereketler WHERE idherekettip IN (1, 1015) AND tarix1 >= @Param1 AND tarix1 <= @Param2", Value("@Param1", Param1), Value("@Param2", Param2))
        End Function

    End Class
End Namespace

Namespace DbsetReportsTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TbmalqaliqTableAdapter
        Inherits Global.WeldaRio.SqlTableAdapterBase

        Public Sub New()
            MyBase.New("Tbmalqaliq", "SELECT SUM(q.qaliq * ISNULL(m.aqiymet, 0)) AS ToplamAlis, SUM(q.qaliq * ISNULL(m.sqiymet, 0)) AS ToplamSatis, SUM(q.qaliq * ISNULL(m.sqiymet2, 0)) AS ToplamToplan FROM (SELECT idmal, SUM(ISNULL(giren, 0) - ISNULL(cixan, 0)) AS qaliq FROM dbo.malhereket WHERE tarix1 <= @Param1 GROUP BY idmal) AS q INNER JOIN dbo.mehsul AS m ON m.id = q.idmal")
        End Sub

        Public Overridable Function Fill(ByVal dataTable As DbsetReports.TbmalqaliqDataTable, ByVal Param1 As Global.System.Nullable(Of Date)) As Integer
            Return FillWith(dataTable, "SELECT SUM(q.qaliq * ISNULL(m.aqiymet, 0)) AS ToplamAlis, SUM(q.qaliq * ISNULL(m.sqiymet, 0)) AS ToplamSatis, SUM(q.qaliq * ISNULL(m.sqiymet2, 0)) AS ToplamToplan FROM (SELECT idmal, SUM(ISNULL(giren, 0) - ISNULL(cixan, 0)) AS qaliq FROM dbo.malhereket WHERE tarix1 <= @Param1 GROUP BY idmal) AS q INNER JOIN dbo.mehsul AS m ON m.id = q.idmal", Value("@Param1", Param1))
        End Function

    End Class
End Namespace
