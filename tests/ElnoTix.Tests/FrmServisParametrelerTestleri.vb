''' <summary>
''' Opens the service-parameters screen as an administrator and checks its starting layout. That
''' layout is two tab pages in order with the first one selected, ten visible editors and the
''' starting values of four of them. It also has one picker button on each of two editors and three
''' visible buttons.
''' </summary>
Public Class FrmServisParametrelerTestleri

    <Fact>
    Public Sub Acilis_sekmeleri_editorleri_ve_dugmeleri_gosterir()
        Ortam.Giris()
        Dim frm = Ortam.Ac(Of FrmServisParametreler)("Servis Parametreleri")
        Assert.True(frm.Visible)
        Assert.Equal({"Kullanıcı Parametreleri", "Genel Parametreler"}, frm.XtraTabControl1.TabPages.Select(Function(p) p.Text))
        Assert.Same(frm.XtraTabPage1, frm.XtraTabControl1.SelectedTabPage)
        Dim editorler As Control() = {frm.txtAlisFisTipi, frm.txtSatisFisTipi, frm.txtAlisDefaultCari, frm.txtSatisDefaultCari,
            frm.txtFisOzelKod1, frm.txtFisOzelKod2, frm.txtFisOzelKod3, frm.txtFisAciklama1, frm.txtFisAciklama2, frm.txtFisAciklama3}
        Assert.All(editorler, Sub(c) Assert.True(c.Visible, c.Name))
        ' With no rows seeded, the two slip-type boxes start at "0" and the two account boxes
        ' start empty.
        Assert.Equal({"0", "0", "", ""}, {frm.txtAlisFisTipi.Text, frm.txtSatisFisTipi.Text, frm.txtAlisDefaultCari.Text, frm.txtSatisDefaultCari.Text})
        Assert.All({frm.txtAlisFisTipi, frm.txtFisOzelKod1}, Sub(c) Assert.Single(c.Properties.Buttons))
        Assert.All({frm.SimpleButton1, frm.SimpleButton2, frm.SimpleButton3}, Sub(b) Assert.True(b.Visible))
        frm.Close()
        frm.Dispose()
    End Sub

End Class
