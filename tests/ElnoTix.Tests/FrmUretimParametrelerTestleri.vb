Public Class FrmUretimParametrelerTestleri
    Private Shared ReadOnly Kaydedildi As String() = {"Kaydetmek İstiyor Musunuz ...", "Kayıt İşlemi Başarıyla Tamamlandı ..."}

    Private Shared Function Ac() As FrmUretimParametreler
        Return Ortam.Ac(Of FrmUretimParametreler)("Üretim Parametreleri")
    End Function

    Private Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    ''' <summary>Lays the codes the pickers list and signs the user in (KULL: a non-administrator).</summary>
    Private Shared Sub Giris(Optional kulKod As String = "ADMIN")
        Ortam.Giris()
        Ortam.Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", "KULL")
        Ortam.Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", "KULL", "Kullanıcı")
        Ortam.Calistir("DELETE FROM ELNOTIX..EVRAKNO WHERE EVRNOMODUL=9")
        Ortam.Calistir("INSERT INTO ELNOTIX..EVRAKNO (EVRNOMODUL, EVRSIRANO, EVRNOACIKLAMA) VALUES (9, 5, @p0)", "İş emri")
        Ortam.Calistir("DELETE FROM ELNOMASTER..URTGENFISTIP WHERE URTGENFTNO=3")
        Ortam.Calistir("INSERT INTO ELNOMASTER..URTGENFISTIP (URTGENFTNO, URTGENFTAD) VALUES (3, @p0)", "Üretim")
        Oturum(kulKod)
    End Sub

    Private Shared Sub Oturum(kulKod As String)
        Assert.True(Program.Giris(Ortam.BaglantiMetni, kulKod, "ELNOTIX", "ELNOMASTER"))
    End Sub

    Private Shared Sub Satir(konu As Integer, kulKod As String, deger As Integer, Optional tarih As Date = #1900-01-01#)
        Ortam.Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (9, @p0, @p1, @p2, '', @p3, 0)", konu, kulKod, deger, tarih)
    End Sub

    Private Shared Function Kaydet(frm As FrmUretimParametreler) As List(Of String)
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Return d.Metinler
        End Using
    End Function

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        Satir(1, "", 0, #2024-01-01#)
        Satir(30, "", 5)
        Satir(1003, "ADMIN", 7)
        Satir(1005, "", 6)
        Satir(1004, "KULL", 8)
        Using frm = Ac()
            Assert.True(frm.tabGenel.PageVisible)
            Assert.Equal(#2024-01-01#, frm.dtDonemBasi.EditValue)
            Assert.Equal({"5", "7", "6", ""}, {frm.txtIsEmriTakipNo.Text, frm.txtIsEmriAcmaFisTipi.Text, frm.txtUretimEmirAcmaFisTipi.Text, frm.txtIsEmriKapamaFisTipi.Text})
        End Using
        Oturum("KULL")
        Using frm = Ac()
            Assert.False(frm.tabGenel.PageVisible)
            Assert.Equal({"", "", "6", "8"}, {frm.txtIsEmriTakipNo.Text, frm.txtIsEmriAcmaFisTipi.Text, frm.txtUretimEmirAcmaFisTipi.Text, frm.txtIsEmriKapamaFisTipi.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_ekranin_satirlarini_yazar_ve_yeniden_acilista_gosterir()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-01-01#
        frm.dtDonemSonu.EditValue = #2024-12-31#
        frm.RgbDonemOncesiIslem.SelectedIndex = 1
        frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.txtIsEmriTakipNo.Text = "5"
        frm.txtIsEmriAcmaFisTipi.Text = "3"
        frm.txtIsEmriKapamaFisTipi.Text = "4"
        frm.txtUretimEmirAcmaFisTipi.Text = "6"
        Assert.Equal(Kaydedildi, Kaydet(frm))
        Kapat(frm)
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|1||0", "|4|2||0", "|30|5||0", "ADMIN|1003|3||0", "ADMIN|1004|4||0", "ADMIN|1005|6||0"}, Ortam.Satirlar(9))
        Using yeni = Ac()
            Assert.Equal(#2024-12-31#, yeni.dtDonemSonu.EditValue)
            Assert.Equal({1, 2}, {yeni.RgbDonemOncesiIslem.SelectedIndex, yeni.RgbDonemSonrasiIslem.SelectedIndex})
            Assert.Equal({"5", "3", "4", "6"}, {yeni.txtIsEmriTakipNo.Text, yeni.txtIsEmriAcmaFisTipi.Text, yeni.txtIsEmriKapamaFisTipi.Text, yeni.txtUretimEmirAcmaFisTipi.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_bos_takip_no_ve_fis_tipleriyle_sifir_yazar()
        Giris()
        Dim frm = Ac()
        Assert.Equal(Kaydedildi, Kaydet(frm))
        Kapat(frm)
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|0||0", "|4|0||0", "|30|0||0", "ADMIN|1003|0||0", "ADMIN|1004|0||0", "ADMIN|1005|0||0"}, Ortam.Satirlar(9))
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_genel_sekmeyi_temizler()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-01-01#
        frm.RgbDonemSonrasiIslem.SelectedIndex = 2
        frm.txtIsEmriTakipNo.Text = "5"
        Using New Diyaloglar(Diyaloglar.Iptal)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal("5", frm.txtIsEmriTakipNo.Text)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Null(frm.dtDonemBasi.EditValue)
        Assert.Equal(0, frm.RgbDonemSonrasiIslem.SelectedIndex)
        Assert.Equal("", frm.txtIsEmriTakipNo.Text)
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
        Dim degisiklikler As Action(Of FrmUretimParametreler)() = {Sub(f) f.dtDonemSonu.EditValue = #2024-01-01#, Sub(f) f.txtIsEmriKapamaFisTipi.Text = "3"}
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
    Public Sub Seciciler_evrak_no_ve_uretim_fis_tipini_alana_yazar()
        Giris()
        Using frm = Ac()
            Using New Diyaloglar(Diyaloglar.Sec("5"), Diyaloglar.Sec("3"), Diyaloglar.Sec("3"), Diyaloglar.Sec("3"))
                For Each b In {frm.txtIsEmriTakipNo, frm.txtIsEmriAcmaFisTipi, frm.txtIsEmriKapamaFisTipi, frm.txtUretimEmirAcmaFisTipi}
                    b.PerformClick(b.Properties.Buttons(0))
                Next
            End Using
            Assert.Equal({"5", "3", "3", "3"}, {frm.txtIsEmriTakipNo.Text, frm.txtIsEmriAcmaFisTipi.Text, frm.txtIsEmriKapamaFisTipi.Text, frm.txtUretimEmirAcmaFisTipi.Text})
            Kapat(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Kullanici_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Satir(3, "", 1)
        Satir(1003, "ADMIN", 7)
        Dim frm = Ac()
        frm.txtIsEmriKapamaFisTipi.Text = "4"
        Assert.Equal(Kaydedildi, Kaydet(frm))
        Kapat(frm)
        Assert.Equal({"|3|1||0", "ADMIN|1003|7||0", "KULL|1003|0||0", "KULL|1004|4||0", "KULL|1005|0||0"}, Ortam.Satirlar(9))
    End Sub

    <Fact>
    Public Sub Kaydet_ters_donemle_yazmaz()
        Giris()
        Dim frm = Ac()
        frm.dtDonemBasi.EditValue = #2024-12-31#
        frm.dtDonemSonu.EditValue = #2024-01-01#
        Assert.StartsWith("Dönem Başı Tarihi", Kaydet(frm).Single)
        Assert.Empty(Ortam.Satirlar(9))
        Kapat(frm)
    End Sub

End Class
