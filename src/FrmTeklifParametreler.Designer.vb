Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTeklifParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTeklifParametreler))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions3 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject9 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject10 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject11 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject12 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions4 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject13 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject14 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject15 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject16 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions5 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject17 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject18 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject19 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject20 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions6 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject21 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject22 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject23 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject24 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions7 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject25 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject26 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject27 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject28 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkPlasiyerKayitİzinVerme = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPlasiyerErisimKisit = New DevExpress.XtraEditors.CheckEdit()
        Me.chkYurtDisiKdvVarMi = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod3Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIhracKayitliZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.SeparatorControl7 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.chkPlasiyerKoduZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAlisTeklifMiktarsizGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSatisTeklifMiktarsizGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAlisTeklifBedelsizGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSatisTeklifBedelsizGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.RbgEvrakKontrol = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.RgbDonemSonrasiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.RgbDonemOncesiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.dtDonemBasi = New DevExpress.XtraEditors.DateEdit()
        Me.dtDonemSonu = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.tabKullaniciParametreleri = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rbgIhracKayitli = New DevExpress.XtraEditors.RadioGroup()
        Me.chkSatinalmaTalepOlustur = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.txtTeslimatSekli = New DevExpress.XtraEditors.LookUpEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayilan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDefaultCari = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtPlasiyerKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisAciklama3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFisAciklama2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFisAciklama1 = New DevExpress.XtraEditors.TextEdit()
        Me.chcSatisTeklifOdemePlaniZorunlu = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkPlasiyerKayitİzinVerme.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlasiyerErisimKisit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkYurtDisiKdvVarMi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIhracKayitliZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlasiyerKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAlisTeklifMiktarsizGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSatisTeklifMiktarsizGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAlisTeklifBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSatisTeklifBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.RbgEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullaniciParametreleri.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbgIhracKayitli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSatinalmaTalepOlustur.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeslimatSekli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDefaultCari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlasiyerKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisTeklifOdemePlaniZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(632, 611)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullaniciParametreleri})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl1)
        Me.tabGenel.Controls.Add(Me.GroupControl3)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(630, 585)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chcSatisTeklifOdemePlaniZorunlu)
        Me.GroupControl1.Controls.Add(Me.chkPlasiyerKayitİzinVerme)
        Me.GroupControl1.Controls.Add(Me.chkPlasiyerErisimKisit)
        Me.GroupControl1.Controls.Add(Me.chkYurtDisiKdvVarMi)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod3Giris)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod2Giris)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod1Giris)
        Me.GroupControl1.Controls.Add(Me.chkIhracKayitliZorunlu)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl7)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl6)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl4)
        Me.GroupControl1.Controls.Add(Me.chkPlasiyerKoduZorunlu)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod3Zorunlu)
        Me.GroupControl1.Controls.Add(Me.chkAlisTeklifMiktarsizGiris)
        Me.GroupControl1.Controls.Add(Me.chkSatisTeklifMiktarsizGiris)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod1Zorunlu)
        Me.GroupControl1.Controls.Add(Me.chkFisOzelKod2Zorunlu)
        Me.GroupControl1.Controls.Add(Me.chkAlisTeklifBedelsizGiris)
        Me.GroupControl1.Controls.Add(Me.chkSatisTeklifBedelsizGiris)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl1.Location = New System.Drawing.Point(20, 202)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(605, 372)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Zorunlu Alan"
        '
        'chkPlasiyerKayitİzinVerme
        '
        Me.chkPlasiyerKayitİzinVerme.EnterMoveNextControl = True
        Me.chkPlasiyerKayitİzinVerme.Location = New System.Drawing.Point(9, 286)
        Me.chkPlasiyerKayitİzinVerme.Name = "chkPlasiyerKayitİzinVerme"
        Me.chkPlasiyerKayitİzinVerme.Properties.Caption = "Başka Plasiyer Kaydına İzin Verme"
        Me.chkPlasiyerKayitİzinVerme.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPlasiyerKayitİzinVerme.Size = New System.Drawing.Size(362, 20)
        Me.chkPlasiyerKayitİzinVerme.TabIndex = 14
        Me.chkPlasiyerKayitİzinVerme.Tag = "13"
        '
        'chkPlasiyerErisimKisit
        '
        Me.chkPlasiyerErisimKisit.EnterMoveNextControl = True
        Me.chkPlasiyerErisimKisit.Location = New System.Drawing.Point(9, 260)
        Me.chkPlasiyerErisimKisit.Name = "chkPlasiyerErisimKisit"
        Me.chkPlasiyerErisimKisit.Properties.Caption = "Plasiyer Erişim Kısıtlaması"
        Me.chkPlasiyerErisimKisit.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPlasiyerErisimKisit.Size = New System.Drawing.Size(362, 20)
        Me.chkPlasiyerErisimKisit.TabIndex = 13
        Me.chkPlasiyerErisimKisit.Tag = "13"
        '
        'chkYurtDisiKdvVarMi
        '
        Me.chkYurtDisiKdvVarMi.EnterMoveNextControl = True
        Me.chkYurtDisiKdvVarMi.Location = New System.Drawing.Point(13, 346)
        Me.chkYurtDisiKdvVarMi.Name = "chkYurtDisiKdvVarMi"
        Me.chkYurtDisiKdvVarMi.Properties.Caption = "Yurt Dışı Kdv Yok"
        Me.chkYurtDisiKdvVarMi.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkYurtDisiKdvVarMi.Size = New System.Drawing.Size(362, 20)
        Me.chkYurtDisiKdvVarMi.TabIndex = 12
        Me.chkYurtDisiKdvVarMi.Tag = "13"
        '
        'chkFisOzelKod3Giris
        '
        Me.chkFisOzelKod3Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod3Giris.Location = New System.Drawing.Point(153, 198)
        Me.chkFisOzelKod3Giris.Name = "chkFisOzelKod3Giris"
        Me.chkFisOzelKod3Giris.Properties.Caption = "Fiş Özel Kod 3 Liste Haricine İzin Verme"
        Me.chkFisOzelKod3Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Giris.Size = New System.Drawing.Size(218, 20)
        Me.chkFisOzelKod3Giris.TabIndex = 11
        Me.chkFisOzelKod3Giris.Tag = "11"
        '
        'chkFisOzelKod2Giris
        '
        Me.chkFisOzelKod2Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod2Giris.Location = New System.Drawing.Point(153, 172)
        Me.chkFisOzelKod2Giris.Name = "chkFisOzelKod2Giris"
        Me.chkFisOzelKod2Giris.Properties.Caption = "Fiş Özel Kod 2 Liste Haricine İzin Verme"
        Me.chkFisOzelKod2Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Giris.Size = New System.Drawing.Size(218, 20)
        Me.chkFisOzelKod2Giris.TabIndex = 10
        Me.chkFisOzelKod2Giris.Tag = "11"
        '
        'chkFisOzelKod1Giris
        '
        Me.chkFisOzelKod1Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod1Giris.Location = New System.Drawing.Point(153, 146)
        Me.chkFisOzelKod1Giris.Name = "chkFisOzelKod1Giris"
        Me.chkFisOzelKod1Giris.Properties.Caption = "Fiş Özel Kod 1 Liste Haricine İzin Verme"
        Me.chkFisOzelKod1Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Giris.Size = New System.Drawing.Size(218, 20)
        Me.chkFisOzelKod1Giris.TabIndex = 9
        Me.chkFisOzelKod1Giris.Tag = "11"
        '
        'chkIhracKayitliZorunlu
        '
        Me.chkIhracKayitliZorunlu.EnterMoveNextControl = True
        Me.chkIhracKayitliZorunlu.Location = New System.Drawing.Point(13, 325)
        Me.chkIhracKayitliZorunlu.Name = "chkIhracKayitliZorunlu"
        Me.chkIhracKayitliZorunlu.Properties.Caption = "Teklif Tipi Zorunlu"
        Me.chkIhracKayitliZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkIhracKayitliZorunlu.Size = New System.Drawing.Size(362, 20)
        Me.chkIhracKayitliZorunlu.TabIndex = 8
        Me.chkIhracKayitliZorunlu.Tag = "13"
        '
        'SeparatorControl7
        '
        Me.SeparatorControl7.Location = New System.Drawing.Point(9, 312)
        Me.SeparatorControl7.Name = "SeparatorControl7"
        Me.SeparatorControl7.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl7.Size = New System.Drawing.Size(373, 10)
        Me.SeparatorControl7.TabIndex = 7
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.Location = New System.Drawing.Point(5, 224)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl6.Size = New System.Drawing.Size(373, 10)
        Me.SeparatorControl6.TabIndex = 7
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(5, 130)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(366, 10)
        Me.SeparatorControl4.TabIndex = 4
        '
        'chkPlasiyerKoduZorunlu
        '
        Me.chkPlasiyerKoduZorunlu.EnterMoveNextControl = True
        Me.chkPlasiyerKoduZorunlu.Location = New System.Drawing.Point(9, 234)
        Me.chkPlasiyerKoduZorunlu.Name = "chkPlasiyerKoduZorunlu"
        Me.chkPlasiyerKoduZorunlu.Properties.Caption = "Plasiyer Kodu Zorunlu"
        Me.chkPlasiyerKoduZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPlasiyerKoduZorunlu.Size = New System.Drawing.Size(362, 20)
        Me.chkPlasiyerKoduZorunlu.TabIndex = 6
        Me.chkPlasiyerKoduZorunlu.Tag = "13"
        '
        'chkFisOzelKod3Zorunlu
        '
        Me.chkFisOzelKod3Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod3Zorunlu.Location = New System.Drawing.Point(11, 198)
        Me.chkFisOzelKod3Zorunlu.Name = "chkFisOzelKod3Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.Caption = "Fiş Özel Kod 3 Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Zorunlu.Size = New System.Drawing.Size(136, 20)
        Me.chkFisOzelKod3Zorunlu.TabIndex = 6
        Me.chkFisOzelKod3Zorunlu.Tag = "13"
        '
        'chkAlisTeklifMiktarsizGiris
        '
        Me.chkAlisTeklifMiktarsizGiris.EnterMoveNextControl = True
        Me.chkAlisTeklifMiktarsizGiris.Location = New System.Drawing.Point(9, 26)
        Me.chkAlisTeklifMiktarsizGiris.Name = "chkAlisTeklifMiktarsizGiris"
        Me.chkAlisTeklifMiktarsizGiris.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chkAlisTeklifMiktarsizGiris.Properties.Caption = "Alış Teklif Miktarsız Girişe İzin Ver"
        Me.chkAlisTeklifMiktarsizGiris.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkAlisTeklifMiktarsizGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAlisTeklifMiktarsizGiris.Size = New System.Drawing.Size(362, 20)
        Me.chkAlisTeklifMiktarsizGiris.TabIndex = 0
        Me.chkAlisTeklifMiktarsizGiris.Tag = "5"
        '
        'chkSatisTeklifMiktarsizGiris
        '
        Me.chkSatisTeklifMiktarsizGiris.EnterMoveNextControl = True
        Me.chkSatisTeklifMiktarsizGiris.Location = New System.Drawing.Point(9, 78)
        Me.chkSatisTeklifMiktarsizGiris.Name = "chkSatisTeklifMiktarsizGiris"
        Me.chkSatisTeklifMiktarsizGiris.Properties.Caption = "Satış Teklif Miktarsız Girişe İzin Ver"
        Me.chkSatisTeklifMiktarsizGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSatisTeklifMiktarsizGiris.Size = New System.Drawing.Size(362, 20)
        Me.chkSatisTeklifMiktarsizGiris.TabIndex = 2
        Me.chkSatisTeklifMiktarsizGiris.Tag = "7"
        '
        'chkFisOzelKod1Zorunlu
        '
        Me.chkFisOzelKod1Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod1Zorunlu.Location = New System.Drawing.Point(11, 146)
        Me.chkFisOzelKod1Zorunlu.Name = "chkFisOzelKod1Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.Caption = "Fiş Özel Kod 1 Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Zorunlu.Size = New System.Drawing.Size(136, 20)
        Me.chkFisOzelKod1Zorunlu.TabIndex = 4
        Me.chkFisOzelKod1Zorunlu.Tag = "11"
        '
        'chkFisOzelKod2Zorunlu
        '
        Me.chkFisOzelKod2Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod2Zorunlu.Location = New System.Drawing.Point(11, 172)
        Me.chkFisOzelKod2Zorunlu.Name = "chkFisOzelKod2Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.Caption = "Fiş Özel Kod 2 Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Zorunlu.Size = New System.Drawing.Size(136, 20)
        Me.chkFisOzelKod2Zorunlu.TabIndex = 5
        Me.chkFisOzelKod2Zorunlu.Tag = "12"
        '
        'chkAlisTeklifBedelsizGiris
        '
        Me.chkAlisTeklifBedelsizGiris.EnterMoveNextControl = True
        Me.chkAlisTeklifBedelsizGiris.Location = New System.Drawing.Point(9, 52)
        Me.chkAlisTeklifBedelsizGiris.Name = "chkAlisTeklifBedelsizGiris"
        Me.chkAlisTeklifBedelsizGiris.Properties.Caption = "Alış Teklif Bedelsiz Girişe İzin Ver"
        Me.chkAlisTeklifBedelsizGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAlisTeklifBedelsizGiris.Size = New System.Drawing.Size(362, 20)
        Me.chkAlisTeklifBedelsizGiris.TabIndex = 1
        Me.chkAlisTeklifBedelsizGiris.Tag = "6"
        '
        'chkSatisTeklifBedelsizGiris
        '
        Me.chkSatisTeklifBedelsizGiris.EnterMoveNextControl = True
        Me.chkSatisTeklifBedelsizGiris.Location = New System.Drawing.Point(9, 104)
        Me.chkSatisTeklifBedelsizGiris.Name = "chkSatisTeklifBedelsizGiris"
        Me.chkSatisTeklifBedelsizGiris.Properties.Caption = "Satış Teklif Bedelsiz Girişe İzin Ver"
        Me.chkSatisTeklifBedelsizGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSatisTeklifBedelsizGiris.Size = New System.Drawing.Size(362, 20)
        Me.chkSatisTeklifBedelsizGiris.TabIndex = 3
        Me.chkSatisTeklifBedelsizGiris.Tag = "8"
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.adateoccurring_16x162
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.RbgEvrakKontrol)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.RgbDonemSonrasiIslem)
        Me.GroupControl3.Controls.Add(Me.RgbDonemOncesiIslem)
        Me.GroupControl3.Controls.Add(Me.dtDonemBasi)
        Me.GroupControl3.Controls.Add(Me.dtDonemSonu)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl3.Location = New System.Drawing.Point(20, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(605, 193)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Çalışma Dönemi"
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlString = True
        Me.LabelControl14.Location = New System.Drawing.Point(9, 138)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl14.TabIndex = 4
        Me.LabelControl14.Text = "Evrak No Kontrolü"
        '
        'RbgEvrakKontrol
        '
        Me.RbgEvrakKontrol.EditValue = 0
        Me.RbgEvrakKontrol.EnterMoveNextControl = True
        Me.RbgEvrakKontrol.Location = New System.Drawing.Point(130, 135)
        Me.RbgEvrakKontrol.Name = "RbgEvrakKontrol"
        Me.RbgEvrakKontrol.Properties.Appearance.Options.UseTextOptions = True
        Me.RbgEvrakKontrol.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RbgEvrakKontrol.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("1"), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2- &Uyar")})
        Me.RbgEvrakKontrol.Size = New System.Drawing.Size(277, 24)
        Me.RbgEvrakKontrol.TabIndex = 5
        Me.RbgEvrakKontrol.Tag = "1010"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(9, 26)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl15.TabIndex = 1
        Me.LabelControl15.Text = "Dönem Başı"
        '
        'RgbDonemSonrasiIslem
        '
        Me.RgbDonemSonrasiIslem.EditValue = 0
        Me.RgbDonemSonrasiIslem.EnterMoveNextControl = True
        Me.RgbDonemSonrasiIslem.Location = New System.Drawing.Point(130, 105)
        Me.RgbDonemSonrasiIslem.Name = "RgbDonemSonrasiIslem"
        Me.RgbDonemSonrasiIslem.Properties.Appearance.Options.UseTextOptions = True
        Me.RgbDonemSonrasiIslem.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RgbDonemSonrasiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("1"), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("2"), "2 - Uyarı")})
        Me.RgbDonemSonrasiIslem.Size = New System.Drawing.Size(277, 24)
        Me.RgbDonemSonrasiIslem.TabIndex = 3
        Me.RgbDonemSonrasiIslem.Tag = "4"
        '
        'RgbDonemOncesiIslem
        '
        Me.RgbDonemOncesiIslem.EditValue = 0
        Me.RgbDonemOncesiIslem.EnterMoveNextControl = True
        Me.RgbDonemOncesiIslem.Location = New System.Drawing.Point(130, 75)
        Me.RgbDonemOncesiIslem.Name = "RgbDonemOncesiIslem"
        Me.RgbDonemOncesiIslem.Properties.Appearance.Options.UseTextOptions = True
        Me.RgbDonemOncesiIslem.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RgbDonemOncesiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("1"), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("2"), "2 - Uyarı")})
        Me.RgbDonemOncesiIslem.Size = New System.Drawing.Size(277, 24)
        Me.RgbDonemOncesiIslem.TabIndex = 2
        Me.RgbDonemOncesiIslem.Tag = "3"
        '
        'dtDonemBasi
        '
        Me.dtDonemBasi.EditValue = Nothing
        Me.dtDonemBasi.EnterMoveNextControl = True
        Me.dtDonemBasi.Location = New System.Drawing.Point(130, 23)
        Me.dtDonemBasi.Name = "dtDonemBasi"
        Me.dtDonemBasi.Properties.AutoHeight = False
        EditorButtonImageOptions1.Image = My.Resources.Resources.adateoccurring_16x16
        Me.dtDonemBasi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.dtDonemBasi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDonemBasi.Size = New System.Drawing.Size(195, 20)
        Me.dtDonemBasi.TabIndex = 0
        Me.dtDonemBasi.Tag = "1"
        '
        'dtDonemSonu
        '
        Me.dtDonemSonu.EditValue = Nothing
        Me.dtDonemSonu.EnterMoveNextControl = True
        Me.dtDonemSonu.Location = New System.Drawing.Point(130, 49)
        Me.dtDonemSonu.Name = "dtDonemSonu"
        Me.dtDonemSonu.Properties.AutoHeight = False
        EditorButtonImageOptions2.Image = My.Resources.Resources.adateoccurring_16x161
        Me.dtDonemSonu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.dtDonemSonu.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtDonemSonu.Size = New System.Drawing.Size(195, 20)
        Me.dtDonemSonu.TabIndex = 1
        Me.dtDonemSonu.Tag = "2"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(9, 110)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(111, 13)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Dönem Sonrasına İşlem"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(9, 52)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl16.TabIndex = 1
        Me.LabelControl16.Text = "Dönem Sonu"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(9, 80)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl17.TabIndex = 1
        Me.LabelControl17.Text = "Dönem Öncesine İşlem"
        '
        'tabKullaniciParametreleri
        '
        Me.tabKullaniciParametreleri.Controls.Add(Me.GroupControl2)
        Me.tabKullaniciParametreleri.ImageOptions.Image = CType(resources.GetObject("tabKullaniciParametreleri.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullaniciParametreleri.Name = "tabKullaniciParametreleri"
        Me.tabKullaniciParametreleri.Size = New System.Drawing.Size(454, 585)
        Me.tabKullaniciParametreleri.Text = "Kullanıcı Parametreleri"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.rbgIhracKayitli)
        Me.GroupControl2.Controls.Add(Me.chkSatinalmaTalepOlustur)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl3)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl2)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl1)
        Me.GroupControl2.Controls.Add(Me.txtTeslimatSekli)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtDefaultCari)
        Me.GroupControl2.Controls.Add(Me.txtPlasiyerKodu)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod3)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod2)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod1)
        Me.GroupControl2.Controls.Add(Me.txtFisAciklama3)
        Me.GroupControl2.Controls.Add(Me.txtFisAciklama2)
        Me.GroupControl2.Controls.Add(Me.txtFisAciklama1)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl2.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(448, 356)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Varsayılan Değerler"
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.Location = New System.Drawing.Point(5, 317)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl5.Size = New System.Drawing.Size(426, 4)
        Me.SeparatorControl5.TabIndex = 14
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(16, 331)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl3.TabIndex = 12
        Me.LabelControl3.Text = "Plasiyer Kodu"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(14, 266)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Teklif Tipi"
        '
        'rbgIhracKayitli
        '
        Me.rbgIhracKayitli.EditValue = 0
        Me.rbgIhracKayitli.EnterMoveNextControl = True
        Me.rbgIhracKayitli.Location = New System.Drawing.Point(115, 261)
        Me.rbgIhracKayitli.Name = "rbgIhracKayitli"
        Me.rbgIhracKayitli.Properties.Appearance.Options.UseTextOptions = True
        Me.rbgIhracKayitli.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rbgIhracKayitli.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - Yurt İçi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("1"), "1 - Yurt Dışı"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Short.Parse("2"), "2 - Hiçbiri")})
        Me.rbgIhracKayitli.Size = New System.Drawing.Size(302, 24)
        Me.rbgIhracKayitli.TabIndex = 2
        Me.rbgIhracKayitli.Tag = "1010"
        '
        'chkSatinalmaTalepOlustur
        '
        Me.chkSatinalmaTalepOlustur.EnterMoveNextControl = True
        Me.chkSatinalmaTalepOlustur.Location = New System.Drawing.Point(14, 291)
        Me.chkSatinalmaTalepOlustur.Name = "chkSatinalmaTalepOlustur"
        Me.chkSatinalmaTalepOlustur.Properties.Caption = "Satınalma Talep Oluştur"
        Me.chkSatinalmaTalepOlustur.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSatinalmaTalepOlustur.Size = New System.Drawing.Size(288, 20)
        Me.chkSatinalmaTalepOlustur.TabIndex = 10
        Me.chkSatinalmaTalepOlustur.Tag = "10"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(14, 240)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Teslimat Şekli"
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Location = New System.Drawing.Point(5, 227)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(426, 4)
        Me.SeparatorControl3.TabIndex = 10
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(5, 139)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(426, 4)
        Me.SeparatorControl2.TabIndex = 6
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(5, 51)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(426, 4)
        Me.SeparatorControl1.TabIndex = 1
        '
        'txtTeslimatSekli
        '
        Me.txtTeslimatSekli.Location = New System.Drawing.Point(115, 237)
        Me.txtTeslimatSekli.MenuManager = Me.BarManager1
        Me.txtTeslimatSekli.Name = "txtTeslimatSekli"
        Me.txtTeslimatSekli.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTeslimatSekli.Properties.NullText = ""
        Me.txtTeslimatSekli.Size = New System.Drawing.Size(185, 22)
        Me.txtTeslimatSekli.TabIndex = 8
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKaydet, Me.btnVarsayilan, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnVarsayilan, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 0
        Me.btnKaydet.ImageOptions.Image = My.Resources.Resources.save_16x16
        Me.btnKaydet.ImageOptions.LargeImage = My.Resources.Resources.save_32x32
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayilan
        '
        Me.btnVarsayilan.Caption = "Varsayılan"
        Me.btnVarsayilan.Id = 1
        Me.btnVarsayilan.ImageOptions.Image = My.Resources.Resources.clearfilter_16x16
        Me.btnVarsayilan.ImageOptions.LargeImage = My.Resources.Resources.clearfilter_32x32
        Me.btnVarsayilan.Name = "btnVarsayilan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = My.Resources.Resources.close_16x16
        Me.btnKapat.ImageOptions.LargeImage = My.Resources.Resources.close_32x32
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(632, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 644)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(632, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 611)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(632, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 611)
        '
        'LabelControl12
        '
        Me.LabelControl12.AllowHtmlString = True
        Me.LabelControl12.Location = New System.Drawing.Point(14, 26)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "Varsayılan Cari"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(14, 204)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = "Fiş Açıklama 3"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(14, 116)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Fiş Özel Kod 3"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(14, 178)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "Fiş Açıklama 2"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(14, 90)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Fiş Özel Kod 2"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(14, 152)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Fiş Açıklama 1"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(14, 64)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Fiş Özel Kod 1"
        '
        'txtDefaultCari
        '
        Me.txtDefaultCari.EditValue = ""
        Me.txtDefaultCari.EnterMoveNextControl = True
        Me.txtDefaultCari.Location = New System.Drawing.Point(115, 25)
        Me.txtDefaultCari.Name = "txtDefaultCari"
        Me.txtDefaultCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtDefaultCari.Size = New System.Drawing.Size(187, 22)
        Me.txtDefaultCari.TabIndex = 0
        Me.txtDefaultCari.Tag = "1002"
        '
        'txtPlasiyerKodu
        '
        Me.txtPlasiyerKodu.EnterMoveNextControl = True
        Me.txtPlasiyerKodu.Location = New System.Drawing.Point(115, 327)
        Me.txtPlasiyerKodu.Name = "txtPlasiyerKodu"
        Me.txtPlasiyerKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtPlasiyerKodu.Properties.MaxLength = 40
        Me.txtPlasiyerKodu.Size = New System.Drawing.Size(187, 22)
        Me.txtPlasiyerKodu.TabIndex = 4
        Me.txtPlasiyerKodu.Tag = "3"
        '
        'txtFisOzelKod3
        '
        Me.txtFisOzelKod3.EnterMoveNextControl = True
        Me.txtFisOzelKod3.Location = New System.Drawing.Point(115, 113)
        Me.txtFisOzelKod3.Name = "txtFisOzelKod3"
        Me.txtFisOzelKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod3.Properties.MaxLength = 40
        Me.txtFisOzelKod3.Size = New System.Drawing.Size(187, 22)
        Me.txtFisOzelKod3.TabIndex = 4
        Me.txtFisOzelKod3.Tag = "3"
        '
        'txtFisOzelKod2
        '
        Me.txtFisOzelKod2.EnterMoveNextControl = True
        Me.txtFisOzelKod2.Location = New System.Drawing.Point(115, 87)
        Me.txtFisOzelKod2.Name = "txtFisOzelKod2"
        Me.txtFisOzelKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod2.Properties.MaxLength = 40
        Me.txtFisOzelKod2.Size = New System.Drawing.Size(187, 22)
        Me.txtFisOzelKod2.TabIndex = 3
        Me.txtFisOzelKod2.Tag = "2"
        '
        'txtFisOzelKod1
        '
        Me.txtFisOzelKod1.EnterMoveNextControl = True
        Me.txtFisOzelKod1.Location = New System.Drawing.Point(115, 61)
        Me.txtFisOzelKod1.Name = "txtFisOzelKod1"
        Me.txtFisOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Search, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod1.Properties.MaxLength = 40
        Me.txtFisOzelKod1.Size = New System.Drawing.Size(187, 22)
        Me.txtFisOzelKod1.TabIndex = 2
        Me.txtFisOzelKod1.Tag = "1"
        '
        'txtFisAciklama3
        '
        Me.txtFisAciklama3.EnterMoveNextControl = True
        Me.txtFisAciklama3.Location = New System.Drawing.Point(115, 201)
        Me.txtFisAciklama3.Name = "txtFisAciklama3"
        Me.txtFisAciklama3.Properties.MaxLength = 80
        Me.txtFisAciklama3.Size = New System.Drawing.Size(302, 22)
        Me.txtFisAciklama3.TabIndex = 7
        Me.txtFisAciklama3.Tag = "1008"
        '
        'txtFisAciklama2
        '
        Me.txtFisAciklama2.EnterMoveNextControl = True
        Me.txtFisAciklama2.Location = New System.Drawing.Point(115, 175)
        Me.txtFisAciklama2.Name = "txtFisAciklama2"
        Me.txtFisAciklama2.Properties.MaxLength = 80
        Me.txtFisAciklama2.Size = New System.Drawing.Size(302, 22)
        Me.txtFisAciklama2.TabIndex = 6
        Me.txtFisAciklama2.Tag = "1007"
        '
        'txtFisAciklama1
        '
        Me.txtFisAciklama1.EnterMoveNextControl = True
        Me.txtFisAciklama1.Location = New System.Drawing.Point(115, 149)
        Me.txtFisAciklama1.Name = "txtFisAciklama1"
        Me.txtFisAciklama1.Properties.MaxLength = 80
        Me.txtFisAciklama1.Size = New System.Drawing.Size(302, 22)
        Me.txtFisAciklama1.TabIndex = 5
        Me.txtFisAciklama1.Tag = "1006"
        '
        'chcSatisTeklifOdemePlaniZorunlu
        '
        Me.chcSatisTeklifOdemePlaniZorunlu.EnterMoveNextControl = True
        Me.chcSatisTeklifOdemePlaniZorunlu.Location = New System.Drawing.Point(377, 26)
        Me.chcSatisTeklifOdemePlaniZorunlu.Name = "chcSatisTeklifOdemePlaniZorunlu"
        Me.chcSatisTeklifOdemePlaniZorunlu.Properties.Caption = "Satış Teklif Ödeme Planı Zorunlu"
        Me.chcSatisTeklifOdemePlaniZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisTeklifOdemePlaniZorunlu.Size = New System.Drawing.Size(222, 20)
        Me.chcSatisTeklifOdemePlaniZorunlu.TabIndex = 15
        Me.chcSatisTeklifOdemePlaniZorunlu.Tag = "13"
        '
        'FrmTeklifParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 644)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmTeklifParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmTeklifParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teklif Parametreleri"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkPlasiyerKayitİzinVerme.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlasiyerErisimKisit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkYurtDisiKdvVarMi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIhracKayitliZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlasiyerKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAlisTeklifMiktarsizGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSatisTeklifMiktarsizGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAlisTeklifBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSatisTeklifBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.RbgEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKullaniciParametreleri.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbgIhracKayitli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSatinalmaTalepOlustur.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeslimatSekli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDefaultCari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlasiyerKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisTeklifOdemePlaniZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabKullaniciParametreleri As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDefaultCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisAciklama3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RgbDonemSonrasiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RgbDonemOncesiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtDonemBasi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkSatisTeklifBedelsizGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAlisTeklifBedelsizGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSatisTeklifMiktarsizGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkAlisTeklifMiktarsizGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dtDonemSonu As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayilan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents chkSatinalmaTalepOlustur As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkFisOzelKod3Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod1Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtTeslimatSekli As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl3 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents rbgIhracKayitli As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl5 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPlasiyerKodu As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents SeparatorControl6 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkPlasiyerKoduZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SeparatorControl7 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkIhracKayitliZorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod1Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod3Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Giris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkYurtDisiKdvVarMi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPlasiyerErisimKisit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPlasiyerKayitİzinVerme As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RbgEvrakKontrol As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents chcSatisTeklifOdemePlaniZorunlu As DevExpress.XtraEditors.CheckEdit
End Class
