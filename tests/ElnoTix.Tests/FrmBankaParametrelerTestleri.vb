Public Class FrmBankaParametrelerTestleri
    Private Const Kaydedilsin = "Kaydetmek İstiyor Musunuz ...", Kaydedildi = "Kayıt İşlemi Başarıyla Tamamlandı ..."

    Private Shared Function Ac() As FrmBankaParametreler
        Return Ortam.Ac(Of FrmBankaParametreler)("Banka Parametreleri")
    End Function

    Private Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    Private Shared Sub Ekle(kul As String, konu As Integer, int As Integer, str As String, Optional tarih As Date = #1/1/1900#)
        Ortam.Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (1, @p0, @p1, @p2, @p3, @p4, 0)", konu, kul, int, str, tarih)
    End Sub

    Private Shared Sub KullaniciGiris()
        Ortam.Giris()
        Ortam.Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", "KULL")
        Ortam.Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", "KULL", "Kullanıcı")
        Ortam.Giris("KULL")
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        Ekle("", 1, 0, "", #1/1/2024#) : Ekle("", 14, 2, "") : Ekle("", 33, 1, "")
        Ekle("ADMIN", 1013, 0, "OK1") : Ekle("ADMIN", 1012, 0, "Açıklama 3") : Ekle("BASKA", 1014, 0, "X")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal(#1/1/2024#, frm.dtDonemBasi.EditValue) : Assert.Null(frm.dtDonemSonu.EditValue)
        Assert.Equal(2, frm.RgbDonemSonrasiIslem.SelectedIndex) : Assert.True(frm.chkFisOzelKod2Zorunlu.Checked)
        Assert.Equal({"OK1", "", "Açıklama 3"}, {frm.txtFisOzelKod1.Text, frm.txtFisOzelKod2.Text, frm.txtFisAciklama3.Text})
        Kapat(frm)

        KullaniciGiris()
        Ekle("", 1, 0, "", #1/1/2024#) : Ekle("KULL", 1013, 0, "OK2")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.Null(frm.dtDonemBasi.EditValue) : Assert.Equal("OK2", frm.txtFisOzelKod1.Text)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acilinca_gosterir()
        Ortam.Giris()
        Ekle("BASKA", 1013, 0, "X")
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024# : frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemOncesiIslem.SelectedIndex = 1 : frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.chkFisOzelKod2Zorunlu.Checked = True
        frm.txtFisOzelKod1.Text = "OK1" : frm.txtFisAciklama3.Text = "Açk3"
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({Kaydedilsin, Kaydedildi}, d.Metinler)
        End Using
        Assert.Equal({"|1|0||0", "|2|0||0", "|13|1||0", "|14|2||0", "|32|0||0", "|33|1||0", "|34|0||0",
                      "ADMIN|1010|0||0", "ADMIN|1011|0||0", "ADMIN|1012|0|Açk3|0", "ADMIN|1013|0|OK1|0", "ADMIN|1014|0||0", "ADMIN|1015|0||0",
                      "BASKA|1013|0|X|0"}, Ortam.Satirlar(1))
        Kapat(frm)

        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2}, {frm.RgbDonemOncesiIslem.SelectedIndex, frm.RgbDonemSonrasiIslem.SelectedIndex})
        Assert.Equal({False, True, False}, {frm.chkFisOzelKod1Zorunlu.Checked, frm.chkFisOzelKod2Zorunlu.Checked, frm.chkFisOzelKod3Zorunlu.Checked})
        Assert.Equal({"OK1", "Açk3"}, {frm.txtFisOzelKod1.Text, frm.txtFisAciklama3.Text})
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaylaninca_secili_sekmeyi_temizler()
        Ortam.Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024# : frm.RgbDonemOncesiIslem.SelectedIndex = 2 : frm.chkFisOzelKod1Zorunlu.Checked = True
        frm.txtFisOzelKod1.Text = "OK1" : frm.txtFisAciklama1.Text = "A"
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            Assert.Equal("OK1", frm.txtFisOzelKod1.Text)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal({"", ""}, {frm.txtFisOzelKod1.Text, frm.txtFisAciklama1.Text})
        Assert.Equal(#1/1/2024#, frm.dtDonemBasi.EditValue)

        frm.XtraTabControl1.SelectedTabPage = frm.tabGenel
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Null(frm.dtDonemBasi.EditValue) : Assert.Equal(0, frm.RgbDonemOncesiIslem.SelectedIndex) : Assert.False(frm.chkFisOzelKod1Zorunlu.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_Iptal_acik_tutar_Tamam_kapatir()
        Ortam.Giris()
        Ekle("ADMIN", 1013, 0, "OK1")
        Dim frm = Ac()
        frm.txtFisAciklama1.Text = "A"
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            Assert.True(frm.IsDisposed)
            Assert.Equal(2, d.Metinler.Count)
            Assert.All(d.Metinler, Sub(m) Assert.StartsWith("Kaydedilmemiş Değişiklikler Var", m))
        End Using
        frm = Ac()
        Using d As New Diyaloglar()
            frm.btnKapat.PerformClick()
            Assert.True(frm.IsDisposed) : Assert.Empty(d.Metinler)
        End Using
    End Sub

    <Fact>
    Public Sub Ozel_kod_secici_alanin_kodlarini_listeler_ve_secileni_yazar()
        Ortam.Giris()
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKODMODUL=1 AND OZKODALANNO IN (6, 7) OR OZKOD='BK7'")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD, OZKODACIKLAMA) VALUES (1, 7, 'B7', 'Banka 7'), (1, 6, 'B6', 'Banka 6'), (4, 7, 'BK7', 'Kasa 7')")
        Dim frm = Ac()
        Dim liste As New List(Of String)
        Using d As New Diyaloglar(Diyaloglar.Listele(liste), Diyaloglar.Sec("B7"))
            frm.txtFisOzelKod2.PerformClick(frm.txtFisOzelKod2.Properties.Buttons(0))
            frm.txtFisOzelKod2.PerformClick(frm.txtFisOzelKod2.Properties.Buttons(0))
            Assert.DoesNotContain(d.Metinler, Function(m) m.StartsWith("Hata"))
        End Using
        Assert.Equal({"B7|Banka 7"}, liste)
        Assert.Equal("B7", frm.txtFisOzelKod2.Text)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Donem_basi_sonundan_ileriyse_kaydetmez()
        Ortam.Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2/1/2024# : frm.dtDonemSonu.EditValue = #1/1/2024#
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({"Dönem Başı Tarihi Dönem Sonu Tarihinden İleri Bir Tarih Olamaz ..."}, d.Metinler)
        End Using
        Assert.Empty(Ortam.Satirlar(1))
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        KullaniciGiris()
        Ekle("", 1, 0, "", #1/1/2024#) : Ekle("", 32, 1, "") : Ekle("KULL", 1010, 0, "Eski")
        Dim frm = Ac()
        frm.txtFisAciklama1.Text = "Yeni"
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({Kaydedilsin, Kaydedildi}, d.Metinler)
        End Using
        Assert.Equal({"|1|0||0", "|32|1||0", "KULL|1010|0|Yeni|0", "KULL|1011|0||0", "KULL|1012|0||0",
                      "KULL|1013|0||0", "KULL|1014|0||0", "KULL|1015|0||0"}, Ortam.Satirlar(1))
        Kapat(frm)
    End Sub

End Class
