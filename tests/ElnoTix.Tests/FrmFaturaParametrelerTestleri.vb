''' <summary>
''' Tests the invoice parameter form on module 5. Shared rows (empty user) below 1000 hold general
''' settings such as period dates and options, and only an administrator loads them. Rows 1013–1040
''' are per-user and fall back to the shared row with the same number when the user has none.
''' CariVeFisTipleri seeds the account and slip-type codes that saving and the pickers check. Durur
''' pins the rule that a rejected save writes nothing.
''' </summary>
Public Class FrmFaturaParametrelerTestleri
    Private Const Modul = 5

    Private Shared Function Ac() As FrmFaturaParametreler
        Return Ortam.Ac(Of FrmFaturaParametreler)("Fatura Parametreleri")
    End Function

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        ' Parameter 1 carries its value as a date through the tarih argument, and that date fills
        ' dtDonemBasi.
        Ortam.Ekle(Modul, "", 1, 0, tarih:=#1/2/2024#)
        Ortam.Ekle(Modul, "", 26, 2)
        Ortam.Ekle(Modul, "", 84, 1)
        ' There is no ADMIN row 1038, so this shared row supplies txtSatisDefaultCari for both
        ' users.
        Ortam.Ekle(Modul, "", 1038, 0, "ORTAK")
        Ortam.Ekle(Modul, "ADMIN", 1037, 0, "C1")
        ' The numeric value 3 appears as the text "3" in txtAlisFisTipi. KULL's 1032 row below
        ' stays out of ADMIN's txtFisAciklama1.
        Ortam.Ekle(Modul, "ADMIN", 1035, 3)
        Ortam.Ekle(Modul, "KULL", 1032, 0, "BASKASI")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal(#1/2/2024#, frm.dtDonemBasi.EditValue)
        Assert.Equal(2, frm.RgbDonemOncesiIslem.SelectedIndex)
        Assert.True(frm.chcAlisFaturaMiktarsiz.Checked)
        Assert.Equal({"C1", "ORTAK", "3", ""}, {frm.txtAlisDefaultCari.Text, frm.txtSatisDefaultCari.Text, frm.txtAlisFisTipi.Text, frm.txtFisAciklama1.Text})
        Ortam.Kapat(frm)

        ' For a non-administrator the general rows are not applied, so the date is Nothing and the
        ' shared 84 box stays off. With no 1037 row for KULL, the purchase account stays empty.
        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 84, 1)
        Ortam.Ekle(Modul, "", 1038, 0, "ORTAK")
        Ortam.Ekle(Modul, "KULL", 1032, 0, "BENIM")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        Assert.Null(frm.dtDonemBasi.EditValue)
        Assert.False(frm.chcAlisFaturaMiktarsiz.Checked)
        Assert.Equal({"", "ORTAK", "BENIM"}, {frm.txtAlisDefaultCari.Text, frm.txtSatisDefaultCari.Text, frm.txtFisAciklama1.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_ve_yeniden_acinca_gosterir()
        Ortam.Giris()
        ' After this call the tests rely on C2, 3 and 4 being accepted by saving and the pickers,
        ' and on YOK and 9 being rejected.
        Ortam.CariVeFisTipleri("FAT")
        Ortam.Ekle(Modul, "KULL", 1032, 0, "BASKASI")
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #1/1/2024#
        frm.dtDonemSonu.EditValue = #12/31/2024#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 1
        frm.chcSatisFaturaBedelsiz.Checked = True
        frm.chkFisOzelKod2Zorunlu.Checked = True
        frm.txtAlisFisTipi.Text = "3"
        frm.txtSatisDefaultCari.Text = "C2"
        frm.txtFisOzelKod3.Text = "OK3"
        frm.txtFisAciklama1.Text = "Açıklama"
        frm.RbgSatisEvrakKontrol.SelectedIndex = 2
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' The save writes eleven shared rows (1, 2, 26, 27, 81–87) and twelve ADMIN rows. For
        ' example, RgbDonemSonrasiIslem index 1 becomes |27|1, slip type 3 becomes 1035 value 3,
        ' C2 lands as text in 1038, and RbgSatisEvrakKontrol index 2 becomes 1040 value 2. The
        ' strings for rows 1 and 2 carry no date, so only the reopened form checks the stored
        ' dates.
        Assert.Equal({"|1|0||0", "|2|0||0", "|26|0||0", "|27|1||0", "|81|0||0", "|82|1||0", "|83|0||0", "|84|0||0", "|85|0||0", "|86|0||0", "|87|1||0",
                      "ADMIN|1013|0||0", "ADMIN|1014|0||0", "ADMIN|1015|0|OK3|0", "ADMIN|1032|0|Açıklama|0", "ADMIN|1033|0||0", "ADMIN|1034|0||0",
                      "ADMIN|1035|3||0", "ADMIN|1036|0||0", "ADMIN|1037|0||0", "ADMIN|1038|0|C2|0", "ADMIN|1039|0||0", "ADMIN|1040|2||0",
                      "KULL|1032|0|BASKASI|0"}, Ortam.Satirlar(Modul))

        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2}, {frm.RgbDonemSonrasiIslem.SelectedIndex, frm.RbgSatisEvrakKontrol.SelectedIndex})
        Assert.Equal({True, True, False}, {frm.chcSatisFaturaBedelsiz.Checked, frm.chkFisOzelKod2Zorunlu.Checked, frm.chcAlisFaturaMiktarsiz.Checked})
        Assert.Equal({"3", "C2", "OK3", "Açıklama"}, {frm.txtAlisFisTipi.Text, frm.txtSatisDefaultCari.Text, frm.txtFisOzelKod3.Text, frm.txtFisAciklama1.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Ortam.Giris()
        Ortam.Ekle(Modul, "", 84, 1)
        Ortam.Ekle(Modul, "ADMIN", 1037, 0, "C1")
        Ortam.Ekle(Modul, "ADMIN", 1039, 1)
        Dim frm = Ac()
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullanici
        ' The cancelled reset changes nothing, so C1 remains.
        Ortam.Bas(frm.btnVarsayılan, Diyaloglar.Iptal)
        Assert.Equal("C1", frm.txtAlisDefaultCari.Text)
        ' The confirmed reset on the user tab shows one dialog. It clears 1037's text and returns
        ' the 1039-backed radio to 0, while the shared 84 box is kept.
        Assert.Equal({Ortam.Sifirlansin}, Ortam.Bas(frm.btnVarsayılan, Diyaloglar.Tamam))
        Assert.Equal("", frm.txtAlisDefaultCari.Text)
        Assert.Equal(0, frm.RbgAlisEvrakKontrol.SelectedIndex)
        Assert.True(frm.chcAlisFaturaMiktarsiz.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_iptal_pencereyi_tutar()
        Ortam.Giris()
        Dim frm = Ac()
        frm.chcAlisFaturaMiktarsiz.Checked = True
        ' Cancelling returns just the unsaved-changes prompt and keeps the form open.
        Assert.Equal({Ortam.Kaydedilmemis}, Ortam.Bas(frm.btnKapat, Diyaloglar.Iptal))
        Assert.True(frm.Visible)
        ' The second close shows one prompt again, and Tamam disposes the form.
        Assert.Single(Ortam.Bas(frm.btnKapat, Diyaloglar.Tamam))
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Secim_listeleri_alani_doldurur()
        Ortam.Giris()
        Ortam.CariVeFisTipleri("FAT")
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD")
        ' Only F2 matches both module 5 and field 2, because F1 has another field and I2 another
        ' module. The captured list therefore shows the picker filters on both.
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (5, 2, 'F2'), (5, 1, 'F1'), (6, 2, 'I2')")
        Dim frm = Ac()
        Dim ozkodlar As New List(Of String)
        ' The four answers match four dialogs in order: the account picker, the slip-type picker,
        ' the captured first özel kod list, and the second list answered with F2.
        Using d As New Diyaloglar(Diyaloglar.Sec("C2"), Diyaloglar.Sec("4"), Diyaloglar.Listele(ozkodlar), Diyaloglar.Sec("F2"))
            Ortam.Dugme(frm.txtSatisDefaultCari)
            Ortam.Dugme(frm.txtSatisFisTipi)
            Ortam.Dugme(frm.txtFisOzelKod2)
            Ortam.Dugme(frm.txtFisOzelKod2)
            Assert.Equal(4, d.Metinler.Count)
        End Using
        ' Nothing follows the bar because the seeded row has no description.
        Assert.Equal({"F2|"}, ozkodlar)
        Assert.Equal({"C2", "4", "F2", ""}, {frm.txtSatisDefaultCari.Text, frm.txtSatisFisTipi.Text, frm.txtFisOzelKod2.Text, frm.txtAlisDefaultCari.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Ortam.KullaniciGiris()
        Ortam.CariVeFisTipleri("FAT")
        Ortam.Ekle(Modul, "", 84, 1)
        Ortam.Ekle(Modul, "ADMIN", 1037, 0, "C1")
        Dim frm = Ac()
        frm.txtFisAciklama2.Text = "K"
        Ortam.Kaydet(frm.btnKaydet)
        Ortam.Kapat(frm)
        ' The non-administrator's save leaves shared 84 and ADMIN's 1037 untouched and writes
        ' twelve KULL rows. Only 1033 carries text, the K typed into txtFisAciklama2.
        Assert.Equal({"|84|1||0", "ADMIN|1037|0|C1|0",
                      "KULL|1013|0||0", "KULL|1014|0||0", "KULL|1015|0||0", "KULL|1032|0||0", "KULL|1033|0|K|0", "KULL|1034|0||0",
                      "KULL|1035|0||0", "KULL|1036|0||0", "KULL|1037|0||0", "KULL|1038|0||0", "KULL|1039|0||0", "KULL|1040|0||0"}, Ortam.Satirlar(Modul))
    End Sub

    <Fact>
    Public Sub Olmayan_cari_fis_tipi_ve_ters_donem_kaydi_durdurur()
        Ortam.Giris()
        Ortam.CariVeFisTipleri("FAT")
        Ortam.Ekle(Modul, "ADMIN", 1037, 0, "C1")
        Dim frm = Ac()
        frm.txtAlisDefaultCari.Text = "YOK"
        Durur(frm, "Cari Kodu Bulunamadı : YOK")
        ' Each later case expects one message naming only the field just set, so the earlier bad
        ' value must not remain after Yeni.
        frm.Yeni()
        frm.txtSatisFisTipi.Text = "9"
        Durur(frm, "Geçersiz Satış Fiş Tipi Girdiniz ...")
        frm.Yeni()
        ' The start date is after the end date, so the save must refuse with Ortam.TersDonem.
        frm.dtDonemBasi.EditValue = #2/1/2024#
        frm.dtDonemSonu.EditValue = #1/1/2024#
        Durur(frm, Ortam.TersDonem)
        Ortam.Kapat(frm)
    End Sub

    ''' <summary>
    ''' Asserts exactly one dialog text after Tamam. It also asserts that the rows still equal the
    ''' single seeded ADMIN row, which shows the failed save wrote nothing.
    ''' </summary>
    Private Shared Sub Durur(frm As FrmFaturaParametreler, mesaj As String)
        Assert.Equal({mesaj}, Ortam.Bas(frm.btnKaydet, Diyaloglar.Tamam))
        Assert.Equal({"ADMIN|1037|0|C1|0"}, Ortam.Satirlar(Modul))
    End Sub

End Class
