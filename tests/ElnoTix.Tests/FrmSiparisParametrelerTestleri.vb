''' <summary>
''' Tests the order-parameters screen against module 7. General keys below 1000 load and save only
''' for an administrator, while per-user keys from 1007 up belong to the signed-in user. Kodlar
''' seeds the lookup tables that the pickers list and that the save validates against. Each test
''' seeds rows with Ortam.Ekle, opens the form with Ac and drives controls or buttons. It then
''' compares the module's rows from Ortam.Satirlar or the controls of the reopened form. Dialog
''' answers are queued through Diyaloglar and used in the order the form asks for them.
''' </summary>
Public Class FrmSiparisParametrelerTestleri
    Private Const Modul = 7

    Private Shared Function Ac() As FrmSiparisParametreler
        Return Ortam.Ac(Of FrmSiparisParametreler)("Sipariş Parametreleri")
    End Function

    ''' <summary>Accounts, order slip types (tip 1 purchase, 2 sales; ACKAPA 1 open) and tracking numbers (0 the default series).</summary>
    Private Shared Sub Kodlar()
        ' Each table is emptied first, so the seeded codes are the only ones a picker or a
        ' validation can find.
        For Each tablo In {"ELNOTIX..CARKART", "ELNOMASTER..SIPGENFISTIP", "ELNOTIX..EVRAKNO", "ELNOTIX..OZKOD"}
            Ortam.Calistir("DELETE FROM " & tablo)
        Next
        Ortam.Calistir("INSERT INTO ELNOTIX..CARKART (CARKOD, CARUNVAN) VALUES ('C1', 'Alıcı'), ('C2', 'Satıcı')")
        ' Type 5 is a sales type but closed, and type 3 is a purchase type. Of these three, the
        ' sales-type picker test lists only "4|Satış".
        Ortam.Calistir("INSERT INTO ELNOMASTER..SIPGENFISTIP (SIPGENFTNO, SIPGENFTAD, SIPGENFTTIP, SIPGENFTACKAPA) VALUES (3, 'Alış', 1, 1), (4, 'Satış', 2, 1), (5, 'Kapalı', 2, 0)")
        ' Series 6 belongs to module 8, so the save check rejects "6" as a sales tracking number
        ' of module 7.
        Ortam.Calistir("INSERT INTO ELNOTIX..EVRAKNO (EVRNOMODUL, EVRSIRANO, EVRNOACIKLAMA) VALUES (7, 0, 'Varsayılan'), (7, 5, 'Beş'), (8, 6, 'Teklif')")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (15, 1, 'S1'), (7, 1, 'X1')")
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        ' Shared key 2 carries the period-end date shown in dtDonemSonu.
        Ortam.Ekle(Modul, "", 2, 0, tarih:=#3/4/2024#)
        Ortam.Ekle(Modul, "", 8, 5)
        Ortam.Ekle(Modul, "", 61, 1)
        Ortam.Ekle(Modul, "", 1029, 0, "ORTAK")
        Ortam.Ekle(Modul, "ADMIN", 1027, 3)
        Ortam.Ekle(Modul, "ADMIN", 1030, 1)
        ' KULL's row for key 1031 is ignored for ADMIN, so txtPlasiyerKodu stays empty.
        Ortam.Ekle(Modul, "KULL", 1031, 0, "BASKASI")
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible)
        Assert.Equal(#3/4/2024#, frm.dtDonemSonu.EditValue)
        Assert.True(frm.chcAlisSiparisFinans.Checked)
        ' Key 8 feeds txtAlisSipNoTakip and ADMIN's 1027 row gives txtAlisFisTipi "3". The shared
        ' 1029 row supplies the account because ADMIN has no row of its own for that key.
        Assert.Equal({"5", "3", "ORTAK", ""}, {frm.txtAlisSipNoTakip.Text, frm.txtAlisFisTipi.Text, frm.txtSatisDefaultCari.Text, frm.txtPlasiyerKodu.Text})
        Assert.Equal(1, frm.rbgIhracKayitli.SelectedIndex)
        Ortam.Kapat(frm)

        Ortam.KullaniciGiris()
        Ortam.Ekle(Modul, "", 8, 5)
        Ortam.Ekle(Modul, "KULL", 1027, 6)
        ' KULL's own 1027 value 6 wins over the shared value 3.
        Ortam.Ekle(Modul, "", 1027, 3)
        Ortam.Ekle(Modul, "", 1029, 0, "ORTAK")
        Ortam.Ekle(Modul, "KULL", 1031, 0, "BENIM")
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible)
        ' The shared key 8 row is not read for a plain user, so txtAlisSipNoTakip shows "0".
        ' Shared 1029 still fills txtSatisDefaultCari.
        Assert.Equal({"0", "6", "ORTAK", "BENIM"}, {frm.txtAlisSipNoTakip.Text, frm.txtAlisFisTipi.Text, frm.txtSatisDefaultCari.Text, frm.txtPlasiyerKodu.Text})
        Ortam.Kapat(frm)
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
        Assert.Equal({Ortam.Kaydedilsin, Ortam.Kaydedildi}, Ortam.Kaydet(frm.btnKaydet))
        Ortam.Kapat(frm)
        ' These are the general keys whose stored value is not 0 after the edits above. Every
        ' other general key is written as 0.
        Dim degisen As New Dictionary(Of Integer, Integer) From {{4, 1}, {8, 5}, {54, 1}, {60, 2}, {65, 1}}
        ' Enumerable.Range(45, 21) yields keys 45 through 65, giving 27 general rows in all, such
        ' as "|8|5||0" and "|9|0||0".
        Dim genel = {1, 2, 3, 4, 8, 9}.Concat(Enumerable.Range(45, 21)).Select(Function(k) "|" & k & "|" & If(degisen.ContainsKey(k), degisen(k), 0) & "||0")
        ' In ADMIN's rows, 1026 holds sales type 4, 1025 the text "A3", 1028 the account "C1",
        ' 1030 index 1 and 1031 "ADMIN". The untouched keys are written with 0 and an empty text.
        Dim kullanici = {"ADMIN|1007|0||0", "ADMIN|1008|0||0", "ADMIN|1009|0||0", "ADMIN|1023|0||0", "ADMIN|1024|0||0", "ADMIN|1025|0|A3|0",
                         "ADMIN|1026|4||0", "ADMIN|1027|0||0", "ADMIN|1028|0|C1|0", "ADMIN|1029|0||0", "ADMIN|1030|1||0", "ADMIN|1031|0|ADMIN|0"}
        Assert.Equal(genel.Concat(kullanici), Ortam.Satirlar(Modul))

        frm = Ac()
        Assert.Equal({#1/1/2024#, #12/31/2024#}, {frm.dtDonemBasi.EditValue, frm.dtDonemSonu.EditValue})
        Assert.Equal({1, 2, 1}, {frm.RgbDonemSonrasiIslem.SelectedIndex, frm.RbgSatisEvrakKontrol.SelectedIndex, frm.rbgIhracKayitli.SelectedIndex})
        Assert.Equal({True, True, False}, {frm.chkIhracKayitliZorunlu.Checked, frm.chcNumuneOnayiZorunlu.Checked, frm.chcSatisSiparisFinans.Checked})
        ' The emptied txtSatisSipNoTakip and the untouched txtAlisFisTipi both reopen as "0".
        Assert.Equal({"5", "0", "4", "0", "C1", "A3", "ADMIN"}, {frm.txtAlisSipNoTakip.Text, frm.txtSatisSipNoTakip.Text, frm.txtSatisFisTipi.Text,
                     frm.txtAlisFisTipi.Text, frm.txtAlisDefaultCari.Text, frm.txtFisAciklama3.Text, frm.txtPlasiyerKodu.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Ortam.Giris()
        Ortam.Ekle(Modul, "", 54, 1)
        Ortam.Ekle(Modul, "ADMIN", 1030, 1)
        Ortam.Ekle(Modul, "ADMIN", 1031, 0, "ADMIN")
        Dim frm = Ac()
        ' Selecting the user tab limits the reset to that tab's controls.
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullanici
        Assert.Equal({Ortam.Sifirlansin}, Ortam.Bas(frm.btnVarsayılan, Diyaloglar.Tamam))
        ' After the OK answer, the user-tab values return to their defaults: an empty
        ' txtPlasiyerKodu and option 2. The general-tab checkbox loaded from key 54 stays checked.
        Assert.Equal({"", "2"}, {frm.txtPlasiyerKodu.Text, frm.rbgIhracKayitli.SelectedIndex.ToString})
        Assert.True(frm.chkIhracKayitliZorunlu.Checked)
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_iptal_pencereyi_tutar()
        Ortam.Giris()
        ' There are four kinds of edit: a text box, two radio groups and a checkbox. Each one
        ' alone must mark the form as changed.
        For Each degistir In New Action(Of FrmSiparisParametreler)() {Sub(f) f.txtPlasiyerKodu.Text = "X", Sub(f) f.RbgAlisEvrakKontrol.SelectedIndex = 1,
                                                                          Sub(f) f.rbgIhracKayitli.SelectedIndex = 0, Sub(f) f.chcNumuneOnayiZorunlu.Checked = True}
            Dim frm = Ac()
            degistir(frm)
            ' Cancel on the unsaved-changes prompt keeps the form open. The second click, answered
            ' OK, shows one message and disposes the form.
            Assert.Equal({Ortam.Kaydedilmemis}, Ortam.Bas(frm.btnKapat, Diyaloglar.Iptal))
            Assert.True(frm.Visible)
            Assert.Single(Ortam.Bas(frm.btnKapat, Diyaloglar.Tamam))
            Assert.True(frm.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Secim_listeleri_alani_doldurur()
        Ortam.Giris()
        Kodlar()
        Dim frm = Ac()
        Dim satisTipleri As New List(Of String)
        ' There are six answers, one per picker button in the loop's order. The Listele answer
        ' only records the offered rows, so txtSatisFisTipi keeps "0".
        Using d As New Diyaloglar(Diyaloglar.Sec("C2"), Diyaloglar.Listele(satisTipleri), Diyaloglar.Sec("3"), Diyaloglar.Sec("S1"), Diyaloglar.Sec("5"), Diyaloglar.Sec("ADMIN"))
            For Each alan In {frm.txtSatisDefaultCari, frm.txtSatisFisTipi, frm.txtAlisFisTipi, frm.txtFisOzelKod1, frm.txtSatisSipNoTakip, frm.txtPlasiyerKodu}
                Ortam.Dugme(alan)
            Next
            Assert.Equal(6, d.Metinler.Count)
        End Using
        ' Only open sales types are offered, because type 3 is a purchase type and type 5 is
        ' closed.
        Assert.Equal({"4|Satış"}, satisTipleri)
        Assert.Equal({"C2", "0", "3", "S1", "5", "ADMIN"}, {frm.txtSatisDefaultCari.Text, frm.txtSatisFisTipi.Text, frm.txtAlisFisTipi.Text,
                     frm.txtFisOzelKod1.Text, frm.txtSatisSipNoTakip.Text, frm.txtPlasiyerKodu.Text})
        Ortam.Kapat(frm)
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satirlari_korur()
        Ortam.KullaniciGiris()
        Kodlar()
        Ortam.Ekle(Modul, "", 54, 1)
        Ortam.Ekle(Modul, "ADMIN", 1031, 0, "ADMIN")
        Dim frm = Ac()
        frm.txtFisAciklama2.Text = "K"
        Ortam.Kaydet(frm.btnKaydet)
        Ortam.Kapat(frm)
        ' A plain user's save writes only KULL's rows 1007 to 1031 and keeps shared key 54 and
        ' ADMIN's 1031 row. Key 1030 is written as 2, the option shown when the user has no row of
        ' their own.
        Assert.Equal({"|54|1||0", "ADMIN|1031|0|ADMIN|0", "KULL|1007|0||0", "KULL|1008|0||0", "KULL|1009|0||0", "KULL|1023|0||0", "KULL|1024|0|K|0", "KULL|1025|0||0",
                      "KULL|1026|0||0", "KULL|1027|0||0", "KULL|1028|0||0", "KULL|1029|0||0", "KULL|1030|2||0", "KULL|1031|0||0"}, Ortam.Satirlar(Modul))
    End Sub

    <Fact>
    Public Sub Olmayan_takip_no_fis_tipi_cari_ve_ters_donem_kaydi_durdurur()
        Ortam.Giris()
        Kodlar()
        Ortam.Ekle(Modul, "ADMIN", 1031, 0, "ADMIN")
        Dim frm = Ac()
        ' Each case below changes one field after frm.Yeni(). Durur then expects exactly one
        ' message and an unchanged table.
        frm.txtSatisSipNoTakip.Text = "6"
        Durur(frm, "Geçersiz Satış Siparişi Takip No Girdiniz ...")
        frm.Yeni()
        ' Type 3 exists but is a purchase type, so it fails as a sales slip type.
        frm.txtSatisFisTipi.Text = "3"
        Durur(frm, "Geçersiz Satış Fiş Tipi Girdiniz ...")
        frm.Yeni()
        frm.txtAlisDefaultCari.Text = "YOK"
        Durur(frm, "Cari Kodu Bulunamadı : YOK")
        frm.Yeni()
        frm.dtDonemBasi.EditValue = #2/1/2024#
        frm.dtDonemSonu.EditValue = #1/1/2024#
        Durur(frm, Ortam.TersDonem)
        Ortam.Kapat(frm)
    End Sub

    ''' <summary>
    ''' Asserts that the save shows only the given message and that the table still holds just the
    ''' row seeded before the form opened.
    ''' </summary>
    Private Shared Sub Durur(frm As FrmSiparisParametreler, mesaj As String)
        Assert.Equal({mesaj}, Ortam.Bas(frm.btnKaydet, Diyaloglar.Tamam))
        Assert.Equal({"ADMIN|1031|0|ADMIN|0"}, Ortam.Satirlar(Modul))
    End Sub

End Class
