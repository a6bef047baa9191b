/*
 * Holds a fixed catalog of permission groups and permission definitions, with lookups over it and
 * a routine that turns on implied permissions in a saved map. Private factory helpers build every
 * definition once. They choose the group and mobile flag, and for screens and reports they also
 * choose a resource type, a resource key and a master code. The Known list then feeds the computed
 * Mobile and MobileResources views. ResourceValues maps one resource type's keys to on/off flags,
 * and NormalizeMobilePermissionValues returns a copy of the input with parents and masters
 * switched on. Code, column and group comparisons ignore case throughout.
 */
using System;
using System.Linq;
using System.Collections.Generic;

namespace gallaro.Services
{
    /// <summary>
    /// Static, so every caller shares the same Groups and Known arrays. Both are built once, in
    /// field order, when the class is first touched. Known needs only the const strings above and
    /// static methods, so that order causes no problem.
    /// </summary>
    public static class PermissionCatalog
    {
        /// <summary>
        /// Group codes are matched ignoring case in GroupFor. The factory helpers below pass them
        /// through unchanged as each definition's group.
        /// </summary>
        public const string DesktopGroupCode = "desktop";
        public const string MobileGroupCode = "mobile";
        public const string MobileHomeGroupCode = "mobile_home";
        public const string MobileOperationsGroupCode = "mobile_operations";
        public const string MobileReportsGroupCode = "mobile_reports";
        public const string MobileSensitiveGroupCode = "mobile_sensitive";
        public const string OtherGroupCode = "other";

        /// <summary>
        /// Resource types are matched case-sensitively when MobileResourcePermission chooses a
        /// master code, but ResourceValues matches the caller's type ignoring case, so "REPORT" and
        /// "report" give the same map.
        /// </summary>
        public const string HomeResourceType = "home";
        public const string OperationResourceType = "operation";
        public const string ReportResourceType = "report";
        public const string ActionResourceType = "action";

        /// <summary>
        /// These codes equal the Code of entries in Known. MobileResourcePermission and
        /// OperationMasterPermissionCode use them as master codes, so renaming one here without
        /// changing the matching Known entry detaches its resources from any real permission.
        /// </summary>
        public const string ViewReportsPermissionCode = "MobilHesabatGorme";
        public const string ViewOperationsPermissionCode = "MobilEmeliyyatGorme";
        public const string MakeSalePermissionCode = "MobilSatisEtme";
        public const string QuickBarcodePermissionCode = "MobilSuretliBarkodAxtarisi";
        public const string MobileCountPermissionCode = "MobilSayim";
        /// <summary>
        /// Each delete code equals the Code of a MobileDestructivePermission entry in Known. Those
        /// entries are built with the "action" resource type, which puts them in MobileResources.
        /// </summary>
        public const string DeleteSalesInvoicePermissionCode = "MobilSatisSenediSil";
        public const string DeletePurchaseInvoicePermissionCode = "MobilAlisSenediSil";
        public const string DeletePaymentPermissionCode = "MobilOdenisSil";
        public const string DeleteCashOperationPermissionCode = "MobilKassaEmeliyyatiSil";
        public const string DeleteCustomerPermissionCode = "MobilCariSil";
        public const string DeleteProductPermissionCode = "MobilMehsulSil";
        public const string DeleteStockGroupPermissionCode = "MobilStokQrupuSil";
        public const string DeleteStockCountPermissionCode = "MobilSayimSil";
        public const string DeleteSalesCampaignPermissionCode = "MobilSatisKampaniyasiSil";
        public const string DeleteOrderTemplatePermissionCode = "MobilSifarisSablonuSil";

        /// <summary>
        /// GroupFor falls back to the last element, so the "other" group must stay at the end of
        /// this array or unknown codes will land in a different group.
        /// </summary>
        public static readonly IReadOnlyList<PermissionGroupDefinition> Groups = new[]
        {
            new PermissionGroupDefinition(DesktopGroupCode, "Masaustu icazeleri", 10),
            new PermissionGroupDefinition(MobileGroupCode, "Mobil umumi icazeler", 20),
            new PermissionGroupDefinition(MobileHomeGroupCode, "Mobil esas sehife", 21),
            new PermissionGroupDefinition(MobileOperationsGroupCode, "Mobil emeliyyatlar", 22),
            new PermissionGroupDefinition(MobileReportsGroupCode, "Mobil hesabatlar", 23),
            new PermissionGroupDefinition(MobileSensitiveGroupCode, "Hessas melumatlar", 24),
            new PermissionGroupDefinition(OtherGroupCode, "Diger icazeler", 90)
        };

