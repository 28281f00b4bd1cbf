Namespace ObredexCommon.Obredex.Enums

    ''' <summary>
    ''' The program's modules. The number is what the screens store in TSABITLER.SABITMODUL,
    ''' OZKOD.OZKODMODUL and EVRAKNO.EVRNOMODUL, so every member has its own number: two screens
    ''' sharing one would delete each other's rows on save.
    ''' </summary>
    Public Enum Moduller
        GenelParametreler = 1       ' FrmBankaParametreler
        Cari = 2                    ' FrmCariParametreler
        Stok = 3                    ' FrmStokParametreler
        KasaParametre = 4           ' FrmKasaParametreler
        FaturaModulu = 5            ' FrmFaturaParametreler
        Irsaliye = 6                ' FrmIrsaliyeParametreler (its modul is the literal 6)
        frmSiparisParametre = 7     ' FrmSiparisParametreler
        Teklifler = 8               ' FrmTeklifParametreler, quotes
        Uretim = 9                  ' FrmUretimParametreler
        CrmParametreleri = 10       ' FrmCrmParametreler
        Genel_Parametreler = 11     ' FrmDepoParametreler
        Teklif = 12                 ' FrmYerlesimTeklifParametreler
        ServisTeklifler = 13        ' FrmTeklifParametreler, service quotes
        Cari_Parametreler = 14      ' special codes of FrmCariParametreler
        Sipariş = 15                ' special codes of FrmSiparisParametreler
        STK = 16                    ' special codes of FrmUretimParametreler
        SatinAlmaParametreleri = 106 ' FrmSatinalmaParametreler (its BASLIKTANIM rows use 106)
    End Enum

End Namespace
