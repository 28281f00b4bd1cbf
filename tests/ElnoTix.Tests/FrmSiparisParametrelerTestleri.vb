Public Class FrmSiparisParametrelerTestleri
    Private Const Modul = 7

    Private Shared Function Ac() As FrmSiparisParametreler
        Return Ortam.Ac(Of FrmSiparisParametreler)("Sipariş Parametreleri")
    End Function

    Private Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    Private Shared Sub Satir(kul As String, konu As Integer, int As Integer, Optional str As String = "", Optional tarih As Date = #1/1/1900#)
        Ortam.Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0)", Modul, konu, kul, int, str, tarih)
    End Sub

    Private Shared Sub Kullanici()
        Ortam.Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", "KULL")
        Ortam.Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", "KULL", "Kullanıcı")
        Ortam.Giris("KULL")
    End Sub

    ''' <summary>Accounts, order slip types (tip 1 purchase, 2 sales; ACKAPA 1 open) and tracking numbers (0 the default series).</summary>
    Private Shared Sub Kodlar()
        For Each tablo In {"ELNOTIX..CARKART", "ELNOMASTER..SIPGENFISTIP", "ELNOTIX..EVRAKNO", "ELNOTIX..OZKOD"}
            Ortam.Calistir("DELETE FROM " & tablo)
        Next
        Ortam.Calistir("INSERT INTO ELNOTIX..CARKART (CARKOD, CARUNVAN) VALUES ('C1', 'Alıcı'), ('C2', 'Satıcı')")
        Ortam.Calistir("INSERT INTO ELNOMASTER..SIPGENFISTIP (SIPGENFTNO, SIPGENFTAD, SIPGENFTTIP, SIPGENFTACKAPA) VALUES (3, 'Alış', 1, 1), (4, 'Satış', 2, 1), (5, 'Kapalı', 2, 0)")
        Ortam.Calistir("INSERT INTO ELNOTIX..EVRAKNO (EVRNOMODUL, EVRSIRANO, EVRNOACIKLAMA) VALUES (7, 0, 'Varsayılan'), (7, 5, 'Beş'), (8, 6, 'Teklif')")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (15, 1, 'S1'), (7, 1, 'X1')")
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        Satir("", 2, 0, tarih:=#3/4/2024#)
        Satir("", 8, 5)
        Satir("", 61, 1)
        Satir("", 1029, 0, "ORTAK")
        Satir("ADMIN", 1027, 3)
        Satir("ADMIN", 1030, 1)
        Satir("KULL", 1031, 0, "BASKASI")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal(#3/4/2024#, frm.dtDonemSonu.EditValue)
        Assert.True(frm.chcAlisSiparisFinans.Checked)
        Assert.Equal({"5", "3", "ORTAK", ""}, {frm.txtAlisSipNoTakip.Text, frm.txtAlisFisTipi.Text, frm.txtSatisDefaultCari.Text, frm.txtPlasiyerKodu.Text})
        Assert.Equal(1, frm.rbgIhracKayitli.SelectedIndex)
        Kapat(frm)

        Kullanici()
        Satir("", 8, 5)
        Satir("", 1029, 0, "ORTAK")
        Satir("KULL", 1031, 0, "BENIM")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.Equal({"0", "ORTAK", "BENIM"}, {frm.txtAlisSipNoTakip.Text, frm.txtSatisDefaultCari.Text, frm.txtPlasiyerKodu.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acinca_gosterir()
        Ortam.Giris()
        Kodlar()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024#
        frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 1
        frm.txtAlisSipNoTakip.Text = "5"
        frm.txtSatisSipNoTakip.Text = ""
        frm.chkIhracKayitliZorunlu.Checked = True
        frm.chcNumuneOnayiZorunlu.Checked = True
        frm.RbgSatisEvrakKontrol.SelectedIndex = 2
        frm.txtSatisFisTipi.Text = "4"
        frm.txtAlisDefaultCari.Text = "C1"
        frm.txtFisAciklama3.Text = "A3"
        frm.rbgIhracKayitli.SelectedIndex = 1
        frm.txtPlasiyerKodu.Text = "ADMIN"
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({"Kaydetmek İstiyor Musunuz ...", "Kayıt İşlemi Başarıyla Tamamlandı ..."}, d.Metinler)
        End Using
        Kapat(frm)
        Dim degisen As New Dictionary(Of Integer, Integer) From {{4, 1}, {8, 5}, {54, 1}, {60, 2}, {65, 1}}
        Dim genel = {1, 2, 3, 4, 8, 9}.Concat(Enumerable.Range(45, 21)).Select(Function(k) "|" & k & "|" & If(degisen.ContainsKey(k), degisen(k), 0) & "||0")
        Dim kullanici = {"ADMIN|1007|0||0", "ADMIN|1008|0||0", "ADMIN|1009|0||0", "ADMIN|1023|0||0", "ADMIN|1024|0||0", "ADMIN|1025|0|A3|0",
                         "ADMIN|1026|4||0", "ADMIN|1027|0||0", "ADMIN|1028|0|C1|0", "ADMIN|1029|0||0", "ADMIN|1030|1||0", "ADMIN|1031|0|ADMIN|0"}
        Assert.Equal(genel.Concat(kullanici), Ortam.Satirlar(Modul))

        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2, 1}, {frm.RgbDonemSonrasiIslem.SelectedIndex, frm.RbgSatisEvrakKontrol.SelectedIndex, frm.rbgIhracKayitli.SelectedIndex})
        Assert.Equal({True, True, False}, {frm.chkIhracKayitliZorunlu.Checked, frm.chcNumuneOnayiZorunlu.Checked, frm.chcSatisSiparisFinans.Checked})
        Assert.Equal({"5", "0", "4", "0", "C1", "A3", "ADMIN"}, {frm.txtAlisSipNoTakip.Text, frm.txtSatisSipNoTakip.Text, frm.txtSatisFisTipi.Text,
                     frm.txtAlisFisTipi.Text, frm.txtAlisDefaultCari.Text, frm.txtFisAciklama3.Text, frm.txtPlasiyerKodu.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Ortam.Giris()
        Satir("", 54, 1)
        Satir("ADMIN", 1030, 1)
        Satir("ADMIN", 1031, 0, "ADMIN")
        Dim frm = Ac()
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullanici
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayılan.PerformClick()
            Assert.Equal({"Ayarlarını Sıfırlamak İstiyor Musunuz ..."}, d.Metinler)
        End Using
        Assert.Equal({"", "2"}, {frm.txtPlasiyerKodu.Text, frm.rbgIhracKayitli.SelectedIndex.ToString})
        Assert.True(frm.chkIhracKayitliZorunlu.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_iptal_pencereyi_tutar()
        Ortam.Giris()
        For Each degistir In New Action(Of FrmSiparisParametreler)() {Sub(f) f.txtPlasiyerKodu.Text = "X", Sub(f) f.RbgAlisEvrakKontrol.SelectedIndex = 1,
                                                                          Sub(f) f.rbgIhracKayitli.SelectedIndex = 0, Sub(f) f.chcNumuneOnayiZorunlu.Checked = True}
            Dim frm = Ac()
            degistir(frm)
            Using d As New Diyaloglar(Diyaloglar.Iptal)
                frm.btnKapat.PerformClick()
                Assert.Equal({"Kaydedilmemiş Değişiklikler Var. Kaydetmeden Çıkmak İstiyor Musunuz ..."}, d.Metinler)
            End Using
            Assert.True(frm.Visible)
            Using d As New Diyaloglar(Diyaloglar.Tamam)
                frm.btnKapat.PerformClick()
                Assert.Single(d.Metinler)
            End Using
            Assert.True(frm.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Secim_listeleri_alani_doldurur()
        Ortam.Giris()
        Kodlar()
        Dim frm = Ac()
        Dim satisTipleri As New List(Of String)
        Using d As New Diyaloglar(Diyaloglar.Sec("C2"), Diyaloglar.Listele(satisTipleri), Diyaloglar.Sec("3"), Diyaloglar.Sec("S1"), Diyaloglar.Sec("5"), Diyaloglar.Sec("ADMIN"))
            For Each alan In {frm.txtSatisDefaultCari, frm.txtSatisFisTipi, frm.txtAlisFisTipi, frm.txtFisOzelKod1, frm.txtSatisSipNoTakip, frm.txtPlasiyerKodu}
                alan.PerformClick(alan.Properties.Buttons(0))
            Next
            Assert.Equal(6, d.Metinler.Count)
        End Using
        Assert.Equal({"4|Satış"}, satisTipleri)
        Assert.Equal({"C2", "0", "3", "S1", "5", "ADMIN"}, {frm.txtSatisDefaultCari.Text, frm.txtSatisFisTipi.Text, frm.txtAlisFisTipi.Text,
                     frm.txtFisOzelKod1.Text, frm.txtSatisSipNoTakip.Text, frm.txtPlasiyerKodu.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Kullanici()
        Kodlar()
        Satir("", 54, 1)
        Satir("ADMIN", 1031, 0, "ADMIN")
        Dim frm = Ac()
        frm.txtFisAciklama2.Text = "K"
        Using New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
        End Using
        Kapat(frm)
        Assert.Equal({"|54|1||0", "ADMIN|1031|0|ADMIN|0", "KULL|1007|0||0", "KULL|1008|0||0", "KULL|1009|0||0", "KULL|1023|0||0", "KULL|1024|0|K|0", "KULL|1025|0||0",
                      "KULL|1026|0||0", "KULL|1027|0||0", "KULL|1028|0||0", "KULL|1029|0||0", "KULL|1030|2||0", "KULL|1031|0||0"}, Ortam.Satirlar(Modul))
    End Sub

    <Fact>
    Public Sub Olmayan_takip_no_fis_tipi_cari_ve_ters_donem_kaydi_durdurur()
        Ortam.Giris()
        Kodlar()
        Satir("ADMIN", 1031, 0, "ADMIN")
        Dim frm = Ac()
        frm.txtSatisSipNoTakip.Text = "6"
        Durur(frm, "Geçersiz Satış Siparişi Takip No Girdiniz ...")
        frm.Yeni()
        frm.txtSatisFisTipi.Text = "3"
        Durur(frm, "Geçersiz Satış Fiş Tipi Girdiniz ...")
        frm.Yeni()
        frm.txtAlisDefaultCari.Text = "YOK"
        Durur(frm, "Cari Kodu Bulunamadı : YOK")
        frm.Yeni()
        frm.dtDonemBasi.EditValue = #2/1/2024#
        frm.dtDonemSonu.EditValue = #1/1/2024#
        Durur(frm, "Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ...")
        Kapat(frm)
    End Sub

    Private Shared Sub Durur(frm As FrmSiparisParametreler, mesaj As String)
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({mesaj}, d.Metinler)
        End Using
        Assert.Equal({"ADMIN|1031|0|ADMIN|0"}, Ortam.Satirlar(Modul))
    End Sub

End Class
