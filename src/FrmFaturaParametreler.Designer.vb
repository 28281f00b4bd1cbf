<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFaturaParametreler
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFaturaParametreler))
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
        Dim EditorButtonImageOptions8 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject29 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject30 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject31 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject32 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim EditorButtonImageOptions9 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject33 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject34 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject35 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject36 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.RgbDonemSonrasiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.RgbDonemOncesiIslem = New DevExpress.XtraEditors.RadioGroup()
        Me.dtDonemBasi = New DevExpress.XtraEditors.DateEdit()
        Me.dtDonemSonu = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.chkFisOzelKod3Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod1Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFisOzelKod2Zorunlu = New DevExpress.XtraEditors.CheckEdit()
        Me.chcAlisFaturaMiktarsiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chcSatisFaturaMiktarsiz = New DevExpress.XtraEditors.CheckEdit()
        Me.chcAlisFaturaBedelsizGiris = New DevExpress.XtraEditors.CheckEdit()
        Me.chcSatisFaturaBedelsiz = New DevExpress.XtraEditors.CheckEdit()
        Me.tabKullanici = New DevExpress.XtraTab.XtraTabPage()
        Me.RbgSatisEvrakKontrol = New DevExpress.XtraEditors.RadioGroup()
        Me.RbgAlisEvrakKontrol = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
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
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayılan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcAlisFaturaMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisFaturaMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcAlisFaturaBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chcSatisFaturaBedelsiz.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullanici.SuspendLayout()
        CType(Me.RbgSatisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RbgAlisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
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
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 24)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(561, 518)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullanici})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl3)
        Me.tabGenel.Controls.Add(Me.GroupControl4)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(559, 490)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.adateoccurring_16x163
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.RgbDonemSonrasiIslem)
        Me.GroupControl3.Controls.Add(Me.RgbDonemOncesiIslem)
        Me.GroupControl3.Controls.Add(Me.dtDonemBasi)
        Me.GroupControl3.Controls.Add(Me.dtDonemSonu)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl3.Location = New System.Drawing.Point(11, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(537, 141)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Çalışma Dönemi"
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
        Me.RgbDonemSonrasiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyar")})
        Me.RgbDonemSonrasiIslem.Size = New System.Drawing.Size(284, 24)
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
        EditorButtonImageOptions1.Image = My.Resources.Resources.adateoccurring_16x164
        Me.dtDonemBasi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.dtDonemBasi.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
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
        EditorButtonImageOptions2.Image = My.Resources.Resources.adateoccurring_16x165
        Me.dtDonemSonu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.dtDonemSonu.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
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
        Me.GroupControl4.Controls.Add(Me.SeparatorControl4)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod3Zorunlu)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod1Zorunlu)
        Me.GroupControl4.Controls.Add(Me.chkFisOzelKod2Zorunlu)
        Me.GroupControl4.Controls.Add(Me.chcAlisFaturaMiktarsiz)
        Me.GroupControl4.Controls.Add(Me.chcSatisFaturaMiktarsiz)
        Me.GroupControl4.Controls.Add(Me.chcAlisFaturaBedelsizGiris)
        Me.GroupControl4.Controls.Add(Me.chcSatisFaturaBedelsiz)
        Me.GroupControl4.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl4.Location = New System.Drawing.Point(11, 150)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(537, 231)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Zorunlu Alanlar"
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(5, 130)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl4.Size = New System.Drawing.Size(327, 10)
        Me.SeparatorControl4.TabIndex = 8
        '
        'chkFisOzelKod3Zorunlu
        '
        Me.chkFisOzelKod3Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod3Zorunlu.Location = New System.Drawing.Point(5, 198)
        Me.chkFisOzelKod3Zorunlu.Name = "chkFisOzelKod3Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.Caption = "Fiş Özel Kod 3 Zorunlu"
        Me.chkFisOzelKod3Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod3Zorunlu.Size = New System.Drawing.Size(314, 20)
        Me.chkFisOzelKod3Zorunlu.TabIndex = 8
        Me.chkFisOzelKod3Zorunlu.Tag = "13"
        '
        'chkFisOzelKod1Zorunlu
        '
        Me.chkFisOzelKod1Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod1Zorunlu.Location = New System.Drawing.Point(5, 146)
        Me.chkFisOzelKod1Zorunlu.Name = "chkFisOzelKod1Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.Caption = "Fiş Özel Kod 1 Zorunlu"
        Me.chkFisOzelKod1Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod1Zorunlu.Size = New System.Drawing.Size(314, 20)
        Me.chkFisOzelKod1Zorunlu.TabIndex = 6
        Me.chkFisOzelKod1Zorunlu.Tag = "11"
        '
        'chkFisOzelKod2Zorunlu
        '
        Me.chkFisOzelKod2Zorunlu.EnterMoveNextControl = True
        Me.chkFisOzelKod2Zorunlu.Location = New System.Drawing.Point(5, 172)
        Me.chkFisOzelKod2Zorunlu.Name = "chkFisOzelKod2Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.Caption = "Fiş Özel Kod 2 Zorunlu"
        Me.chkFisOzelKod2Zorunlu.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkFisOzelKod2Zorunlu.Size = New System.Drawing.Size(314, 20)
        Me.chkFisOzelKod2Zorunlu.TabIndex = 7
        Me.chkFisOzelKod2Zorunlu.Tag = "12"
        '
        'chcAlisFaturaMiktarsiz
        '
        Me.chcAlisFaturaMiktarsiz.EnterMoveNextControl = True
        Me.chcAlisFaturaMiktarsiz.Location = New System.Drawing.Point(5, 26)
        Me.chcAlisFaturaMiktarsiz.Name = "chcAlisFaturaMiktarsiz"
        Me.chcAlisFaturaMiktarsiz.Properties.AllowHtmlDraw = DevExpress.Utils.DefaultBoolean.[True]
        Me.chcAlisFaturaMiktarsiz.Properties.Caption = "Alış Fatura Miktarsız Girişe İzin Ver"
        Me.chcAlisFaturaMiktarsiz.Properties.ContentAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chcAlisFaturaMiktarsiz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcAlisFaturaMiktarsiz.Size = New System.Drawing.Size(316, 20)
        Me.chcAlisFaturaMiktarsiz.TabIndex = 0
        Me.chcAlisFaturaMiktarsiz.Tag = "17"
        '
        'chcSatisFaturaMiktarsiz
        '
        Me.chcSatisFaturaMiktarsiz.EnterMoveNextControl = True
        Me.chcSatisFaturaMiktarsiz.Location = New System.Drawing.Point(5, 78)
        Me.chcSatisFaturaMiktarsiz.Name = "chcSatisFaturaMiktarsiz"
        Me.chcSatisFaturaMiktarsiz.Properties.Caption = "Satış Fatura Miktarsız Girişe İzin Ver"
        Me.chcSatisFaturaMiktarsiz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisFaturaMiktarsiz.Size = New System.Drawing.Size(316, 20)
        Me.chcSatisFaturaMiktarsiz.TabIndex = 3
        Me.chcSatisFaturaMiktarsiz.Tag = "19"
        '
        'chcAlisFaturaBedelsizGiris
        '
        Me.chcAlisFaturaBedelsizGiris.EnterMoveNextControl = True
        Me.chcAlisFaturaBedelsizGiris.Location = New System.Drawing.Point(5, 52)
        Me.chcAlisFaturaBedelsizGiris.Name = "chcAlisFaturaBedelsizGiris"
        Me.chcAlisFaturaBedelsizGiris.Properties.Caption = "Alış Fatura Bedelsiz Girişe İzin Ver"
        Me.chcAlisFaturaBedelsizGiris.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcAlisFaturaBedelsizGiris.Size = New System.Drawing.Size(316, 20)
        Me.chcAlisFaturaBedelsizGiris.TabIndex = 1
        Me.chcAlisFaturaBedelsizGiris.Tag = "18"
        '
        'chcSatisFaturaBedelsiz
        '
        Me.chcSatisFaturaBedelsiz.EnterMoveNextControl = True
        Me.chcSatisFaturaBedelsiz.Location = New System.Drawing.Point(5, 104)
        Me.chcSatisFaturaBedelsiz.Name = "chcSatisFaturaBedelsiz"
        Me.chcSatisFaturaBedelsiz.Properties.Caption = "Satış Fatura Bedelsiz Girişe İzin Ver"
        Me.chcSatisFaturaBedelsiz.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chcSatisFaturaBedelsiz.Size = New System.Drawing.Size(316, 20)
        Me.chcSatisFaturaBedelsiz.TabIndex = 4
        Me.chcSatisFaturaBedelsiz.Tag = "20"
        '
        'tabKullanici
        '
        Me.tabKullanici.Controls.Add(Me.RbgSatisEvrakKontrol)
        Me.tabKullanici.Controls.Add(Me.RbgAlisEvrakKontrol)
        Me.tabKullanici.Controls.Add(Me.LabelControl14)
        Me.tabKullanici.Controls.Add(Me.GroupControl2)
        Me.tabKullanici.Controls.Add(Me.LabelControl13)
        Me.tabKullanici.ImageOptions.Image = CType(resources.GetObject("tabKullanici.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullanici.Name = "tabKullanici"
        Me.tabKullanici.Size = New System.Drawing.Size(559, 490)
        Me.tabKullanici.Text = "Kullanıcı Parametreleri"
        '
        'RbgSatisEvrakKontrol
        '
        Me.RbgSatisEvrakKontrol.EditValue = 0
        Me.RbgSatisEvrakKontrol.EnterMoveNextControl = True
        Me.RbgSatisEvrakKontrol.Location = New System.Drawing.Point(153, 361)
        Me.RbgSatisEvrakKontrol.Name = "RbgSatisEvrakKontrol"
        Me.RbgSatisEvrakKontrol.Properties.Appearance.Options.UseTextOptions = True
        Me.RbgSatisEvrakKontrol.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RbgSatisEvrakKontrol.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2- &Uyar")})
        Me.RbgSatisEvrakKontrol.Size = New System.Drawing.Size(395, 29)
        Me.RbgSatisEvrakKontrol.TabIndex = 2
        Me.RbgSatisEvrakKontrol.Tag = "22"
        '
        'RbgAlisEvrakKontrol
        '
        Me.RbgAlisEvrakKontrol.EditValue = 0
        Me.RbgAlisEvrakKontrol.EnterMoveNextControl = True
        Me.RbgAlisEvrakKontrol.Location = New System.Drawing.Point(153, 326)
        Me.RbgAlisEvrakKontrol.Name = "RbgAlisEvrakKontrol"
        Me.RbgAlisEvrakKontrol.Properties.Appearance.Options.UseTextOptions = True
        Me.RbgAlisEvrakKontrol.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RbgAlisEvrakKontrol.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "2- &Uyar")})
        Me.RbgAlisEvrakKontrol.Size = New System.Drawing.Size(395, 29)
        Me.RbgAlisEvrakKontrol.TabIndex = 1
        Me.RbgAlisEvrakKontrol.Tag = "21"
        '
        'LabelControl14
        '
        Me.LabelControl14.AllowHtmlString = True
        Me.LabelControl14.Location = New System.Drawing.Point(26, 367)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl14.TabIndex = 1
        Me.LabelControl14.Text = "<b>Satış</b> Evrak No Kontrolü"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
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
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Title
        Me.GroupControl2.Location = New System.Drawing.Point(11, 3)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(537, 317)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "Varsayılan Değerler"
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
        Me.SeparatorControl1.Location = New System.Drawing.Point(5, 136)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Padding = New System.Windows.Forms.Padding(0)
        Me.SeparatorControl1.Size = New System.Drawing.Size(444, 10)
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
        Me.txtSatisDefaultCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtSatisDefaultCari.Size = New System.Drawing.Size(158, 20)
        Me.txtSatisDefaultCari.TabIndex = 3
        Me.txtSatisDefaultCari.Tag = "8"
        '
        'txtSatisFisTipi
        '
        Me.txtSatisFisTipi.EditValue = "0"
        Me.txtSatisFisTipi.EnterMoveNextControl = True
        Me.txtSatisFisTipi.Location = New System.Drawing.Point(142, 58)
        Me.txtSatisFisTipi.Name = "txtSatisFisTipi"
        Me.txtSatisFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtSatisFisTipi.Size = New System.Drawing.Size(158, 20)
        Me.txtSatisFisTipi.TabIndex = 1
        Me.txtSatisFisTipi.Tag = "6"
        '
        'txtFisOzelKod3
        '
        Me.txtFisOzelKod3.EnterMoveNextControl = True
        Me.txtFisOzelKod3.Location = New System.Drawing.Point(142, 198)
        Me.txtFisOzelKod3.Name = "txtFisOzelKod3"
        Me.txtFisOzelKod3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtFisOzelKod3.Properties.MaxLength = 40
        Me.txtFisOzelKod3.Size = New System.Drawing.Size(158, 20)
        Me.txtFisOzelKod3.TabIndex = 6
        Me.txtFisOzelKod3.Tag = "3"
        '
        'txtFisOzelKod2
        '
        Me.txtFisOzelKod2.EnterMoveNextControl = True
        Me.txtFisOzelKod2.Location = New System.Drawing.Point(142, 172)
        Me.txtFisOzelKod2.Name = "txtFisOzelKod2"
        Me.txtFisOzelKod2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtFisOzelKod2.Properties.MaxLength = 40
        Me.txtFisOzelKod2.Size = New System.Drawing.Size(158, 20)
        Me.txtFisOzelKod2.TabIndex = 5
        Me.txtFisOzelKod2.Tag = "2"
        '
        'txtFisOzelKod1
        '
        Me.txtFisOzelKod1.EnterMoveNextControl = True
        Me.txtFisOzelKod1.Location = New System.Drawing.Point(142, 146)
        Me.txtFisOzelKod1.Name = "txtFisOzelKod1"
        Me.txtFisOzelKod1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions7, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject25, SerializableAppearanceObject26, SerializableAppearanceObject27, SerializableAppearanceObject28, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtFisOzelKod1.Properties.MaxLength = 40
        Me.txtFisOzelKod1.Size = New System.Drawing.Size(158, 20)
        Me.txtFisOzelKod1.TabIndex = 4
        Me.txtFisOzelKod1.Tag = "1"
        '
        'txtAlisDefaultCari
        '
        Me.txtAlisDefaultCari.EditValue = ""
        Me.txtAlisDefaultCari.EnterMoveNextControl = True
        Me.txtAlisDefaultCari.Location = New System.Drawing.Point(142, 84)
        Me.txtAlisDefaultCari.Name = "txtAlisDefaultCari"
        Me.txtAlisDefaultCari.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions8, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject29, SerializableAppearanceObject30, SerializableAppearanceObject31, SerializableAppearanceObject32, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtAlisDefaultCari.Size = New System.Drawing.Size(158, 20)
        Me.txtAlisDefaultCari.TabIndex = 2
        Me.txtAlisDefaultCari.Tag = "7"
        '
        'txtAlisFisTipi
        '
        Me.txtAlisFisTipi.EditValue = "0"
        Me.txtAlisFisTipi.EnterMoveNextControl = True
        Me.txtAlisFisTipi.Location = New System.Drawing.Point(142, 32)
        Me.txtAlisFisTipi.Name = "txtAlisFisTipi"
        Me.txtAlisFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions9, New DevExpress.Utils.KeyShortcut(CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)), SerializableAppearanceObject33, SerializableAppearanceObject34, SerializableAppearanceObject35, SerializableAppearanceObject36, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtAlisFisTipi.Size = New System.Drawing.Size(158, 20)
        Me.txtAlisFisTipi.TabIndex = 0
        Me.txtAlisFisTipi.Tag = "5"
        '
        'txtFisAciklama3
        '
        Me.txtFisAciklama3.EnterMoveNextControl = True
        Me.txtFisAciklama3.Location = New System.Drawing.Point(142, 286)
        Me.txtFisAciklama3.Name = "txtFisAciklama3"
        Me.txtFisAciklama3.Properties.MaxLength = 80
        Me.txtFisAciklama3.Size = New System.Drawing.Size(302, 20)
        Me.txtFisAciklama3.TabIndex = 9
        Me.txtFisAciklama3.Tag = "14"
        '
        'txtFisAciklama2
        '
        Me.txtFisAciklama2.EnterMoveNextControl = True
        Me.txtFisAciklama2.Location = New System.Drawing.Point(142, 260)
        Me.txtFisAciklama2.Name = "txtFisAciklama2"
        Me.txtFisAciklama2.Properties.MaxLength = 80
        Me.txtFisAciklama2.Size = New System.Drawing.Size(302, 20)
        Me.txtFisAciklama2.TabIndex = 8
        Me.txtFisAciklama2.Tag = "13"
        '
        'txtFisAciklama1
        '
        Me.txtFisAciklama1.EnterMoveNextControl = True
        Me.txtFisAciklama1.Location = New System.Drawing.Point(142, 234)
        Me.txtFisAciklama1.Name = "txtFisAciklama1"
        Me.txtFisAciklama1.Properties.MaxLength = 80
        Me.txtFisAciklama1.Size = New System.Drawing.Size(302, 20)
        Me.txtFisAciklama1.TabIndex = 7
        Me.txtFisAciklama1.Tag = "12"
        '
        'LabelControl13
        '
        Me.LabelControl13.AllowHtmlString = True
        Me.LabelControl13.Location = New System.Drawing.Point(26, 332)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl13.TabIndex = 1
        Me.LabelControl13.Text = "<b>Alış</b> Evrak No Kontrolü"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(561, 24)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 542)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(561, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 518)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(561, 24)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 518)
        '
        'FrmFaturaParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 542)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmFaturaParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmFaturaParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fatura Parametreleri"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod3Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod1Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFisOzelKod2Zorunlu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcAlisFaturaMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisFaturaMiktarsiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcAlisFaturaBedelsizGiris.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chcSatisFaturaBedelsiz.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabKullanici.ResumeLayout(False)
        Me.tabKullanici.PerformLayout()
        CType(Me.RbgSatisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RbgAlisEvrakKontrol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabKullanici As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSatisFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod3 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod2 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtFisOzelKod1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtAlisFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFisAciklama3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFisAciklama1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSatisDefaultCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtAlisDefaultCari As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents RbgAlisEvrakKontrol As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RbgSatisEvrakKontrol As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chcSatisFaturaBedelsiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcAlisFaturaBedelsizGiris As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcSatisFaturaMiktarsiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chcAlisFaturaMiktarsiz As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RgbDonemSonrasiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RgbDonemOncesiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtDonemBasi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtDonemSonu As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayılan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SeparatorControl4 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents chkFisOzelKod3Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod1Zorunlu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFisOzelKod2Zorunlu As DevExpress.XtraEditors.CheckEdit
End Class
