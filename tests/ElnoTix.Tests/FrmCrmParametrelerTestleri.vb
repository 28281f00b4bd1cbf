Public Class FrmCrmParametrelerTestleri
    Private Const Kaydedilsin = "Kaydetmek İstiyor Musunuz ...", Kaydedildi = "Kayıt İşlemi Başarıyla Tamamlandı ..."

    Private Shared Function Ac() As FrmCrmParametreler
        Return Ortam.Ac(Of FrmCrmParametreler)("CRM Parametreleri")
    End Function

    Private Shared Sub Kapat(frm As Form)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.Close()
        End Using
        frm.Dispose()
    End Sub

    Private Shared Sub Ekle(kul As String, konu As Integer, int As Integer)
        Ortam.Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (10, @p0, @p1, @p2, '', '1900-01-01', 0)", konu, kul, int)
    End Sub

    Private Shared Sub KullaniciGiris()
        Ortam.Giris()
        Ortam.Calistir("DELETE FROM ELNOMASTER..KULKART WHERE KULKOD=@p0", "KULL")
        Ortam.Calistir("INSERT INTO ELNOMASTER..KULKART (KULKOD, KULAD, KULADMIN) VALUES (@p0, @p1, 0)", "KULL", "Kullanıcı")
        Ortam.Giris("KULL")
    End Sub

    <Fact>
    Public Sub Acilis_ortak_satiri_yukler_genel_sekme_yalniz_yoneticiye()
        Ortam.Giris()
        Ekle("", 1, 1)
        Dim frm = Ac()
        Assert.True(frm.tabGenel.PageVisible) : Assert.True(frm.chkDepartmanAktiviteGor.Checked)
        Kapat(frm)

        KullaniciGiris()
        Ekle("", 1, 1)
        frm = Ac()
        Assert.False(frm.tabGenel.PageVisible) : Assert.False(frm.chkDepartmanAktiviteGor.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kaydet_satiri_yazar_ve_yeniden_acilinca_gosterir()
        Ortam.Giris()
        Ekle("ADMIN", 1, 0) : Ekle("BASKA", 1, 0)
        Dim frm = Ac()
        frm.chkDepartmanAktiviteGor.Checked = True
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({Kaydedilsin, Kaydedildi}, d.Metinler)
        End Using
        Assert.Equal({"|1|1||0", "BASKA|1|0||0"}, Ortam.Satirlar(10))
        Kapat(frm)
        frm = Ac()
        Assert.True(frm.chkDepartmanAktiviteGor.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Varsayilan_onaylaninca_secili_sekmeyi_temizler()
        Ortam.Giris()
        Ekle("", 1, 1)
        Dim frm = Ac()
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.True(frm.chkDepartmanAktiviteGor.Checked)
        frm.XtraTabControl1.SelectedTabPage = frm.tabGenel
        Using New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
            Assert.True(frm.chkDepartmanAktiviteGor.Checked)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.False(frm.chkDepartmanAktiviteGor.Checked)
        Kapat(frm)
    End Sub

    <Fact>
    Public Sub Kapatirken_kaydedilmemis_degisiklik_sorar_Iptal_acik_tutar_Tamam_kapatir()
        Ortam.Giris()
        Ekle("", 1, 1)
        Dim frm = Ac()
        Using d As New Diyaloglar()
            frm.btnKapat.PerformClick()
            Assert.True(frm.IsDisposed) : Assert.Empty(d.Metinler)
        End Using
        frm = Ac()
        frm.chkDepartmanAktiviteGor.Checked = False
        Using d As New Diyaloglar(Diyaloglar.Iptal, Diyaloglar.Tamam)
            frm.btnKapat.PerformClick()
            Assert.True(frm.Visible)
            frm.btnKapat.PerformClick()
            Assert.True(frm.IsDisposed)
            Assert.Equal(2, d.Metinler.Count)
            Assert.All(d.Metinler, Sub(m) Assert.StartsWith("Kaydedilmemiş Değişiklikler Var", m))
        End Using
    End Sub

    <Fact>
    Public Sub Yonetici_olmayanin_kaydi_ortak_satiri_korur()
        KullaniciGiris()
        Ekle("", 1, 1) : Ekle("KULL", 1, 0)
        Dim frm = Ac()
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Assert.Equal({Kaydedilsin, Kaydedildi}, d.Metinler)
        End Using
        Assert.Equal({"|1|1||0"}, Ortam.Satirlar(10))
        Kapat(frm)
    End Sub

End Class
