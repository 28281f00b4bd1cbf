Public Class FrmYerlesimTeklifParametrelerTestleri
    Private Shared ReadOnly Kaydedildi As String() = {"Kaydetmek İstiyor Musunuz ...", "Kayıt İşlemi Başarıyla Tamamlandı ..."}

    Private Shared Function Ac() As FrmYerlesimTeklifParametreler
        Return Ortam.Ac(Of FrmYerlesimTeklifParametreler)("Yerleşim Teklif Parametreleri")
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
        Ortam.Calistir("DELETE FROM ELNOTIX..OZKOD WHERE OZKODMODUL=12")
        Ortam.Calistir("INSERT INTO ELNOTIX..OZKOD (OZKODMODUL, OZKODALANNO, OZKOD) VALUES (12, 1, @p0), (12, 3, @p1)", "Y1", "Y3")
        Ortam.Calistir("DELETE FROM ELNOTIX..TEVKIFAT WHERE TEVKOD IN (@p0, @p1)", "T1", "T2")
        Ortam.Calistir("INSERT INTO ELNOTIX..TEVKIFAT (TEVKOD, TEVTIP, TEVAD) VALUES (@p0, 1, @p0), (@p1, 2, @p1)", "T1", "T2")
        Oturum(kulKod)
    End Sub

    Private Shared Sub Oturum(kulKod As String)
        Assert.True(Program.Giris(Ortam.BaglantiMetni, kulKod, "ELNOTIX", "ELNOMASTER"))
    End Sub

    Private Shared Sub Satir(konu As Integer, kulKod As String, tam As Integer, metin As String, sayi As Double)
        Ortam.Calistir("INSERT INTO ELNOTIX..TSABITLER (SABITMODUL, SABITKONU, SABITKULKOD, SABITINT, SABITSTR, SABITDATE, SABITDBL) VALUES (12, @p0, @p1, @p2, @p3, @p4, @p5)", konu, kulKod, tam, metin, #1900-01-01#, sayi)
    End Sub

    Private Shared Function Kaydet(frm As FrmYerlesimTeklifParametreler) As List(Of String)
        Using d As New Diyaloglar(Diyaloglar.Tamam, Diyaloglar.Tamam)
            frm.btnKaydet.PerformClick()
            Return d.Metinler
        End Using
    End Function

    <Fact>
    Public Sub Acilis_kullanicinin_ve_ortak_satirlari_yukler_genel_sekme_yalniz_yoneticiye()
        Giris()
        Satir(2, "", 1, "", 0)
        Satir(7, "", 0, "", 150)
        Satir(10, "", 0, "T1", 0)
        Satir(1002, "ADMIN", 0, "Y2", 0)
        Satir(1001, "KULL", 0, "kull", 0)
        Using frm = Ac()
            Assert.True(frm.tabGenel.PageVisible)
            Assert.True(frm.chkFisOzelKod2Zorunlu.Checked)
            Assert.Equal(150D, frm.txtlazerfiyat.EditValue)
            Assert.Equal({"T1", "Y2", ""}, {frm.txtTevfikatKod.Text, frm.txtFisOzelKod2.Text, frm.txtFisOzelKod1.Text})
        End Using
        Oturum("KULL")
        Using frm = Ac()
            Assert.False(frm.tabGenel.PageVisible)
            Assert.False(frm.chkFisOzelKod2Zorunlu.Checked)
            Assert.Equal(0D, frm.txtlazerfiyat.EditValue)
            Assert.Equal({"", "", "kull"}, {frm.txtTevfikatKod.Text, frm.txtFisOzelKod2.Text, frm.txtFisOzelKod1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Kaydet_ekranin_satirlarini_yazar_ve_yeniden_acilista_gosterir()
        Giris()
        Dim frm = Ac()
        frm.chkFisOzelKod3Zorunlu.Checked = True
        frm.chkFisOzelKod1Giris.Checked = True
        frm.txtlazerfiyat.EditValue = 100
        frm.txtBukumFiyat.EditValue = 200
        frm.txtFirefiyat.EditValue = 300
        frm.txtOksijenFiyat.EditValue = 400
        frm.txtTevfikatKod.Text = "T1"
        frm.txtFisOzelKod1.Text = "Y1"
        Assert.Equal(Kaydedildi, Kaydet(frm))
        Kapat(frm)
        Assert.Equal({"|1|0||0", "|2|0||0", "|3|1||0", "|4|1||0", "|5|0||0", "|6|0||0", "|7|0||100", "|8|0||200", "|9|0||300", "|10|0|T1|0", "|11|0||400",
                      "ADMIN|1001|0|Y1|0", "ADMIN|1002|0||0", "ADMIN|1003|0||0"}, Ortam.Satirlar(12))
        Using yeni = Ac()
            Assert.True(yeni.chkFisOzelKod3Zorunlu.Checked AndAlso yeni.chkFisOzelKod1Giris.Checked)
            Assert.False(yeni.chkFisOzelKod1Zorunlu.Checked)
            Assert.Equal({100D, 200D, 300D, 400D}, {yeni.txtlazerfiyat.EditValue, yeni.txtBukumFiyat.EditValue, yeni.txtFirefiyat.EditValue, yeni.txtOksijenFiyat.EditValue})
            Assert.Equal({"T1", "Y1"}, {yeni.txtTevfikatKod.Text, yeni.txtFisOzelKod1.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Varsayilan_onaydan_sonra_secili_sekmeyi_temizler()
        Giris()
        Dim frm = Ac()
        frm.chkFisOzelKod1Giris.Checked = True
        frm.txtFirefiyat.EditValue = 300
        frm.txtFisOzelKod1.Text = "Y1"
        Using New Diyaloglar(Diyaloglar.Iptal)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.True(frm.chkFisOzelKod1Giris.Checked)
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.False(frm.chkFisOzelKod1Giris.Checked)
        Assert.Equal(0D, frm.txtFirefiyat.EditValue)
        Assert.Equal("Y1", frm.txtFisOzelKod1.Text)
        frm.XtraTabControl1.SelectedTabPage = frm.tabKullaniciParametreleri
        Using New Diyaloglar(Diyaloglar.Tamam)
            frm.btnVarsayilan.PerformClick()
        End Using
        Assert.Equal("", frm.txtFisOzelKod1.Text)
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
        Dim degisiklikler As Action(Of FrmYerlesimTeklifParametreler)() = {
            Sub(f) f.txtFisOzelKod1.Text = "x", Sub(f) f.chkFisOzelKod2Giris.Checked = True, Sub(f) f.txtOksijenFiyat.EditValue = 5, Sub(f) f.txtTevfikatKod.Text = "T1"}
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
    Public Sub Seciciler_ozel_kod_ve_tevkifat_kodunu_alana_yazar()
        Giris()
        Using frm = Ac()
            Using New Diyaloglar(Diyaloglar.Sec("Y3"), Diyaloglar.Sec("T1"))
                frm.txtFisOzelKod3.PerformClick(frm.txtFisOzelKod3.Properties.Buttons(0))
                frm.txtTevfikatKod.PerformClick(frm.txtTevfikatKod.Properties.Buttons(0))
            End Using
            Assert.Equal({"Y3", "T1"}, {frm.txtFisOzelKod3.Text, frm.txtTevfikatKod.Text})
            Dim liste As New List(Of String)
            Using New Diyaloglar(Diyaloglar.Listele(liste))
                frm.txtTevfikatKod.PerformClick(frm.txtTevfikatKod.Properties.Buttons(0))
            End Using
            Assert.Equal({"T1|T1"}, liste)
            Kapat(frm)
        End Using
    End Sub

    <Fact>
    Public Sub Kullanici_kaydi_ortak_satirlari_korur()
        Giris("KULL")
        Satir(1, "", 1, "", 0)
        Satir(1001, "ADMIN", 0, "Y1", 0)
        Dim frm = Ac()
        frm.txtFisOzelKod2.Text = "K2"
        Assert.Equal(Kaydedildi, Kaydet(frm))
        Kapat(frm)
        Assert.Equal({"|1|1||0", "ADMIN|1001|0|Y1|0", "KULL|1001|0||0", "KULL|1002|0|K2|0", "KULL|1003|0||0"}, Ortam.Satirlar(12))
    End Sub

End Class
