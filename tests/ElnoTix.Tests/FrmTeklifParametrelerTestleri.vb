Public Class FrmTeklifParametrelerTestleri
    Private Const Sabit = "INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, 0)"
    Private Shared ReadOnly Kaydedildi As String() = {"Kaydetmek İstiyor Musunuz ...", "Kayıt İşlemi Başarıyla Tamamlandı ..."}

    Private Shared Function Ac(Optional servis As Boolean = False) As FrmTeklifParametreler
        Return Ortam.Ac(Of FrmTeklifParametreler)(If(servis, "Servis Teklif Parametreleri", "Teklif Parametreleri"))
    End Function

    Private Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    ''' <summary>Signs in (KULL: a non-administrator) and lays the codes the screen lists.</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        Ortam.Giris()
        Ortam.Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", "KULL")
        Ortam.Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", "KULL", "Kullanıcı")
        Ortam.Calistir("DELETE FROM ELNOTIX..CARKART WHERE CARKOD=@p0", "C1")
        Ortam.Calistir("INSERT INTO ELNOTIX..CARKART (CARKOD, CARUNVAN) VALUES (@p0, @p1)", "C1", "Cari Bir")
        Ortam.Calistir("DELETE FROM ELNOTIX..TESLIMATTIP WHERE TESTIPNO IN (1, 2)")
        Ortam.Calistir("INSERT INTO ELNOTIX..TESLIMATTIP (TESTIPNO, TESTIPAD) VALUES (1, @p0), (2, @p1)", "Kargo", "Elden")
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKODMODUL=8")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (8, 1, @p0), (8, 2, @p1)", "OK1", "OK2")
        Oturum(kulKod)
    End Sub

    ''' <summary>Signs the user in as the start does, keeping the rows laid.</summary>
    Private Shared Sub Oturum(kulKod As String)
        Assert.True(Program.Giris(Ortam.BaglantiMetni, kulKod, "ELNOTIX", "ELNOMASTER"))
    End Sub

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        Ortam.Calistir(Sabit, 8, 1, "", 0, "", #2024-01-01#)
        Ortam.Calistir(Sabit, 8, 20, "", 2, "", #1900-01-01#)
        Ortam.Calistir(Sabit, 8, 1001, "ADMIN", 0, "C1", #1900-01-01#)
        Ortam.Calistir(Sabit, 8, 1009, "", 2, "", #1900-01-01#)
        Ortam.Calistir(Sabit, 8, 1005, "KULL", 0, "kull", #1900-01-01#)
        Using frm = Ac()
            Assert.Equal("Teklif Parametreleri", frm.Text)
            Assert.True(frm.tabGenel.PageVisible)
            Assert.Equal(#2024-01-01#, frm.dtDonemBasi.EditValue)
            Assert.Equal(2, frm.RbgEvrakKontrol.SelectedIndex)
            Assert.Equal("C1", frm.txtDefaultCari.Text)
            Assert.Equal("Elden", frm.txtTeslimatSekli.Text)
            Assert.Equal("", frm.txtFisAciklama1.Text)
        End Using
        Oturum("KULL")
        Using frm = Ac()
            Assert.False(frm.tabGenel.PageVisible)
            Assert.Equal(0, frm.RbgEvrakKontrol.SelectedIndex)
            Assert.Equal(2, CInt(frm.txtTeslimatSekli.EditValue))
            Assert.Equal("kull", frm.txtFisAciklama1.Text)
            Assert.Equal("", frm.txtDefaultCari.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_ekranin_satirlarini_yazar_ve_yeniden_acilista_gosterir()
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
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal(Kaydedildi, d.Metinler)
        End Using
        Kapat(frm)
        Dim genel As New Dictionary(Of Integer, Integer) From {{4, 2}, {15, 1}, {19, 1}, {21, 1}}
        Dim beklenen = Enumerable.Range(1, 21).Select(Function(k) "|" & k & "|" & If(genel.ContainsKey(k), genel(k), 0) & "||0").ToList
        beklenen.AddRange({"1001|0|C1", "1002|0|", "1003|0|", "1004|0|OK3", "1005|0|", "1006|0|", "1007|0|", "1009|1|", "1010|1|", "1011|0|", "1012|0|P1"}.Select(Function(s) "ADMIN|" & s & "|0"))
        Assert.Equal(beklenen, Ortam.Satirlar(8))
        Assert.Empty(Ortam.Satirlar(13))
        Using yeni = Ac()
            Assert.Equal(#2024-12-31#, yeni.dtDonemSonu.EditValue)
            Assert.Equal(2, yeni.RgbDonemSonrasiIslem.SelectedIndex)
            Assert.True(yeni.chkFisOzelKod2Giris.Checked AndAlso yeni.chkPlasiyerKayitİzinVerme.Checked AndAlso yeni.chcSatisTeklifOdemePlaniZorunlu.Checked)
            Assert.False(yeni.chkPlasiyerErisimKisit.Checked)
            Assert.Equal({"C1", "OK3", "P1", "Kargo"}, {yeni.txtDefaultCari.Text, yeni.txtFisOzelKod3.Text, yeni.txtPlasiyerKodu.Text, yeni.txtTeslimatSekli.Text})
            Assert.Equal(1, yeni.rbgIhracKayitli.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub Teklif_ve_servis_teklif_satirlari_ayri_tutulur()
        Giris()
        Ortam.Calistir(Sabit, 8, 1005, "ADMIN", 0, "teklif", #1900-01-01#)
        Dim frm = Ac(True)
        Assert.Equal("Servis Teklif Parametreleri", frm.Text)
        Assert.Equal("", frm.txtFisAciklama1.Text)
        frm.txtFisAciklama1.Text = "servis"
        Using New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
        End Using
        Kapat(frm)
        Assert.Equal({"ADMIN|1005|0|teklif|0"}, Ortam.Satirlar(8))
        Assert.Contains("ADMIN|1005|0|servis|0", Ortam.Satirlar(13))
        Using t = Ac(), s = Ac(True)
            Assert.Equal("teklif", t.txtFisAciklama1.Text)
            Assert.Equal("servis", s.txtFisAciklama1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Dim frm = Ac()
        frm.chkFisOzelKod1Giris.Checked = True
        frm.txtFisAciklama1.Text = "A"
        frm.txtTeslimatSekli.EditValue = 2
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        Using New Diyaloglar(Diyaloglar.Iptal)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal("A", frm.txtFisAciklama1.Text)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal("", frm.txtFisAciklama1.Text)
        Assert.Equal(-1, frm.txtTeslimatSekli.EditValue)
        Assert.True(frm.chkFisOzelKod1Giris.Checked)
        frm.XtraTabControl1.SelectedTabPage = frm.tabGenel
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.False(frm.chkFisOzelKod1Giris.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapat_degisiklik_varsa_sorar_iptal_pencereyi_tutar_tamam_kapatir()
        Giris()
        Dim frm = Ac()
        Using d As New Diyaloglar()
            frm.btnKapat.PerformClick()
            Assert.Empty(d.Metinler)
        End Using
        Assert.True(frm.IsDisposed)
        Dim degisiklikler As Action(Of FrmTeklifParametreler)() = {
            Sub(f) f.txtFisAciklama1.Text = "x", Sub(f) f.chkFisOzelKod1Giris.Checked = True, Sub(f) f.chcSatisTeklifOdemePlaniZorunlu.Checked = True,
            Sub(f) f.RbgEvrakKontrol.SelectedIndex = 1, Sub(f) f.txtTeslimatSekli.EditValue = 1}
        For Each degistir In degisiklikler
            frm = Ac()
            degistir(frm)
            Using d As New Diyaloglar(Diyaloglar.Iptal)
                frm.btnKapat.PerformClick()
                Assert.StartsWith("Kaydedilmemiş", d.Metinler.Single)
            End Using
            Assert.True(frm.Visible)
            Using New Diyaloglar(Diyaloglar.Tamam)
                frm.btnKapat.PerformClick()
            End Using
            Assert.True(frm.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Seciciler_secilen_kodu_alana_yazar_teslimat_tipleri_listelenir()
        Giris()
        Using frm = Ac()
            Using New Diyaloglar(Diyaloglar.Sec("C1"), Diyaloglar.Sec("OK2"), Diyaloglar.Sec("ADMIN"))
                For Each b In {frm.txtDefaultCari, frm.txtFisOzelKod2, frm.txtPlasiyerKodu}
                    b.PerformClick(b.Properties.Buttons(0))
                Next
            End Using
            Assert.Equal({"C1", "OK2", "ADMIN"}, {frm.txtDefaultCari.Text, frm.txtFisOzelKod2.Text, frm.txtPlasiyerKodu.Text})
            frm.txtTeslimatSekli.Text = "Kargo"
            Assert.Equal(1, CInt(frm.txtTeslimatSekli.EditValue))
            Kapat(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Kullanici_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Ortam.Calistir(Sabit, 8, 7, "", 1, "", #1900-01-01#)
        Ortam.Calistir(Sabit, 8, 1001, "ADMIN", 0, "C1", #1900-01-01#)
        Dim frm = Ac()
        frm.txtFisAciklama2.Text = "B"
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal(Kaydedildi, d.Metinler)
        End Using
        Kapat(frm)
        Dim beklenen = {"1001|0|", "1002|0|", "1003|0|", "1004|0|", "1005|0|", "1006|0|B", "1007|0|", "1009|-1|", "1010|2|", "1011|0|", "1012|0|"}.Select(Function(s) "KULL|" & s & "|0")
        Assert.Equal({"|7|1||0", "ADMIN|1001|0|C1|0"}.Concat(beklenen), Ortam.Satirlar(8))
    End Sub

    <Fact>
    Public Sub Kaydet_ters_donem_ve_olmayan_cari_ile_yazmaz()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-12-31#
        frm.dtDonemSonu.EditValue = #2024-01-01#
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.StartsWith("Dönem Başı Tarihi", d.Metinler.Single)
        End Using
        frm.dtDonemSonu.EditValue = ""
        frm.dtDonemBasi.EditValue = ""
        frm.txtDefaultCari.Text = "YOK"
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal("Cari Kodu Bulunamadı : YOK", d.Metinler.Single)
        End Using
        Assert.Empty(Ortam.Satirlar(8))
        Kapat(frm)
    End Sub

End Class
