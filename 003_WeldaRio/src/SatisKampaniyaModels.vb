''' <summary>One basket line sent to dbo.p_SatisKampaniya_SebetiHesabla (SatisKampaniyaSebetSetriType).</summary>
Public Class SatisKampaniyaSebetSetri
    Public Property SetirNo As Integer
    Public Property MehsulId As Integer
    Public Property MehsulAdi As String
    Public Property Barkod As String
    Public Property Miqdar As Decimal
    Public Property VahidQiymet As Decimal
    Public Property ElIleEndirimFaizi As Decimal
End Class

''' <summary>One basket line as the campaign calculation returned it.</summary>
Public Class SatisKampaniyaHesabSetri
    Public Property SetirNo As Integer
    Public Property MehsulId As Integer
    Public Property MehsulAdi As String
    Public Property Barkod As String
    Public Property Miqdar As Decimal
    Public Property KampaniyaliMiqdar As Decimal
    Public Property AdiQiymetleMiqdar As Decimal
    Public Property EsasVahidQiymet As Decimal
    Public Property KampaniyaId As Integer?
    Public Property KampaniyaAdi As String
    Public Property EndirimNovu As Byte?
    Public Property EndirimDeyeri As Decimal?
    Public Property MehsulUzreMiqdarLimiti As Decimal?
    Public Property EvvelIstifadeEdilmisMiqdar As Decimal?
    Public Property KampaniyadanSonraQalanMiqdar As Decimal?
    Public Property KampaniyaliVahidQiymet As Decimal
    Public Property EndirimMeblegi As Decimal
    Public Property NetSetirMeblegi As Decimal
    Public Property TetbiqOlunur As Boolean
    Public Property TetbiqOlunmamaSebebi As String
End Class

''' <summary>The result of one campaign calculation: its lines and what the sale screen shows of them.</summary>
Public Class SatisKampaniyaHesabi
    Public Property Setirler As New List(Of SatisKampaniyaHesabSetri)

    ''' <summary>True when at least one line gets a campaign.</summary>
    Public ReadOnly Property KampaniyaVar As Boolean
        Get
            Return Setirler.Any(Function(s) s.TetbiqOlunur)
        End Get
    End Property

    ''' <summary>The names of the campaigns applied, each once, in line order.</summary>
    Public ReadOnly Property KampaniyaAdlari As List(Of String)
        Get
            Return Setirler.Where(Function(s) s.TetbiqOlunur AndAlso Not String.IsNullOrWhiteSpace(s.KampaniyaAdi)).
                            Select(Function(s) s.KampaniyaAdi).Distinct().ToList()
        End Get
    End Property

    ''' <summary>The discount of all applied lines together.</summary>
    Public ReadOnly Property KampaniyaEndirimi As Decimal
        Get
            Return Setirler.Where(Function(s) s.TetbiqOlunur).Sum(Function(s) s.EndirimMeblegi)
        End Get
    End Property
End Class

''' <summary>One applied line saved by dbo.p_SatisKampaniya_TetbiqiYaddaSaxla (SatisKampaniyaTetbiqSetriType).</summary>
Public Class SatisKampaniyaYaddaSaxlamaSetri
    Public Property SetirNo As Integer
    Public Property MalHereketId As Integer?
    Public Property KampaniyaId As Integer
    Public Property MehsulId As Integer
    Public Property MehsulAdi As String
    Public Property Barkod As String
    Public Property Miqdar As Decimal
    Public Property EsasVahidQiymet As Decimal
    Public Property KampaniyaliVahidQiymet As Decimal
    Public Property EndirimMeblegi As Decimal
    Public Property OriginalTetbiqId As Integer?
End Class

''' <summary>A campaign's quantity limit was used up by another sale between calculation and save.</summary>
Public Class SatisKampaniyaLimitDeyisdiException
    Inherits Exception

    Public Sub New(inner As Exception)
        MyBase.New("Kampaniya limiti dəyişdi. Səbəti yenidən hesablayın.", inner)
    End Sub
End Class
