Partial Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSiparisParametreler))
        Dim EditorButtonImageOptions23 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject93 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject94 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject95 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject96 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions24 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject97 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject98 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject99 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject100 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions25 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject101 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject102 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject103 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject104 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions26 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject105 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject106 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject107 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject108 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions27 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject109 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject110 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject111 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject112 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions28 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject113 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject114 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject115 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject116 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions29 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject117 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject118 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject119 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject120 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions30 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject121 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject122 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject123 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject124 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions31 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject125 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject126 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject127 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject128 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions32 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject129 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject130 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject131 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject132 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions33 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject133 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject134 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject135 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject136 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions34 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject137 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject138 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject139 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject140 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.chcAlisSiparisFinans = New DevExpress.XtraEditors.CheckEdit()
        Me.chcSatisSiparisFinans = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.RbgSatisEvrakKontrol = New DevExpress.XtraEditors.RadioGroup()
        Me.RbgAlisEvrakKontrol = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.RgbDonemSonrasiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.RgbDonemOncesiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.dtDonemBasi = New DevExpress.XtraEditors.DateEdit()
        Me.dtDonemSonu = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.chcSatisSiparisOdemePlaniZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chcSatisSiparisPartiGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod3Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Giris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPlasiyerKoduZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIhracKayitliZorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.SeparatorControl3 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl6 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.chkFisOzelKod3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chcAlisSiparisMiktarsiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chcSatisSiparisMiktarsiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSatisSiparisTerminTarihi = New DevExpress.XtraEditors.CheckEdit()
        Me.chcAlisSiparisBedelsizGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.chkAlisSiparisTerminTarihi = New DevExpress.XtraEditors.CheckEdit()
        Me.chcSatisSiparisBedelsiz = New DevExpress.XtraEditors.CheckEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtAlisSipNoTakip = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSatisSipNoTakip = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tabKullanici = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPlasiyerKodu = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl7 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl5 = New DevExpress.XtraEditors.SeparatorControl()
        Me.rbgIhracKayitli = New DevExpress.XtraEditors.RadioGroup()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSatisDefaultCari = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtSatisFisTipi = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisOzelKod1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtAlisDefaultCari = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtAlisFisTipi = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtFisAciklama3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFisAciklama2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtFisAciklama1 = New DevExpress.XtraEditors.TextEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayılan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.chcNumuneOnayiZorunlu = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.chcAlisSiparisFinans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisSiparisFinans.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.RbgSatisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbgAlisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.chcSatisSiparisOdemePlaniZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisSiparisPartiGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Giris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPlasiyerKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIhracKayitliZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcAlisSiparisMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisSiparisMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSatisSiparisTerminTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcAlisSiparisBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAlisSiparisTerminTarihi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisSiparisBedelsiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtAlisSipNoTakip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSatisSipNoTakip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullanici.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtPlasiyerKodu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbgIhracKayitli.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSatisDefaultCari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSatisFisTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlisDefaultCari.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlisFisTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFisAciklama1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcNumuneOnayiZorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(706, 695)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullanici})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl5)
        Me.tabGenel.Controls.Add(Me.GroupControl3)
        Me.tabGenel.Controls.Add(Me.GroupControl4)
        Me.tabGenel.Controls.Add(Me.GroupControl1)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(704, 669)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.chcAlisSiparisFinans)
        Me.GroupControl5.Controls.Add(Me.chcSatisSiparisFinans)
        Me.GroupControl5.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl5.Location = New System.Drawing.Point(440, 113)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(261, 106)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Finans Bağlantısı"
        '
        'chcAlisSiparisFinans
        '
        Me.chcAlisSiparisFinans.EnterMoveNextControl = True
        Me.chcAlisSiparisFinans.Location = New System.Drawing.Point(9, 29)
        Me.chcAlisSiparisFinans.Name = "chcAlisSiparisFinans"
        Me.chcAlisSiparisFinans.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcAlisSiparisFinans.Properties.Caption = "Alış Sipariş Finans Bağlantısı"
        Me.chcAlisSiparisFinans.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcAlisSiparisFinans.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcAlisSiparisFinans.Size = New System.Drawing.Size(234, 20)
        Me.chcAlisSiparisFinans.TabIndex = 2
        Me.chcAlisSiparisFinans.Tag = "17"
        '
        'chcSatisSiparisFinans
        '
        Me.chcSatisSiparisFinans.EnterMoveNextControl = True
        Me.chcSatisSiparisFinans.Location = New System.Drawing.Point(9, 55)
        Me.chcSatisSiparisFinans.Name = "chcSatisSiparisFinans"
        Me.chcSatisSiparisFinans.Properties.Caption = "Satış Sipariş Finans Bağlantısı"
        Me.chcSatisSiparisFinans.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisSiparisFinans.Size = New System.Drawing.Size(234, 20)
        Me.chcSatisSiparisFinans.TabIndex = 3
        Me.chcSatisSiparisFinans.Tag = "18"
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.adateoccurring_16x163
        Me.GroupControl3.Controls.Add(Me.RbgSatisEvrakKontrol)
        Me.GroupControl3.Controls.Add(Me.RbgAlisEvrakKontrol)
        Me.GroupControl3.Controls.Add(Me.LabelControl14)
        Me.GroupControl3.Controls.Add(Me.LabelControl13)
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.RgbDonemSonrasiIslem)
        Me.GroupControl3.Controls.Add(Me.RgbDonemOncesiIslem)
        Me.GroupControl3.Controls.Add(Me.dtDonemBasi)
        Me.GroupControl3.Controls.Add(Me.dtDonemSonu)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl3.Location = New System.Drawing.Point(11, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(423, 216)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Çalışma Dönemi"
        '
        'RbgSatisEvrakKontrol
        '
        Me.RbgSatisEvrakKontrol.EditValue = 0
        Me.RbgSatisEvrakKontrol.EnterMoveNextControl = True
        Me.RbgSatisEvrakKontrol.Location = New System.Drawing.Point(129, 165)
        Me.RbgSatisEvrakKontrol.Name = "RbgSatisEvrakKontrol"
        Me.RbgSatisEvrakKontrol.Properties.Appearance.Options.UseTextOptions = True
        Me.RbgSatisEvrakKontrol.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RbgSatisEvrakKontrol.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2- &Uyar")})
        Me.RbgSatisEvrakKontrol.Size = New System.Drawing.Size(285, 24)
        Me.RbgSatisEvrakKontrol.TabIndex = 7
        Me.RbgSatisEvrakKontrol.Tag = "22"
        '
        'RbgAlisEvrakKontrol
        '
        Me.RbgAlisEvrakKontrol.EditValue = 0
        Me.RbgAlisEvrakKontrol.EnterMoveNextControl = True
        Me.RbgAlisEvrakKontrol.Location = New System.Drawing.Point(129, 135)
        Me.RbgAlisEvrakKontrol.Name = "RbgAlisEvrakKontrol"
        Me.RbgAlisEvrakKontrol.Properties.Appearance.Options.UseTextOptions = True
        Me.RbgAlisEvrakKontrol.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RbgAlisEvrakKontrol.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2- &Uyar")})
        Me.RbgAlisEvrakKontrol.Size = New System.Drawing.Size(285, 24)
        Me.RbgAlisEvrakKontrol.TabIndex = 4
        Me.RbgAlisEvrakKontrol.Tag = "21"
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlString = True
        Me.LabelControl14.Location = New System.Drawing.Point(6, 168)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl14.TabIndex = 5
        Me.LabelControl14.Text = "<b>Satış</b> Evrak No Kontrolü"
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlString = True
        Me.LabelControl13.Location = New System.Drawing.Point(9, 138)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl13.TabIndex = 6
        Me.LabelControl13.Text = "<b>Alış</b> Evrak No Kontrolü"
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
        Me.RgbDonemSonrasiIslem.Location = New System.Drawing.Point(129, 105)
        Me.RgbDonemSonrasiIslem.Name = "RgbDonemSonrasiIslem"
        Me.RgbDonemSonrasiIslem.Properties.Appearance.Options.UseTextOptions = True
        Me.RgbDonemSonrasiIslem.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RgbDonemSonrasiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyar")})
        Me.RgbDonemSonrasiIslem.Size = New System.Drawing.Size(285, 24)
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
        Me.RgbDonemOncesiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyar")})
        Me.RgbDonemOncesiIslem.Size = New System.Drawing.Size(284, 24)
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
        EditorButtonImageOptions23.Image = My.Resources.Resources.adateoccurring_16x164
        Me.dtDonemBasi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(0, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions23, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject93, SerializableAppearanceObject94, SerializableAppearanceObject95, SerializableAppearanceObject96, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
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
        EditorButtonImageOptions24.Image = My.Resources.Resources.adateoccurring_16x165
        Me.dtDonemSonu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(0, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions24, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject97, SerializableAppearanceObject98, SerializableAppearanceObject99, SerializableAppearanceObject100, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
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
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.chcNumuneOnayiZorunlu)
        Me.GroupControl4.Controls.Add(Me.chcSatisSiparisOdemePlaniZorunlu)
        Me.GroupControl4.Controls.Add(Me.chcSatisSiparisPartiGiris)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod3Giris)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod2Giris)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod1Giris)
        Me.GroupControl4.Controls.Add(Me.chkPlasiyerKoduZorunlu)
        Me.GroupControl4.Controls.Add(Me.chkIhracKayitliZorunlu)
        Me.GroupControl4.Controls.Add(Me.SeparatorControl3)
        Me.GroupControl4.Controls.Add(Me.SeparatorControl6)
        Me.GroupControl4.Controls.Add(Me.SeparatorControl4)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod3Zorunlu)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod1Zorunlu)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod2Zorunlu)
        Me.GroupControl4.Controls.Add(Me.chcAlisSiparisMiktarsiz)
        Me.GroupControl4.Controls.Add(Me.chcSatisSiparisMiktarsiz)
        Me.GroupControl4.Controls.Add(Me.chkSatisSiparisTerminTarihi)
        Me.GroupControl4.Controls.Add(Me.chcAlisSiparisBedelsizGiris)
        Me.GroupControl4.Controls.Add(Me.chkAlisSiparisTerminTarihi)
        Me.GroupControl4.Controls.Add(Me.chcSatisSiparisBedelsiz)
        Me.GroupControl4.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl4.Location = New System.Drawing.Point(11, 225)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(690, 357)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Zorunlu Alanlar"
        '
        'chcSatisSiparisOdemePlaniZorunlu
        '
        Me.chcSatisSiparisOdemePlaniZorunlu.EnterMoveNextControl = True
        Me.chcSatisSiparisOdemePlaniZorunlu.Location = New System.Drawing.Point(344, 52)
        Me.chcSatisSiparisOdemePlaniZorunlu.Name = "chcSatisSiparisOdemePlaniZorunlu"
        Me.chcSatisSiparisOdemePlaniZorunlu.Properties.Caption = "Satış Ödeme Planı Zorunlu"
        Me.chcSatisSiparisOdemePlaniZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisSiparisOdemePlaniZorunlu.Size = New System.Drawing.Size(316, 20)
        Me.chcSatisSiparisOdemePlaniZorunlu.TabIndex = 16
        Me.chcSatisSiparisOdemePlaniZorunlu.Tag = "11"
        '
        'chcSatisSiparisPartiGiris
        '
        Me.chcSatisSiparisPartiGiris.EnterMoveNextControl = True
        Me.chcSatisSiparisPartiGiris.Location = New System.Drawing.Point(344, 26)
        Me.chcSatisSiparisPartiGiris.Name = "chcSatisSiparisPartiGiris"
        Me.chcSatisSiparisPartiGiris.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcSatisSiparisPartiGiris.Properties.Caption = "Satış Sipariş Parti Girişe İzin Ver"
        Me.chcSatisSiparisPartiGiris.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcSatisSiparisPartiGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisSiparisPartiGiris.Size = New System.Drawing.Size(316, 20)
        Me.chcSatisSiparisPartiGiris.TabIndex = 15
        Me.chcSatisSiparisPartiGiris.Tag = "17"
        '
        'chkFisOzelKod3Giris
        '
        Me.chkFisOzelKod3Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod3Giris.Location = New System.Drawing.Point(149, 248)
        Me.chkFisOzelKod3Giris.Name = "chkFisOzelKod3Giris"
        Me.chkFisOzelKod3Giris.Properties.Caption = "Fiş Özel Kod 3 Girişe İzin Verme"
        Me.chkFisOzelKod3Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Giris.Size = New System.Drawing.Size(172, 20)
        Me.chkFisOzelKod3Giris.TabIndex = 14
        Me.chkFisOzelKod3Giris.Tag = "11"
        '
        'chkFisOzelKod2Giris
        '
        Me.chkFisOzelKod2Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod2Giris.Location = New System.Drawing.Point(149, 222)
        Me.chkFisOzelKod2Giris.Name = "chkFisOzelKod2Giris"
        Me.chkFisOzelKod2Giris.Properties.Caption = "Fiş Özel Kod 2 Girişe İzin Verme"
        Me.chkFisOzelKod2Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Giris.Size = New System.Drawing.Size(172, 20)
        Me.chkFisOzelKod2Giris.TabIndex = 13
        Me.chkFisOzelKod2Giris.Tag = "11"
        '
        'chkFisOzelKod1Giris
        '
        Me.chkFisOzelKod1Giris.EnterMoveNextControl = True
        Me.chkFisOzelKod1Giris.Location = New System.Drawing.Point(149, 196)
        Me.chkFisOzelKod1Giris.Name = "chkFisOzelKod1Giris"
        Me.chkFisOzelKod1Giris.Properties.Caption = "Fiş Özel Kod 1 Girişe İzin Verme"
        Me.chkFisOzelKod1Giris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Giris.Size = New System.Drawing.Size(172, 20)
        Me.chkFisOzelKod1Giris.TabIndex = 12
        Me.chkFisOzelKod1Giris.Tag = "11"
        '
        'chkPlasiyerKoduZorunlu
        '
        Me.chkPlasiyerKoduZorunlu.EnterMoveNextControl = True
        Me.chkPlasiyerKoduZorunlu.Location = New System.Drawing.Point(5, 290)
        Me.chkPlasiyerKoduZorunlu.Name = "chkPlasiyerKoduZorunlu"
        Me.chkPlasiyerKoduZorunlu.Properties.Caption = "Plasiyer Kodu Zorunlu"
        Me.chkPlasiyerKoduZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkPlasiyerKoduZorunlu.Size = New System.Drawing.Size(316, 20)
        Me.chkPlasiyerKoduZorunlu.TabIndex = 10
        Me.chkPlasiyerKoduZorunlu.Tag = "13"
        '
        'chkIhracKayitliZorunlu
        '
        Me.chkIhracKayitliZorunlu.EnterMoveNextControl = True
        Me.chkIhracKayitliZorunlu.Location = New System.Drawing.Point(5, 332)
        Me.chkIhracKayitliZorunlu.Name = "chkIhracKayitliZorunlu"
        Me.chkIhracKayitliZorunlu.Properties.Caption = "Sipariş Tipi Zorunlu"
        Me.chkIhracKayitliZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkIhracKayitliZorunlu.Size = New System.Drawing.Size(316, 20)
        Me.chkIhracKayitliZorunlu.TabIndex = 9
        Me.chkIhracKayitliZorunlu.Tag = "13"
        '
        'SeparatorControl3
        '
        Me.SeparatorControl3.Location = New System.Drawing.Point(5, 316)
        Me.SeparatorControl3.Name = "SeparatorControl3"
        Me.SeparatorControl3.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl3.Size = New System.Drawing.Size(327, 10)
        Me.SeparatorControl3.TabIndex = 8
        '
        'SeparatorControl6
        '
        Me.SeparatorControl6.Location = New System.Drawing.Point(5, 274)
        Me.SeparatorControl6.Name = "SeparatorControl6"
        Me.SeparatorControl6.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl6.Size = New System.Drawing.Size(327, 10)
        Me.SeparatorControl6.TabIndex = 8
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(5, 180)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(327, 10)
        Me.SeparatorControl4.TabIndex = 8
        '
        'chkFisOzelKod3Zorunlu
        '
        Me.chkFisOzelKod3Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod3Zorunlu.Location = New System.Drawing.Point(5, 248)
        Me.chkFisOzelKod3Zorunlu.Name = "chkFisOzelKod3Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.Caption = "Fiş Özel Kod 3 Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Zorunlu.Size = New System.Drawing.Size(140, 20)
        Me.chkFisOzelKod3Zorunlu.TabIndex = 8
        Me.chkFisOzelKod3Zorunlu.Tag = "13"
        '
        'chkFisOzelKod1Zorunlu
        '
        Me.chkFisOzelKod1Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod1Zorunlu.Location = New System.Drawing.Point(5, 196)
        Me.chkFisOzelKod1Zorunlu.Name = "chkFisOzelKod1Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.Caption = "Fiş Özel Kod 1 Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Zorunlu.Size = New System.Drawing.Size(140, 20)
        Me.chkFisOzelKod1Zorunlu.TabIndex = 6
        Me.chkFisOzelKod1Zorunlu.Tag = "11"
        '
        'chkFisOzelKod2Zorunlu
        '
        Me.chkFisOzelKod2Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod2Zorunlu.Location = New System.Drawing.Point(5, 222)
        Me.chkFisOzelKod2Zorunlu.Name = "chkFisOzelKod2Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.Caption = "Fiş Özel Kod 2 Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Zorunlu.Size = New System.Drawing.Size(140, 20)
        Me.chkFisOzelKod2Zorunlu.TabIndex = 7
        Me.chkFisOzelKod2Zorunlu.Tag = "12"
        '
        'chcAlisSiparisMiktarsiz
        '
        Me.chcAlisSiparisMiktarsiz.EnterMoveNextControl = True
        Me.chcAlisSiparisMiktarsiz.Location = New System.Drawing.Point(5, 26)
        Me.chcAlisSiparisMiktarsiz.Name = "chcAlisSiparisMiktarsiz"
        Me.chcAlisSiparisMiktarsiz.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcAlisSiparisMiktarsiz.Properties.Caption = "Alış Siparişi Miktarsız Girişe İzin Ver"
        Me.chcAlisSiparisMiktarsiz.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcAlisSiparisMiktarsiz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcAlisSiparisMiktarsiz.Size = New System.Drawing.Size(316, 20)
        Me.chcAlisSiparisMiktarsiz.TabIndex = 0
        Me.chcAlisSiparisMiktarsiz.Tag = "17"
        '
        'chcSatisSiparisMiktarsiz
        '
        Me.chcSatisSiparisMiktarsiz.EnterMoveNextControl = True
        Me.chcSatisSiparisMiktarsiz.Location = New System.Drawing.Point(5, 104)
        Me.chcSatisSiparisMiktarsiz.Name = "chcSatisSiparisMiktarsiz"
        Me.chcSatisSiparisMiktarsiz.Properties.Caption = "Satış Siparişi Miktarsız Girişe İzin Ver"
        Me.chcSatisSiparisMiktarsiz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisSiparisMiktarsiz.Size = New System.Drawing.Size(316, 20)
        Me.chcSatisSiparisMiktarsiz.TabIndex = 3
        Me.chcSatisSiparisMiktarsiz.Tag = "19"
        '
        'chkSatisSiparisTerminTarihi
        '
        Me.chkSatisSiparisTerminTarihi.EnterMoveNextControl = True
        Me.chkSatisSiparisTerminTarihi.Location = New System.Drawing.Point(5, 154)
        Me.chkSatisSiparisTerminTarihi.Name = "chkSatisSiparisTerminTarihi"
        Me.chkSatisSiparisTerminTarihi.Properties.Caption = "Satış Siparişi Termin Tarihi Girişi Zorunlu"
        Me.chkSatisSiparisTerminTarihi.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkSatisSiparisTerminTarihi.Size = New System.Drawing.Size(316, 20)
        Me.chkSatisSiparisTerminTarihi.TabIndex = 5
        Me.chkSatisSiparisTerminTarihi.Tag = "22"
        '
        'chcAlisSiparisBedelsizGiris
        '
        Me.chcAlisSiparisBedelsizGiris.EnterMoveNextControl = True
        Me.chcAlisSiparisBedelsizGiris.Location = New System.Drawing.Point(5, 52)
        Me.chcAlisSiparisBedelsizGiris.Name = "chcAlisSiparisBedelsizGiris"
        Me.chcAlisSiparisBedelsizGiris.Properties.Caption = "Alış Siparişi Bedelsiz Girişe İzin Ver"
        Me.chcAlisSiparisBedelsizGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcAlisSiparisBedelsizGiris.Size = New System.Drawing.Size(316, 20)
        Me.chcAlisSiparisBedelsizGiris.TabIndex = 1
        Me.chcAlisSiparisBedelsizGiris.Tag = "18"
        '
        'chkAlisSiparisTerminTarihi
        '
        Me.chkAlisSiparisTerminTarihi.EnterMoveNextControl = True
        Me.chkAlisSiparisTerminTarihi.Location = New System.Drawing.Point(5, 78)
        Me.chkAlisSiparisTerminTarihi.Name = "chkAlisSiparisTerminTarihi"
        Me.chkAlisSiparisTerminTarihi.Properties.Caption = "Alış Siparişi Termin Tarihi Girişi Zorunlu"
        Me.chkAlisSiparisTerminTarihi.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkAlisSiparisTerminTarihi.Size = New System.Drawing.Size(316, 20)
        Me.chkAlisSiparisTerminTarihi.TabIndex = 2
        Me.chkAlisSiparisTerminTarihi.Tag = "21"
        '
        'chcSatisSiparisBedelsiz
        '
        Me.chcSatisSiparisBedelsiz.EnterMoveNextControl = True
        Me.chcSatisSiparisBedelsiz.Location = New System.Drawing.Point(5, 130)
        Me.chcSatisSiparisBedelsiz.Name = "chcSatisSiparisBedelsiz"
        Me.chcSatisSiparisBedelsiz.Properties.Caption = "Satış Siparişi Bedelsiz Girişe İzin Ver"
        Me.chcSatisSiparisBedelsiz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisSiparisBedelsiz.Size = New System.Drawing.Size(316, 20)
        Me.chcSatisSiparisBedelsiz.TabIndex = 4
        Me.chcSatisSiparisBedelsiz.Tag = "20"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.txtAlisSipNoTakip)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtSatisSipNoTakip)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl1.Location = New System.Drawing.Point(440, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(261, 104)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Sipariş Takip No Bilgileri"
        '
        'txtAlisSipNoTakip
        '
        Me.txtAlisSipNoTakip.EnterMoveNextControl = True
        Me.txtAlisSipNoTakip.Location = New System.Drawing.Point(130, 27)
        Me.txtAlisSipNoTakip.Name = "txtAlisSipNoTakip"
        Me.txtAlisSipNoTakip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions25, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject101, SerializableAppearanceObject102, SerializableAppearanceObject103, SerializableAppearanceObject104, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtAlisSipNoTakip.Size = New System.Drawing.Size(113, 22)
        Me.txtAlisSipNoTakip.TabIndex = 0
        Me.txtAlisSipNoTakip.Tag = "15"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(9, 56)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Satış Siparişi Takip No"
        '
        'txtSatisSipNoTakip
        '
        Me.txtSatisSipNoTakip.EnterMoveNextControl = True
        Me.txtSatisSipNoTakip.Location = New System.Drawing.Point(130, 53)
        Me.txtSatisSipNoTakip.Name = "txtSatisSipNoTakip"
        Me.txtSatisSipNoTakip.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions26, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject105, SerializableAppearanceObject106, SerializableAppearanceObject107, SerializableAppearanceObject108, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtSatisSipNoTakip.Size = New System.Drawing.Size(113, 22)
        Me.txtSatisSipNoTakip.TabIndex = 1
        Me.txtSatisSipNoTakip.Tag = "16"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(9, 30)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Alış Siparişi Takip No"
        '
        'tabKullanici
        '
        Me.tabKullanici.Controls.Add(Me.GroupControl2)
        Me.tabKullanici.ImageOptions.Image = CType(resources.GetObject("tabKullanici.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullanici.Name = "tabKullanici"
        Me.tabKullanici.Size = New System.Drawing.Size(704, 669)
        Me.tabKullanici.Text = "Kullanıcı Parametreleri"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.LabelControl20)
        Me.GroupControl2.Controls.Add(Me.txtPlasiyerKodu)
        Me.GroupControl2.Controls.Add(Me.LabelControl19)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl7)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl5)
        Me.GroupControl2.Controls.Add(Me.rbgIhracKayitli)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl2)
        Me.GroupControl2.Controls.Add(Me.SeparatorControl1)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.txtSatisDefaultCari)
        Me.GroupControl2.Controls.Add(Me.txtSatisFisTipi)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod3)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod2)
        Me.GroupControl2.Controls.Add(Me.txtFisOzelKod1)
        Me.GroupControl2.Controls.Add(Me.txtAlisDefaultCari)
        Me.GroupControl2.Controls.Add(Me.txtAlisFisTipi)
        Me.GroupControl2.Controls.Add(Me.txtFisAciklama3)
        Me.GroupControl2.Controls.Add(Me.txtFisAciklama2)
        Me.GroupControl2.Controls.Add(Me.txtFisAciklama1)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Light
        Me.GroupControl2.Location = New System.Drawing.Point(11, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(457, 392)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Varsayılan Değerler"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(15, 370)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl20.TabIndex = 16
        Me.LabelControl20.Text = "Plasiyer Kodu"
        '
        'txtPlasiyerKodu
        '
        Me.txtPlasiyerKodu.EnterMoveNextControl = True
        Me.txtPlasiyerKodu.Location = New System.Drawing.Point(142, 367)
        Me.txtPlasiyerKodu.Name = "txtPlasiyerKodu"
        Me.txtPlasiyerKodu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions27, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject109, SerializableAppearanceObject110, SerializableAppearanceObject111, SerializableAppearanceObject112, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtPlasiyerKodu.Properties.MaxLength = 40
        Me.txtPlasiyerKodu.Size = New System.Drawing.Size(158, 22)
        Me.txtPlasiyerKodu.TabIndex = 15
        Me.txtPlasiyerKodu.Tag = "3"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(15, 328)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl19.TabIndex = 13
        Me.LabelControl19.Text = "Sipariş Tipi"
        '
        'SeparatorControl7
        '
        Me.SeparatorControl7.Location = New System.Drawing.Point(7, 353)
        Me.SeparatorControl7.Name = "SeparatorControl7"
        Me.SeparatorControl7.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl7.Size = New System.Drawing.Size(440, 4)
        Me.SeparatorControl7.TabIndex = 2
        '
        'SeparatorControl5
        '
        Me.SeparatorControl5.Location = New System.Drawing.Point(7, 313)
        Me.SeparatorControl5.Name = "SeparatorControl5"
        Me.SeparatorControl5.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl5.Size = New System.Drawing.Size(440, 4)
        Me.SeparatorControl5.TabIndex = 2
        '
        'rbgIhracKayitli
        '
        Me.rbgIhracKayitli.EditValue = 0
        Me.rbgIhracKayitli.EnterMoveNextControl = True
        Me.rbgIhracKayitli.Location = New System.Drawing.Point(142, 323)
        Me.rbgIhracKayitli.Name = "rbgIhracKayitli"
        Me.rbgIhracKayitli.Properties.Appearance.Options.UseTextOptions = True
        Me.rbgIhracKayitli.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.rbgIhracKayitli.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - Yurt İçi"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1 - Yurt Dışı"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Hiçbiri")})
        Me.rbgIhracKayitli.Size = New System.Drawing.Size(302, 24)
        Me.rbgIhracKayitli.TabIndex = 12
        Me.rbgIhracKayitli.Tag = "1010"
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(7, 224)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl2.Size = New System.Drawing.Size(440, 4)
        Me.SeparatorControl2.TabIndex = 2
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(7, 136)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(440, 4)
        Me.SeparatorControl1.TabIndex = 2
        '
        'LabelControl12
        '
        Me.LabelControl12.AllowHtmlString = True
        Me.LabelControl12.Location = New System.Drawing.Point(15, 111)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl12.TabIndex = 1
        Me.LabelControl12.Text = "<b>Satış</b> Varsayılan Cari"
        '
        'LabelControl4
        '
        Me.LabelControl4.AllowHtmlString = True
        Me.LabelControl4.Location = New System.Drawing.Point(15, 59)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(63, 13)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "<b>Satış</b> Fiş Tipi"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(15, 289)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl10.TabIndex = 1
        Me.LabelControl10.Text = "Fiş Açıklama 3"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(15, 201)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Fiş Özel Kod 3"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(15, 263)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl9.TabIndex = 1
        Me.LabelControl9.Text = "Fiş Açıklama 2"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(15, 175)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl6.TabIndex = 1
        Me.LabelControl6.Text = "Fiş Özel Kod 2"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(15, 237)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl8.TabIndex = 1
        Me.LabelControl8.Text = "Fiş Açıklama 1"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(15, 149)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 1
        Me.LabelControl5.Text = "Fiş Özel Kod 1"
        '
        'LabelControl11
        '
        Me.LabelControl11.AllowHtmlString = True
        Me.LabelControl11.Location = New System.Drawing.Point(15, 85)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl11.TabIndex = 1
        Me.LabelControl11.Text = "<b>Alış</b> Varsayılan Cari"
        '
        'LabelControl3
        '
        Me.LabelControl3.AllowHtmlString = True
        Me.LabelControl3.Location = New System.Drawing.Point(15, 33)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(55, 13)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "<b>Alış</b> Fiş Tipi"
        '
        'txtSatisDefaultCari
        '
        Me.txtSatisDefaultCari.EditValue = ""
        Me.txtSatisDefaultCari.EnterMoveNextControl = True
        Me.txtSatisDefaultCari.Location = New System.Drawing.Point(142, 110)
        Me.txtSatisDefaultCari.Name = "txtSatisDefaultCari"
        Me.txtSatisDefaultCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions28, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject113, SerializableAppearanceObject114, SerializableAppearanceObject115, SerializableAppearanceObject116, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtSatisDefaultCari.Size = New System.Drawing.Size(158, 22)
        Me.txtSatisDefaultCari.TabIndex = 3
        Me.txtSatisDefaultCari.Tag = "8"
        '
        'txtSatisFisTipi
        '
        Me.txtSatisFisTipi.EditValue = "0"
        Me.txtSatisFisTipi.EnterMoveNextControl = True
        Me.txtSatisFisTipi.Location = New System.Drawing.Point(142, 58)
        Me.txtSatisFisTipi.Name = "txtSatisFisTipi"
        Me.txtSatisFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions29, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject117, SerializableAppearanceObject118, SerializableAppearanceObject119, SerializableAppearanceObject120, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtSatisFisTipi.Size = New System.Drawing.Size(158, 22)
        Me.txtSatisFisTipi.TabIndex = 1
        Me.txtSatisFisTipi.Tag = "6"
        '
        'txtFisOzelKod3
        '
        Me.txtFisOzelKod3.EnterMoveNextControl = True
        Me.txtFisOzelKod3.Location = New System.Drawing.Point(142, 198)
        Me.txtFisOzelKod3.Name = "txtFisOzelKod3"
        Me.txtFisOzelKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions30, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject121, SerializableAppearanceObject122, SerializableAppearanceObject123, SerializableAppearanceObject124, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod3.Properties.MaxLength = 40
        Me.txtFisOzelKod3.Size = New System.Drawing.Size(158, 22)
        Me.txtFisOzelKod3.TabIndex = 6
        Me.txtFisOzelKod3.Tag = "3"
        '
        'txtFisOzelKod2
        '
        Me.txtFisOzelKod2.EnterMoveNextControl = True
        Me.txtFisOzelKod2.Location = New System.Drawing.Point(142, 172)
        Me.txtFisOzelKod2.Name = "txtFisOzelKod2"
        Me.txtFisOzelKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions31, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject125, SerializableAppearanceObject126, SerializableAppearanceObject127, SerializableAppearanceObject128, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod2.Properties.MaxLength = 40
        Me.txtFisOzelKod2.Size = New System.Drawing.Size(158, 22)
        Me.txtFisOzelKod2.TabIndex = 5
        Me.txtFisOzelKod2.Tag = "2"
        '
        'txtFisOzelKod1
        '
        Me.txtFisOzelKod1.EnterMoveNextControl = True
        Me.txtFisOzelKod1.Location = New System.Drawing.Point(142, 146)
        Me.txtFisOzelKod1.Name = "txtFisOzelKod1"
        Me.txtFisOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions32, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject129, SerializableAppearanceObject130, SerializableAppearanceObject131, SerializableAppearanceObject132, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtFisOzelKod1.Properties.MaxLength = 40
        Me.txtFisOzelKod1.Size = New System.Drawing.Size(158, 22)
        Me.txtFisOzelKod1.TabIndex = 4
        Me.txtFisOzelKod1.Tag = "1"
        '
        'txtAlisDefaultCari
        '
        Me.txtAlisDefaultCari.EditValue = ""
        Me.txtAlisDefaultCari.EnterMoveNextControl = True
        Me.txtAlisDefaultCari.Location = New System.Drawing.Point(142, 84)
        Me.txtAlisDefaultCari.Name = "txtAlisDefaultCari"
        Me.txtAlisDefaultCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions33, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject133, SerializableAppearanceObject134, SerializableAppearanceObject135, SerializableAppearanceObject136, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtAlisDefaultCari.Size = New System.Drawing.Size(158, 22)
        Me.txtAlisDefaultCari.TabIndex = 2
        Me.txtAlisDefaultCari.Tag = "7"
        '
        'txtAlisFisTipi
        '
        Me.txtAlisFisTipi.EditValue = "0"
        Me.txtAlisFisTipi.EnterMoveNextControl = True
        Me.txtAlisFisTipi.Location = New System.Drawing.Point(142, 32)
        Me.txtAlisFisTipi.Name = "txtAlisFisTipi"
        Me.txtAlisFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(9, DevExpress.XtraEditors.Controls.ButtonPredefines), "", -1, True, True, False, EditorButtonImageOptions34, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject137, SerializableAppearanceObject138, SerializableAppearanceObject139, SerializableAppearanceObject140, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})
        Me.txtAlisFisTipi.Size = New System.Drawing.Size(158, 22)
        Me.txtAlisFisTipi.TabIndex = 0
        Me.txtAlisFisTipi.Tag = "5"
        '
        'txtFisAciklama3
        '
        Me.txtFisAciklama3.EnterMoveNextControl = True
        Me.txtFisAciklama3.Location = New System.Drawing.Point(142, 286)
        Me.txtFisAciklama3.Name = "txtFisAciklama3"
        Me.txtFisAciklama3.Properties.MaxLength = 80
        Me.txtFisAciklama3.Size = New System.Drawing.Size(302, 22)
        Me.txtFisAciklama3.TabIndex = 9
        Me.txtFisAciklama3.Tag = "14"
        '
        'txtFisAciklama2
        '
        Me.txtFisAciklama2.EnterMoveNextControl = True
        Me.txtFisAciklama2.Location = New System.Drawing.Point(142, 260)
        Me.txtFisAciklama2.Name = "txtFisAciklama2"
        Me.txtFisAciklama2.Properties.MaxLength = 80
        Me.txtFisAciklama2.Size = New System.Drawing.Size(302, 22)
        Me.txtFisAciklama2.TabIndex = 8
        Me.txtFisAciklama2.Tag = "13"
        '
        'txtFisAciklama1
        '
        Me.txtFisAciklama1.EnterMoveNextControl = True
        Me.txtFisAciklama1.Location = New System.Drawing.Point(142, 234)
        Me.txtFisAciklama1.Name = "txtFisAciklama1"
        Me.txtFisAciklama1.Properties.MaxLength = 80
        Me.txtFisAciklama1.Size = New System.Drawing.Size(302, 22)
        Me.txtFisAciklama1.TabIndex = 7
        Me.txtFisAciklama1.Tag = "12"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKaydet, Me.btnVarsayılan, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 3
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnVarsayılan, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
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
        Me.btnKaydet.ImageOptions.Image = My.Resources.Resources.save_16x161
        Me.btnKaydet.ImageOptions.LargeImage = My.Resources.Resources.save_32x321
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayılan
        '
        Me.btnVarsayılan.Caption = "Varsayılan"
        Me.btnVarsayılan.Id = 1
        Me.btnVarsayılan.ImageOptions.Image = My.Resources.Resources.clearfilter_16x161
        Me.btnVarsayılan.ImageOptions.LargeImage = My.Resources.Resources.clearfilter_32x321
        Me.btnVarsayılan.Name = "btnVarsayılan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = My.Resources.Resources.close_16x161
        Me.btnKapat.ImageOptions.LargeImage = My.Resources.Resources.close_32x321
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(706, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 728)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(706, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 695)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(706, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 695)
        '
        'chcNumuneOnayiZorunlu
        '
        Me.chcNumuneOnayiZorunlu.EnterMoveNextControl = True
        Me.chcNumuneOnayiZorunlu.Location = New System.Drawing.Point(344, 78)
        Me.chcNumuneOnayiZorunlu.Name = "chcNumuneOnayiZorunlu"
        Me.chcNumuneOnayiZorunlu.Properties.Caption = "Numune Onay Zorunlu"
        Me.chcNumuneOnayiZorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcNumuneOnayiZorunlu.Size = New System.Drawing.Size(316, 20)
        Me.chcNumuneOnayiZorunlu.TabIndex = 17
        Me.chcNumuneOnayiZorunlu.Tag = "11"
        '
        'FrmSiparisParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(706, 728)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmSiparisParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmSiparisParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sipariş Parametreleri"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.chcAlisSiparisFinans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisSiparisFinans.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.RbgSatisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbgAlisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.chcSatisSiparisOdemePlaniZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisSiparisPartiGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Giris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPlasiyerKoduZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIhracKayitliZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcAlisSiparisMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisSiparisMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSatisSiparisTerminTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcAlisSiparisBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAlisSiparisTerminTarihi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisSiparisBedelsiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtAlisSipNoTakip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSatisSipNoTakip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKullanici.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtPlasiyerKodu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbgIhracKayitli.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSatisDefaultCari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSatisFisTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisOzelKod1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlisDefaultCari.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlisFisTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFisAciklama1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcNumuneOnayiZorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
