''' <summary>
''' Tests the offer-parameters screen, which opens under two titles that share one form type but
''' keep their rows apart. "Teklif Parametreleri" uses module 8 and "Servis Teklif Parametreleri"
''' uses module 13. General keys 1 to 21 load and save only for an administrator, and user keys 1001
''' to 1012 (1008 is never written) belong to the signed-in user. The local Giris seeds an account,
''' two delivery types and module 8 special codes, then switches to the requested session. Tests
''' check loaded values, written rows, reset and close prompts, pickers and save validation.
''' </summary>
Public Class FrmTeklifParametrelerTestleri
    Private Shared Function Ac(Optional servis As Boolean = False) As FrmTeklifParametreler
        Return Ortam.Ac(Of FrmTeklifParametreler)(If(servis, "Servis Teklif Parametreleri", "Teklif Parametreleri"))
    End Function

    ''' <summary>Signs in (KULL: a non-administrator) and lays the codes the screen lists.</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        Ortam.Giris()
        Ortam.Kullanici()
        Ortam.Calistir("DELETE FROM ELNOTIX..CARKART WHERE CARKOD='C1'; INSERT INTO ELNOTIX..CARKART (CARKOD, CARUNVAN) VALUES ('C1', 'Cari')")
        ' No column list is given, so the values follow the table's column order: type number,
        ' then name.
        Ortam.Calistir("DELETE FROM ELNOTIX..TESLIMATTIP WHERE TESTIPNO IN (1, 2); INSERT INTO ELNOTIX..TESLIMATTIP VALUES (1, 'Kargo'), (2, 'Elden')")
        ' Codes OK1 and OK2 go to fields 1 and 2 of module 8, and the picker test chooses OK2 for
        ' txtFisOzelKod2.
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKODMODUL=8; INSERT INTO ELNOTIX..OZKOD VALUES (8, 1, 'OK1', ''), (8, 2, 'OK2', '')")
        Ortam.Oturum(kulKod)
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        Ortam.Ekle(8, "", 1, 0, tarih:=#2024-01-01#)
        Ortam.Ekle(8, "", 20, 2)
        Ortam.Ekle(8, "ADMIN", 1001, 0, "C1")
        ' The shared 1009 row selects delivery type 2. Both users see it as "Elden", since neither
        ' has a 1009 row of their own.
        Ortam.Ekle(8, "", 1009, 2)
        Ortam.Ekle(8, "KULL", 1005, 0, "kull")
        Using frm = Ac()
            Assert.Equal("Teklif Parametreleri", frm.Text)
            Assert.True(frm.tabGenel.PageVisible)
            Assert.Equal(#2024-01-01#, frm.dtDonemBasi.EditValue)
            ' Key 20's value 2 selects index 2 of RbgEvrakKontrol for ADMIN only; KULL sees 0
            ' below.
            Assert.Equal(2, frm.RbgEvrakKontrol.SelectedIndex)
            Assert.Equal({"C1", "Elden", ""}, {frm.txtDefaultCari.Text, frm.txtTeslimatSekli.Text, frm.txtFisAciklama1.Text})
        End Using
        Ortam.Oturum("KULL")
        Using frm = Ac()
            Assert.False(frm.tabGenel.PageVisible)
            Assert.Equal(0, frm.RbgEvrakKontrol.SelectedIndex)
            ' KULL does not get ADMIN's 1001 account but does get its own 1005 text.
            Assert.Equal({"", "Elden", "kull"}, {frm.txtDefaultCari.Text, frm.txtTeslimatSekli.Text, frm.txtFisAciklama1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_satirlari_yazar_yeniden_acilista_gosterir_servis_teklif_ayri_tutar()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-01-01#
        frm.dtDonemSonu.EditValue = #2024-12-31#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.chkFisOzelKod2Giris.Checked = True
        frm.chkPlasiyerKayitİzinVerme.Checked = True
        frm.chcSatisTeklifOdemePlaniZorunlu.Checked = True
        frm.txtDefaultCari.Text = "C1"
        frm.txtFisOzelKod3.Text = "OK3"
        frm.txtTeslimatSekli.EditValue = 1
        frm.rbgIhracKayitli.SelectedIndex = 1
        frm.txtPlasiyerKodu.Text = "P1"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' These are the general keys that end up non-zero after the edits. The rest of keys 1 to
        ' 21 are written as 0.
        Dim genel As New Dictionary(Of Integer, Integer) From {{4, 2}, {15, 1}, {19, 1}, {21, 1}}
        Dim beklenen = Enumerable.Range(1, 21).Select(Function(k) "|" & k & "|" & If(genel.ContainsKey(k), genel(k), 0) & "||0").ToList
        ' ADMIN's rows cover 1001 to 1012 without 1008. Key 1009 holds delivery type 1, 1010 radio
        ' index 1, 1004 the typed "OK3" and 1012 "P1".
        beklenen.AddRange({"1001|0|C1", "1002|0|", "1003|0|", "1004|0|OK3", "1005|0|", "1006|0|", "1007|0|", "1009|1|", "1010|1|", "1011|0|", "1012|0|P1"}.Select(Function(s) "ADMIN|" & s & "|0"))
        Assert.Equal(beklenen, Ortam.Satirlar(8))
        Using yeni = Ac()
            Assert.Equal(#2024-12-31#, yeni.dtDonemSonu.EditValue)
            Assert.Equal({2, 1}, {yeni.RgbDonemSonrasiIslem.SelectedIndex, yeni.rbgIhracKayitli.SelectedIndex})
            Assert.True(yeni.chkFisOzelKod2Giris.Checked AndAlso yeni.chkPlasiyerKayitİzinVerme.Checked AndAlso yeni.chcSatisTeklifOdemePlaniZorunlu.Checked)
            ' chkPlasiyerErisimKisit was not touched and reopens unchecked.
            Assert.False(yeni.chkPlasiyerErisimKisit.Checked)
            Assert.Equal({"C1", "OK3", "P1", "Kargo"}, {yeni.txtDefaultCari.Text, yeni.txtFisOzelKod3.Text, yeni.txtPlasiyerKodu.Text, yeni.txtTeslimatSekli.Text})
        End Using
        ' Servis teklif keeps its rows apart, under its own module.
        frm = Ac(True)
        ' The service variant opens with an empty account, because ADMIN's 1001 "C1" is stored
        ' under module 8.
        Assert.Equal({"Servis Teklif Parametreleri", ""}, {frm.Text, frm.txtDefaultCari.Text})
        frm.txtFisAciklama1.Text = "servis"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' Saving under module 13 leaves every module 8 row unchanged.
        Assert.Equal(beklenen, Ortam.Satirlar(8))
        Assert.Contains("ADMIN|1005|0|servis|0", Ortam.Satirlar(13))
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Dim frm = Ac()
        frm.chkFisOzelKod1Giris.Checked = True
        frm.txtFisAciklama1.Text = "A"
        frm.txtTeslimatSekli.EditValue = 2
        ' With the user tab selected, the reset covers only that tab.
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        ' Cancel keeps the typed text.
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Iptal)
        Assert.Equal("A", frm.txtFisAciklama1.Text)
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        Assert.Equal("", frm.txtFisAciklama1.Text)
        ' The delivery type resets to -1, while the general-tab checkbox survives.
        Assert.Equal(-1, frm.txtTeslimatSekli.EditValue)
        Assert.True(frm.chkFisOzelKod1Giris.Checked)
        frm.XtraTabControl1.SelectedTabPage = frm.tabGenel
        ' With the general tab selected, the reset clears its checkbox.
        Ortam.Bas(frm.btnVarsayilan, Diyaloglar.Tamam)
        Assert.False(frm.chkFisOzelKod1Giris.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        ' A form opened and closed without edits shows no message and ends up disposed.
        Assert.Empty(Ortam.Bas(frm.btnKapat))
        Assert.True(frm.IsDisposed)
        Dim degisiklikler As Action(Of FrmTeklifParametreler)() = {
            Sub(f) f.chkFisOzelKod1Giris.Checked = True, Sub(f) f.chcSatisTeklifOdemePlaniZorunlu.Checked = True, Sub(f) f.txtTeslimatSekli.EditValue = 1}
        For Each degistir In degisiklikler
            frm = Ac()
            degistir(frm)
            Assert.StartsWith("Kaydedilmemiş", Ortam.Bas(frm.btnKapat, Diyaloglar.Iptal).Single)
            Assert.True(frm.Visible)
            Ortam.Bas(frm.btnKapat, Diyaloglar.Tamam)
            Assert.True(frm.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Seciciler_secilen_kodu_alana_yazar_teslimat_tipleri_listelenir()
        Giris()
        Using frm = Ac()
            ' There is one answer per picker, used in the loop's order.
            Using New Diyaloglar(Diyaloglar.Sec("C1"), Diyaloglar.Sec("OK2"), Diyaloglar.Sec("ADMIN"))
                For Each b In {frm.txtDefaultCari, frm.txtFisOzelKod2, frm.txtPlasiyerKodu}
                    Ortam.Dugme(b)
                Next
            End Using
            Assert.Equal({"C1", "OK2", "ADMIN"}, {frm.txtDefaultCari.Text, frm.txtFisOzelKod2.Text, frm.txtPlasiyerKodu.Text})
            ' Typing the display name "Kargo" resolves to delivery type 1 in EditValue.
            frm.txtTeslimatSekli.Text = "Kargo"
            Assert.Equal(1, CInt(frm.txtTeslimatSekli.EditValue))
            Ortam.Kapat(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Kullanici_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Ortam.Ekle(8, "", 7, 1)
        Ortam.Ekle(8, "ADMIN", 1001, 0, "C1")
        Dim frm = Ac()
        frm.txtFisAciklama2.Text = "B"
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' KULL gets the default values: 1009 at -1 for no delivery type and 1010 at index 2, plus
        ' the typed "B" at 1006.
        Dim beklenen = {"1001|0|", "1002|0|", "1003|0|", "1004|0|", "1005|0|", "1006|0|B", "1007|0|", "1009|-1|", "1010|2|", "1011|0|", "1012|0|"}.Select(Function(s) "KULL|" & s & "|0")
        ' Shared key 7 and ADMIN's 1001 row stay as seeded, ahead of KULL's rows.
        Assert.Equal({"|7|1||0", "ADMIN|1001|0|C1|0"}.Concat(beklenen), Ortam.Satirlar(8))
    End Sub

    <Fact>
    Public Sub Kaydet_ters_donem_ve_olmayan_cari_ile_yazmaz()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-12-31#
        frm.dtDonemSonu.EditValue = #2024-01-01#
        Assert.StartsWith("Dönem Başı Tarihi", Ortam.Kaydet(frm.btnKaydet).Single)
        ' The dates are cleared so the next save gets past the period check and reaches the
        ' account check.
        frm.dtDonemSonu.EditValue = ""
        frm.dtDonemBasi.EditValue = ""
        frm.txtDefaultCari.Text = "YOK"
        Assert.Equal("Cari Kodu Bulunamadı : YOK", Ortam.Kaydet(frm.btnKaydet).Single)
        ' Neither rejected save wrote any module 8 row.
        Assert.Empty(Ortam.Satirlar(8))
        Ortam.Kapat(frm)
    End Sub

End Class
