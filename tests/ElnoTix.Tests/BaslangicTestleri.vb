Imports ObredexCommon

''' <summary>
''' Ortam.Giris must sign in the administrator; the screen count and titles checked below depend on
''' that.
''' </summary>
Public Class BaslangicTestleri

    <Fact>
    Public Sub Giris_yoneticiyi_tanir_ve_ana_pencere_ekranlari_listeler()
        Ortam.Giris()
        Assert.Equal(1, Islemler.KulInfo.KULADMIN)
        Using menu As New FrmAnaMenu
            Assert.Equal(15, menu.lstEkranlar.Items.Count)
            Assert.Contains("Servis Teklif Parametreleri", menu.lstEkranlar.Items.Cast(Of String))
            ' The screen is found by its visible title rather than a fixed index, and EkranAc must
            ' return the form it shows.
            Using frm = menu.EkranAc(menu.lstEkranlar.Items.IndexOf("Banka Parametreleri"))
                Assert.IsType(Of FrmBankaParametreler)(frm)
                Assert.True(frm.Visible)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub Kaydi_olmayan_kullanici_soylenir_ve_giris_olmaz()
        Ortam.Giris()
        ' Tamam answers the single expected message, and that message must name the unknown user.
        Using d As New Diyaloglar(Diyaloglar.Tamam)
            Assert.False(Program.Giris(Ortam.BaglantiMetni, "YOK", "ELNOTIX", "ELNOMASTER"))
            Assert.Contains("YOK", d.Metinler.Single)
        End Using
    End Sub

End Class