        /// <summary>
        /// Order matters in three ways: Find returns the first match, Mobile and MobileResources
        /// keep this order, and the parent pass in NormalizeMobilePermissionValues walks it.
        /// Desktop entries use the column as the code. Every mobile entry's column is its code in
        /// lower case, so case-insensitive lookups by either form find the same entry. Parent links
        /// here are one level deep: for example, MobilEmeliyyatSatisEndirim points to
        /// MobilEmeliyyatSatis, and MobilSatisSenediSil points to MobilEmeliyyatSatisSiyahisi. No
        /// target has a parent of its own. ResourceValues builds a dictionary keyed by ResourceKey,
        /// so each key must stay unique within one resource type.
        /// </summary>
        public static readonly IReadOnlyList<PermissionDefinition> Known = new[]
        {
            Desktop("carilerekran", "Cari ekrani", "Masaustu proqramda cari ekranini gore bilir.", 10),
            Desktop("mehsulekran", "Mehsul ekrani", "Masaustu proqramda mehsul ekranini gore bilir.", 20),
            Desktop("kassaekran", "Kassa ekrani", "Masaustu proqramda kassa ekranini gore bilir.", 30),
            Desktop("psatis", "Perakende satis", "Perakende satis ede bilir.", 40),
            Desktop("psimtina", "Satis imtinasi", "Perakende satis imtinasi ede bilir.", 50),
            Desktop("pendirim", "Endirim", "Perakende satisda endirim ede bilir.", 60),
            Desktop("puserler", "Istifadeci secimi", "Perakende ekranda istifadeci sece bilir.", 70),
            Desktop("piade", "Satis qaytarma", "Perakende satisda mehsulu geri qaytara bilir.", 80),
            Desktop("pmiqdardeyis", "Miqdar deyisme", "Perakende satisda miqdari deyise bilir.", 90),
            Desktop("pqiymetdeyis", "Qiymet deyisme", "Perakende satisda qiymeti deyise bilir.", 100),
            Desktop("pcariyesatis", "Cariye satis", "Perakende satisda cariye satis ede bilir.", 110),
            Desktop("pazaltma", "Miqdar azaltma", "Perakende satisda miqdari azalda bilir.", 120),
            Desktop("pkassarapor", "Kassa raporu", "Perakende kassa raporunu gore bilir.", 130),
            Desktop("pbonusodeme", "Bonus odeme", "Bonus odemesi ede bilir.", 140),
            Desktop("nbxreport", "Gun/kassa hesabatlari", "Perakende ekranda gun ve kassa hesabatlarini gore bilir.", 150),
            Desktop("psparametre", "Parametr ekrani", "Perakende parametr ekranini aca bilir.", 160),
            Desktop("pqiymetgor", "Qiymet gor", "Qiymet gor ekranini gore bilir.", 170),
            Desktop("pqiymetgorqaliq", "Qiymet gorde qaliq", "Qiymet gor ekraninda mehsul qaligini gore bilir.", 180),
            Desktop("palisqiymet", "Alis qiymeti", "Alis qiymetini gore bilir.", 190),
            Desktop("deporaporgorme", "Raporlar", "Masaustu proqramda raporlari gore bilir.", 200),
            Desktop("deposatissilme", "Satis silme", "Masaustu proqramda satis sile bilir.", 210),
            Desktop("depoalissilme", "Alis silme", "Masaustu proqramda alis sile bilir.", 220),
            Desktop("depoistifadecigorme", "Istifadeciler", "Masaustu proqramda istifadecileri gore bilir.", 230),
            Desktop("depomiqdarduzelis", "Miqdar duzelisi", "Masaustu proqramda miqdar duzelisi ede bilir.", 240),
            Desktop("deposatislargorme", "Satislari gorme", "Masaustu proqramda satislari gore bilir.", 250),
            Desktop("depokassagorme", "Kassani gorme", "Masaustu proqramda kassa ekranini gore bilir.", 260),
            Desktop("esassehfe", "Esas sehife", "Masaustu proqramda esas sehifeni gore bilir.", 270),
            Desktop("alislar", "Alislar", "Masaustu proqramda alislari gore bilir.", 280),
            Desktop("cariler", "Cariler", "Masaustu proqramda carileri gore bilir.", 290),
            Desktop("tarixce", "Tarixce", "Perakende ekranda tarixceni gore bilir.", 300),
            Desktop("kohnetarixmiqdar", "Kohne tarix miqdar", "Kohne tarixlerde miqdar deyisiklikleri ede bilir.", 310),
            Desktop("pperakendeqaliq", "Perakende qaliq", "Perakende mehsul siyahisinda qaligi gore bilir.", 320),
            Desktop("mehsulgorme", "Mehsullari gorme", "Masaustu proqramda mehsullar ekranini gore bilir.", 330),
            Desktop("qaliqhecyergorme", "Qaligi her yerde gorme", "Qaliq miqdarini butun sehifelerde gore bilir.", 340),
            Desktop("satisalisqiymetgorme", "Satisda alis qiymeti", "Satis ekraninda mehsulun alis qiymetini gore bilir.", 350),
            MobilePermission("MobilHesabatGorme", "mobilhesabatgorme", "Hesabatlari gorme", "Mobil tetbiqde hesabatlar bolmesini gore bilir.", 10),
            MobilePermission("MobilEmeliyyatGorme", "mobilemeliyyatgorme", "Emeliyyatlari gorme", "Mobil tetbiqde emeliyyatlar bolmesini gore bilir.", 20),
            MobilePermission("MobilSatisEtme", "mobilsatisetme", "Satis etmek", "Mobil tetbiqde satis ve qaytarma emeliyyati ede bilir.", 30),
            MobilePermission("MobilSuretliBarkodAxtarisi", "mobilsuretlibarkodaxtarisi", "Suretli barkod axtarisi", "Mobil tetbiqde suretli barkod axtarisi ede bilir.", 40),
            MobilePermission("MobilBarkodAxtarisdaQaliqGorme", "mobilbarkodaxtarisdaqaliqgorme", "Qaligi gorme", "Suretli barkod axtarisinda mehsul qaligini gore bilir.", 50, true),
            MobilePermission("MobilQaliqdaGirisCixisGorme", "mobilqaliqdagiriscixisgorme", "Qaliq hereketlerini gorme", "Suretli barkod axtarisinda giris-cixis hereketlerini gore bilir.", 60, true),
            MobilePermission("MobilQaliqdaGirisCixisEtme", "mobilqaliqdagiriscixisetme", "Qaliq hereketi etmek", "Suretli barkod axtarisinda giris-cixis emeliyyati ede bilir.", 70, true),
            MobilePermission("MobilMehsulDeyis", "mobilmehsuldeyis", "Mehsul deyisme", "Suretli barkod axtarisindan ve mehsul siyahisindan mehsul redakte ede bilir.", 80, false, "MobilEmeliyyatMehsulSiyahisi", MobileOperationsGroupCode),
            MobilePermission("MobilSayim", "mobilsayim", "Mobil toplu sayim", "Mobil tetbiqde toplu sayim emeliyyatina icaze verir.", 90),
            MobileSensitivePermission("MobilMenfeetMeblegGorme", "mobilmenfeetmebleggorme", "Menfeet mebleglerini gorme", "Aktiv etseniz, mobil tetbiqde menfeet, qazanc, zerer ve marja mebleglerini gore bilecek.", 10),
            MobileResourcePermission("MobilEsasSehfeIcmal", "mobilesassehfeicmal", "Icmal kartlari", "Esas sehifede dovriyye ve umumi netice kartlarini gore bilir.", MobileHomeGroupCode, HomeResourceType, "summary", 10),
            MobileResourcePermission("MobilEsasSehfeKomekci", "mobilesassehfekomekci", "Komekci", "Esas sehifede Komekciden sorus bolmesini gore bilir.", MobileHomeGroupCode, HomeResourceType, "assistant", 20),
            MobileResourcePermission("MobilEsasSehfeKesfet", "mobilesassehfekesfet", "Kesfet", "Esas sehifede Kesfet bolmesini gore bilir.", MobileHomeGroupCode, HomeResourceType, "discover", 30),
            MobileResourcePermission("MobilEsasSehfeSuretliKecid", "mobilesassehfesuretlikecid", "Suretli kecidler", "Esas sehifede suretli hesabat ve emeliyyat kecidlerini gore bilir.", MobileHomeGroupCode, HomeResourceType, "quickShortcuts", 40),
            MobileResourcePermission("MobilEsasSehfeSonEmeliyyat", "mobilesassehfesonemeliyyat", "Son emeliyyatlar", "Esas sehifede son emeliyyat siyahisini gore bilir.", MobileHomeGroupCode, HomeResourceType, "recentOperations", 50),
            MobileResourcePermission("MobilBildirisGorme", "mobilbildirisgorme", "Bildirisler", "Mobil tetbiqde bildirisleri gore bilir.", MobileHomeGroupCode, HomeResourceType, "notifications", 60),
            MobileResourcePermission("MobilEmeliyyatGlobalAxtaris", "mobilemeliyyatglobalaxtaris", "Umumi axtaris", "Umumi axtaris emeliyyatini gore ve istifade ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.globalSearch", 10),
            MobileResourcePermission("MobilEmeliyyatSifaris", "mobilemeliyyatsifaris", "Sifaris yarat", "Mobil tetbiqde sifaris yarada bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.orders", 20),
            MobileResourcePermission("MobilEmeliyyatMehsulYarat", "mobilemeliyyatmehsulyarat", "Mehsul yarat", "Mobil tetbiqde mehsul yarada bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.product", 30),
            MobileResourcePermission("MobilEmeliyyatStokGiris", "mobilemeliyyatstokgiris", "Stok giris", "Mobil tetbiqde stok girisi ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.stockIn", 40),
            MobileResourcePermission("MobilEmeliyyatStokCixis", "mobilemeliyyatstokcixis", "Stok cixis", "Mobil tetbiqde stok cixisi ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.stockOut", 50),
            MobileResourcePermission("MobilEmeliyyatSayim", "mobilemeliyyatsayim", "Toplu sayim", "Mobil tetbiqde toplu sayim emeliyyatini gore bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.stockCount", 60),
            MobileResourcePermission("MobilEmeliyyatStokQrupu", "mobilemeliyyatstokqrupu", "Stok qruplari", "Mobil tetbiqde stok qruplarini idare ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.stockGroup", 70),
            MobileResourcePermission("MobilEmeliyyatBarkodAxtaris", "mobilemeliyyatbarkodaxtaris", "Barkodla axtaris", "Mobil tetbiqde barkodla suretli axtaris ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.quickBarcodeSearch", 80),
            MobileResourcePermission("MobilEmeliyyatCariYarat", "mobilemeliyyatcariyarat", "Cari hesab yarat", "Mobil tetbiqde cari hesab yarada bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.currentAccount", 90),
            MobileResourcePermission("MobilEmeliyyatKassaOdenis", "mobilemeliyyatkassaodenis", "Kassadan odenis", "Mobil tetbiqde kassadan odenis ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.cashPayment", 100),
            MobileResourcePermission("MobilEmeliyyatCariyeOdenis", "mobilemeliyyatcariyeodenis", "Cariye odenis et", "Mobil tetbiqde cari hesaba odenis ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.currentAccountPay", 110),
            MobileResourcePermission("MobilEmeliyyatCaridenOdenis", "mobilemeliyyatcaridenodenis", "Cariden odenis al", "Mobil tetbiqde cari hesabdan odenis ala bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.currentAccountReceive", 120),
            MobileResourcePermission("MobilEmeliyyatSatis", "mobilemeliyyatsatis", "Satis", "Mobil tetbiqde satis ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.sale", 130),
            MobileResourcePermission("MobilEmeliyyatAlis", "mobilemeliyyatalis", "Alis", "Mobil tetbiqde alis ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.purchase", 140),
            MobileResourcePermission("MobilEmeliyyatAlisQaytarma", "mobilemeliyyatalisqaytarma", "Alis qaytarma", "Mobil tetbiqde alis qaytarma ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.purchaseReturn", 150),
            MobileResourcePermission("MobilEmeliyyatSatisQaytarma", "mobilemeliyyatsatisqaytarma", "Satis qaytarma", "Mobil tetbiqde satis qaytarma ede bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.saleReturn", 160),
            MobileResourcePermission("MobilEmeliyyatIdare", "mobilemeliyyatidare", "Idareetme", "Mobil tetbiqde idareetme bolmesini gore bilir.", MobileOperationsGroupCode, OperationResourceType, "operation.management", 170),
            MobileResourcePermission("MobilEmeliyyatMehsulSiyahisi", "mobilemeliyyatmehsulsiyahisi", "Mehsul siyahisini gorme", "Aktiv etseniz, mehsullari deyisdirmeden siyahida gore ve axtara bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.productList", 180),
            MobileResourcePermission("MobilEmeliyyatCariSiyahisi", "mobilemeliyyatcarisiyahisi", "Cari siyahisini gorme", "Aktiv etseniz, cari hesablari deyisdirmeden siyahida gore ve axtara bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.customerList", 190),
            MobileResourcePermission("MobilEmeliyyatSatisSiyahisi", "mobilemeliyyatsatissiyahisi", "Satis senedlerini gorme", "Aktiv etseniz, satis ve satis qaytarma tarixcesini gore bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.salesList", 200),
            MobileResourcePermission("MobilEmeliyyatAlisSiyahisi", "mobilemeliyyatalissiyahisi", "Alis senedlerini gorme", "Aktiv etseniz, alis ve alis qaytarma tarixcesini gore bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.purchaseList", 210),
            MobileResourcePermission("MobilEmeliyyatOdenisSiyahisi", "mobilemeliyyatodenissiyahisi", "Odenis hereketlerini gorme", "Aktiv etseniz, cari ve kassa odenislerinin tarixcesini gore bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.paymentList", 220),
            MobileResourcePermission("MobilEmeliyyatCariDeyis", "mobilemeliyyatcarideyis", "Cari hesabi deyisme", "Aktiv etseniz, movcud cari hesab melumatlarini redakte ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.customerEdit", 230, "MobilEmeliyyatCariSiyahisi"),
            MobileResourcePermission("MobilEmeliyyatSenetRedakte", "mobilemeliyyatsenetredakte", "Alis senedini redakte", "Aktiv etseniz, movcud alis ve alis qaytarma senedlerini redakte ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.invoiceEdit", 240, "MobilEmeliyyatAlisSiyahisi"),
            MobileResourcePermission("MobilEmeliyyatSatisEndirim", "mobilemeliyyatsatisendirim", "Satisda endirim", "Aktiv etseniz, satis setrine ve umumi satisa endirim tetbiq ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.saleDiscount", 250, "MobilEmeliyyatSatis"),
            MobileResourcePermission("MobilEmeliyyatSatisQiymetDeyis", "mobilemeliyyatsatisqiymetdeyis", "Satis qiymetini deyisme", "Aktiv etseniz, satis zamani mehsulun qiymetini deyise bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.salePriceChange", 260, "MobilEmeliyyatSatis"),
            MobileResourcePermission("MobilEmeliyyatCariyeSatis", "mobilemeliyyatcariyesatis", "Cariye satis", "Aktiv etseniz, perakende musteri yerine cari hesab secib nisye satis ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.saleOnAccount", 270, "MobilEmeliyyatSatis"),
            MobileResourcePermission("MobilIdareIstifadeciler", "mobilidareistifadeciler", "Idareetmede istifadeciler", "Aktiv etseniz, mobil idareetmede istifadecileri gore ve idare ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.management.users", 280, "MobilEmeliyyatIdare"),
            MobileResourcePermission("MobilIdareSablonlar", "mobilidaresablonlar", "Idareetmede sablonlar", "Aktiv etseniz, mobil icaze sablonlarini gore ve idare ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.management.templates", 290, "MobilEmeliyyatIdare"),
            MobileResourcePermission("MobilIdareSaticilar", "mobilidaresaticilar", "Idareetmede saticilar", "Aktiv etseniz, saticilari gore ve idare ede bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.management.sellers", 300, "MobilEmeliyyatIdare"),
            MobileResourcePermission("MobilIdareSilinmeSifreleri", "mobilidaresilinmesifreleri", "Idareetmede silinme sifreleri", "Aktiv etseniz, silinme sifrelerini gore, yarada ve deyise bilecek.", MobileOperationsGroupCode, OperationResourceType, "operation.management.deletePasswords", 310, "MobilEmeliyyatIdare"),
            MobileDestructivePermission("MobilSatisSenediSil", "mobilsatissenedisil", "Satis senedini silme", "Aktiv etseniz, satis ve satis qaytarma senedlerini, onlara aid stok ve cari hereketleri sile bilecek.", "operation.delete.salesInvoice", "MobilEmeliyyatSatisSiyahisi", 400, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilAlisSenediSil", "mobilalissenedisil", "Alis senedini silme", "Aktiv etseniz, alis ve alis qaytarma senedlerini, onlara aid stok ve cari hereketleri sile bilecek.", "operation.delete.purchaseInvoice", "MobilEmeliyyatAlisSiyahisi", 410, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilOdenisSil", "mobilodenissil", "Odenisi silme", "Aktiv etseniz, cari hesab odenislerini sile bilecek.", "operation.delete.payment", "MobilEmeliyyatOdenisSiyahisi", 420, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilKassaEmeliyyatiSil", "mobilkassaemeliyyatisil", "Kassa emeliyyatini silme", "Aktiv etseniz, kassa medaxil ve mexaric emeliyyatlarini sile bilecek.", "operation.delete.cashOperation", "MobilEmeliyyatOdenisSiyahisi", 430, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilCariSil", "mobilcarisil", "Cari hesabi silme", "Aktiv etseniz, hereketi olmayan cari hesabi sile bilecek.", "operation.delete.customer", "MobilEmeliyyatCariSiyahisi", 440, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilMehsulSil", "mobilmehsulsil", "Mehsulu silme", "Aktiv etseniz, hereketi olmayan mehsulu sile bilecek.", "operation.delete.product", "MobilEmeliyyatMehsulSiyahisi", 450, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilStokQrupuSil", "mobilstokqrupusil", "Stok qrupunu silme", "Aktiv etseniz, istifade olunmayan stok qrupunu sile bilecek.", "operation.delete.stockGroup", "MobilEmeliyyatStokQrupu", 460, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilSayimSil", "mobilsayimsil", "Sayim qaralamasini silme", "Aktiv etseniz, tamamlanmamis sayim qaralamasini sile bilecek.", "operation.delete.stockCount", "MobilEmeliyyatSayim", 470, MobileOperationsGroupCode),
            MobileDestructivePermission("MobilSatisKampaniyasiSil", "mobilsatiskampaniyasisil", "Satis kampaniyasini silme", "Aktiv etseniz, qaralama satis kampaniyasini sile bilecek.", "operation.delete.salesCampaign", "MobilEsasSehfeKesfet", 480, MobileHomeGroupCode),
            MobileDestructivePermission("MobilSifarisSablonuSil", "mobilsifarissablonusil", "Sifaris sablonunu silme", "Aktiv etseniz, saxlanmis sifaris sablonlarini sile bilecek.", "operation.delete.orderTemplate", "MobilEmeliyyatSifaris", 490, MobileOperationsGroupCode),
            MobileResourcePermission("MobilHesabatSistemYoxlama", "mobilhesabatsistemyoxlama", "Sistem yoxlamasi", "Sistemdeki uygunsuzluqlar hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "systemCheck", 10),
            MobileResourcePermission("MobilHesabatOluMehsullar", "mobilhesabatolumehsullar", "Olu mehsullar", "Olu mehsullar hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "deadProducts", 20),
            MobileResourcePermission("MobilHesabatMuhasibat", "mobilhesabatmuhasibat", "Muhasibat hesabatı", "Muhasibat icmal hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "accountingSummary", 30),
            MobileResourcePermission("MobilHesabatMenfeet", "mobilhesabatmenfeet", "Menfeet analizi", "Menfeet hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "profit", 40),
            MobileResourcePermission("MobilHesabatSayim", "mobilhesabatsayim", "Sayim hesabatı", "Sayim ferqleri hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "inventoryCountReport", 50),
            MobileResourcePermission("MobilHesabatAnbar", "mobilhesabatanbar", "Anbar hesabatı", "Anbar qaliq ve deyer hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "inventory", 60),
            MobileResourcePermission("MobilHesabatTedarukcuQaliq", "mobilhesabattedarukcuqaliq", "Tedarukcuye gore qaliq", "Tedarukcuye gore qalan mehsullari gore bilir.", MobileReportsGroupCode, ReportResourceType, "supplierRemaining", 70),
            MobileResourcePermission("MobilHesabatQrupQaliq", "mobilhesabatqrupqaliq", "Qrupa gore qaliq", "Mehsul qrupuna gore qaliq hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "groupRemaining", 80),
            MobileResourcePermission("MobilHesabatQrupSatis", "mobilhesabatqrupsatis", "Qrupa gore satis", "Mehsul qrupuna gore satis hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "groupSales", 90),
            MobileResourcePermission("MobilHesabatCariHesablar", "mobilhesabatcarihesablar", "Cari hesabatlar", "Cari borc ve alacaq hesabatlarini gore bilir.", MobileReportsGroupCode, ReportResourceType, "customerAccounts", 100),
            MobileResourcePermission("MobilHesabatCariMehsullar", "mobilhesabatcarimehsullar", "Cari uzre mehsullar", "Cari uzre alinan ve satilan mehsullari gore bilir.", MobileReportsGroupCode, ReportResourceType, "customerProducts", 110),
            MobileResourcePermission("MobilHesabatAlinanMehsullar", "mobilhesabatalinanmehsullar", "Alinan mehsullar", "Alinan mehsullar hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "purchasedProducts", 120),
            MobileResourcePermission("MobilHesabatSaticilar", "mobilhesabatsaticilar", "Saticilar hesabatı", "Saticilar uzre satis hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "sellerSales", 130),
            MobileResourcePermission("MobilHesabatTedarukcuOdenis", "mobilhesabattedarukcuodenis", "Tedarukcu odenisi", "Satisa gore tedarukcu odenis hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "supplierPayment", 140),
            MobileResourcePermission("MobilHesabatCariHereketler", "mobilhesabatcarihereketler", "Cari hereketler", "Cari hereketler hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "customerMovements", 150),
            MobileResourcePermission("MobilHesabatStokHereketler", "mobilhesabatstokhereketler", "Stok hereketler", "Stok hereketleri hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "stockMovements", 160),
            MobileResourcePermission("MobilHesabatGun", "mobilhesabatgun", "Gun hesabatı", "Gunluk satis ve kassa hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "dailyReport", 170),
            MobileResourcePermission("MobilHesabatGunlereSatis", "mobilhesabatgunleresatis", "Gunlere gore satis", "Gunlere gore satis hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "dailyProfit", 180),
            MobileResourcePermission("MobilHesabatAyliq", "mobilhesabatayliq", "Aylara gore hesabat", "Aylara gore satis hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "monthlySales", 190),
            MobileResourcePermission("MobilHesabatDigerXercler", "mobilhesabatdigerxercler", "Diger xercler", "Diger xercler hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "otherExpenses", 200),
            MobileResourcePermission("MobilHesabatImtinaSatis", "mobilhesabatimtinasatis", "Imtina olunan satislar", "Imtina olunan satislar hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "refusedSales", 210),
            MobileResourcePermission("MobilHesabatSilinenSenet", "mobilhesabatsilinensenet", "Silinen senedler", "Silinen senedler hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "deletedDocuments", 220),
            MobileResourcePermission("MobilHesabatTopSatis", "mobilhesabattopsatis", "En cox satilan mehsullar", "En cox satilan mehsullar hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "topSoldProducts", 230),
            MobileResourcePermission("MobilHesabatQaytarilanMehsul", "mobilhesabatqaytarilanmehsul", "Qaytarilan mehsullar", "Qaytarilan mehsullar hesabatini gore bilir.", MobileReportsGroupCode, ReportResourceType, "returnedProducts", 240)
        };

        /// <summary>
        /// This is a property, so every read filters Known again and allocates a new list. Store
        /// the result in a local when you need it more than once.
        /// </summary>
        public static IReadOnlyList<PermissionDefinition> Mobile => Known.Where(item => item.IsMobile).ToList();
        /// <summary>
        /// Keeps mobile entries that have both a resource type and a key. That covers home,
        /// operation, report and action entries, but not plain MobilePermission or sensitive ones,
        /// which set no resource type. As with Mobile, each read builds a fresh list.
        /// </summary>
        public static IReadOnlyList<PermissionDefinition> MobileResources => Known.Where(item => item.IsMobile && !string.IsNullOrWhiteSpace(item.ResourceType) && !string.IsNullOrWhiteSpace(item.ResourceKey)).ToList();

        /// <summary>
        /// For the given type, returns every catalog resource key mapped to whether its code is
        /// true in permissionValues. A code that is absent reads as false. Lookup uses the caller's
        /// dictionary and its comparer, by code only, with no fallback to the column name. For
        /// example, with type "report" and a map containing only {MobilHesabatMenfeet: true},
        /// "profit" maps to true and every other report key maps to false. An unknown type gives an
        /// empty map. A null map throws only once some resource matches the type.
        /// </summary>
        public static Dictionary<string, bool> ResourceValues(IReadOnlyDictionary<string, bool> permissionValues, string resourceType)
        {
            // The result is keyed by resource key, ignoring case, so callers can look up
            // "dailyReport" in any casing. Two resources of one type with equal keys would make
            // ToDictionary throw.
            return MobileResources
                .Where(item => string.Equals(item.ResourceType, resourceType, StringComparison.OrdinalIgnoreCase))
                .ToDictionary(
                    item => item.ResourceKey,
                    item => permissionValues.TryGetValue(item.Code, out var value) && value,
                    StringComparer.OrdinalIgnoreCase);
        }

        /// <summary>
        /// Never turns anything off. It only sets codes to true, in two passes, and the order of
        /// those passes matters. First, every mobile child that reads true lifts its direct parent.
        /// Then, for each master code shared by resources, any child that is on turns the master
        /// on. A master that is on with no child on turns all of its children on. Because the first
        /// pass runs first, a child that only holds a parent link still makes that parent count
        /// toward the master in the second pass. Keys that are not in the catalog pass through
        /// untouched.
        /// </summary>
        public static Dictionary<string, bool> NormalizeMobilePermissionValues(IReadOnlyDictionary<string, bool> permissionValues)
        {
            // This copy ignores case. An input built with a case-sensitive comparer holding, say,
            // both "MobilSayim" and "mobilsayim" makes ToDictionary throw on the duplicate key. A
            // null input throws as well.
            var normalized = permissionValues.ToDictionary(item => item.Key, item => item.Value, StringComparer.OrdinalIgnoreCase);
            // Reads a code as on or off. The code key is tried first; otherwise the definition's
            // column key is tried, and a missing entry counts as false.
            bool Get(string code)
            {
                // For the entries in Known, the column is the code in lower case, so this
                // case-insensitive lookup already finds values stored under either spelling.
                if (normalized.TryGetValue(code, out var value)) return value;
                // The column fallback only matters when a definition's column differs from its
                // code by more than letter case. An unknown code gives null here and reads as
                // false.
                var definition = Find(code);
                return definition != null
                    && normalized.TryGetValue(definition.DatabaseColumn, out var databaseValue)
                    && databaseValue;
            }
            // Set always writes under the code, not the column. An input keyed by a column that
            // differs from its code would therefore keep its old column entry and gain a separate
            // code entry.
            void Set(string code) { normalized[code] = true; }

            // The loop enumerates the catalog list, not the dictionary, so Set can change
            // normalized while the loop runs. Each child lifts only its direct parent. That is
            // enough because no parent in Known has a parent of its own.
            foreach (var item in Mobile.Where(item => !string.IsNullOrWhiteSpace(item.ParentPermissionCode) && Get(item.Code)))
            {
                // The filter above has already excluded entries with no parent code, so the
                // null-forgiving operator here cannot hide a null.
                Set(item.ParentPermissionCode!);
            }

            // Groups resources by their required (master) code, ignoring case, so spellings that
            // differ only in case share one group. Resources without a required code take no part
            // in this pass.
            var resourceParents = MobileResources
                .Where(item => !string.IsNullOrWhiteSpace(item.RequiredPermissionCode))
                .GroupBy(item => item.RequiredPermissionCode!, StringComparer.OrdinalIgnoreCase);
            // Example with master M and children A and B. Input {A: true}: M becomes true and B is
            // left alone. Input {M: true}: neither child is on, so A and B both become true. Input
            // {}: nothing changes.
            foreach (var group in resourceParents)
            {
                // Get reads the map as the parent pass left it, so a child that was only switched
                // on as a parent still counts here.
                if (group.Any(item => Get(item.Code)))
                {
                    // Turning the master on keeps a visible child reachable, since the child's
                    // screen sits under the master switch.
                    Set(group.Key);
                }
                else if (Get(group.Key))
                {
                    // A master that is on with no chosen child would show an empty section, so
                    // every child in its group is switched on. Children already set true stay
                    // true.
                    foreach (var child in group)
                    {
                        Set(child.Code);
                        if (!string.IsNullOrWhiteSpace(child.ParentPermissionCode))
                        {
                            Set(child.ParentPermissionCode!);
                            var parentMaster = Find(child.ParentPermissionCode!)?.RequiredPermissionCode;
                            if (!string.IsNullOrWhiteSpace(parentMaster)) Set(parentMaster!);
                        }
                    }
                }
            }

            // The returned map holds every original key, plus any code keys that the two passes
            // added or changed to true.
            return normalized;
        }

        /// <summary>
        /// Chooses which mobile switch gates an operation screen. Sale, purchase, return and
        /// sale-editing keys map to MakeSalePermissionCode, the barcode search key maps to
        /// QuickBarcodePermissionCode, and the stock count key maps to MobileCountPermissionCode.
        /// Any other key, for example "operation.orders", falls to ViewOperationsPermissionCode.
        /// Matching is exact and case-sensitive, so a key written with different case gets the
        /// default.
        /// </summary>
        private static string? OperationMasterPermissionCode(string resourceKey)
            => resourceKey switch
            {
                "operation.sale" or "operation.purchase" or "operation.purchaseReturn" or "operation.saleReturn"
                    or "operation.invoiceEdit" or "operation.saleDiscount" or "operation.salePriceChange"
                    or "operation.saleOnAccount" => MakeSalePermissionCode,
                "operation.quickBarcodeSearch" => QuickBarcodePermissionCode,
                "operation.stockCount" => MobileCountPermissionCode,
                _ => ViewOperationsPermissionCode
            };

        /// <summary>
        /// Wraps a column found in storage but not listed in Known. The column serves as code,
        /// database column and title, so Find still cannot locate it. The caller supplies the
        /// order, and the definition goes into the "other" group as a non-mobile entry.
        /// </summary>
        public static PermissionDefinition FromUnknownColumn(string column, int order)
            => new(column, column, column, "Verilenler bazasinda olan elave icaze sutunu.", OtherGroupCode, order, false);

        /// <summary>
        /// Looks up a group by code, ignoring case. Any code that does not match, such as a typo,
        /// returns the last group in Groups rather than null, so callers always get a group.
        /// </summary>
        public static PermissionGroupDefinition GroupFor(string groupCode)
            => Groups.FirstOrDefault(item => string.Equals(item.Code, groupCode, StringComparison.OrdinalIgnoreCase))
               ?? Groups[Groups.Count - 1];

        /// <summary>
        /// Performs a linear scan that matches either the code or the database column, ignoring
        /// case, and returns the first hit or null. Because mobile columns are lower-case codes,
        /// "MOBILSAYIM", "mobilsayim" and "MobilSayim" all find the same entry.
        /// </summary>
        public static PermissionDefinition? Find(string codeOrColumn)
            => Known.FirstOrDefault(item =>
                string.Equals(item.Code, codeOrColumn, StringComparison.OrdinalIgnoreCase) ||
                string.Equals(item.DatabaseColumn, codeOrColumn, StringComparison.OrdinalIgnoreCase));

        /// <summary>
        /// Desktop entries use the column as both code and database column, go into the desktop
        /// group, and pass false where the mobile factories pass true.
        /// </summary>
        private static PermissionDefinition Desktop(string column, string title, string description, int order)
            => new(column, column, title, description, DesktopGroupCode, order, false);

        /// <summary>
        /// Builds a general mobile switch. The boolean lets a few barcode and stock entries pass
        /// true; the others pass false. A parent code, when given, is lifted by the first pass of
        /// NormalizeMobilePermissionValues. The group can be overridden, as MobilMehsulDeyis does
        /// to sit among operations.
        /// </summary>
        private static PermissionDefinition MobilePermission(string code, string column, string title,
            string description, int order, bool defaultAllowedWhenMissing = false, string? parentPermissionCode = null,
            string groupCode = MobileGroupCode)
            => new(code, column, title, description, groupCode, order, true, defaultAllowedWhenMissing,
                ParentPermissionCode: parentPermissionCode);

        /// <summary>
        /// Puts the entry in the sensitive group with no resource type, so it stays out of
        /// MobileResources and out of both normalization passes unless something names it as a
        /// parent.
        /// </summary>
        private static PermissionDefinition MobileSensitivePermission(string code, string column, string title, string description, int order)
            => new(code, column, title, description, MobileSensitiveGroupCode, order, true);

        /// <summary>
        /// Always passes true for the mobile flag and for the following boolean. The master code
        /// after the resource key comes from the resource type: reports share
        /// ViewReportsPermissionCode, operations use OperationMasterPermissionCode, and home
        /// resources get null, so home items have no master switch. An optional parent code goes
        /// last, as in "operation.saleDiscount", which also names MobilEmeliyyatSatis.
        /// </summary>
        private static PermissionDefinition MobileResourcePermission(string code, string column, string title,
            string description, string groupCode, string resourceType, string resourceKey, int order,
            string? parentPermissionCode = null)
            => new(code, column, title, description, groupCode, order, true, true,
                resourceType, resourceKey,
                resourceType switch
                {
                    ReportResourceType => ViewReportsPermissionCode,
                    OperationResourceType => OperationMasterPermissionCode(resourceKey),
                    _ => null
                },
                parentPermissionCode);

        /// <summary>
        /// Delete switches always carry the "action" resource type, and the caller must name the
        /// list or screen permission they belong under. The parent pass then turns that screen on
        /// whenever the delete switch is on. The group defaults to operations; campaign deletion
        /// overrides it to the home group.
        /// </summary>
        private static PermissionDefinition MobileDestructivePermission(string code, string column, string title,
            string description, string resourceKey, string parentPermissionCode, int order,
            string groupCode = MobileOperationsGroupCode)
            => new(code, column, title, description, groupCode, order, true,
                ResourceType: ActionResourceType, ResourceKey: resourceKey, ParentPermissionCode: parentPermissionCode);
    }
}
