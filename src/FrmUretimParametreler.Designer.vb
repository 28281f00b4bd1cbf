<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUretimParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUretimParametreler))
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtIsEmriTakipNo = New DevExpress.XtraEditors.ButtonEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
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
        Me.txtIsEmriKapamaFisTipi = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtIsEmriAcmaFisTipi = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayilan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.txtUretimEmirAcmaFisTipi = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtIsEmriTakipNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.RgbDonemSonrasiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RgbDonemOncesiIslem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemBasi.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDonemSonu.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabKullaniciParametreleri.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtIsEmriKapamaFisTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIsEmriAcmaFisTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUretimEmirAcmaFisTipi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(462, 241)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullaniciParametreleri})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl4)
        Me.tabGenel.Controls.Add(Me.GroupControl3)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(460, 215)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.LabelControl2)
        Me.GroupControl4.Controls.Add(Me.txtIsEmriTakipNo)
        Me.GroupControl4.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl4.Location = New System.Drawing.Point(20, 150)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(419, 56)
        Me.GroupControl4.TabIndex = 2
        Me.GroupControl4.Text = "Üretim Takip No ve Fiş Tipi Bilgileri"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(9, 23)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "İş Emri Takip No"
        '
        'txtIsEmriTakipNo
        '
        Me.txtIsEmriTakipNo.EnterMoveNextControl = True
        Me.txtIsEmriTakipNo.Location = New System.Drawing.Point(130, 20)
        Me.txtIsEmriTakipNo.Name = "txtIsEmriTakipNo"
        Me.txtIsEmriTakipNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtIsEmriTakipNo.Size = New System.Drawing.Size(195, 22)
        Me.txtIsEmriTakipNo.TabIndex = 1
        Me.txtIsEmriTakipNo.Tag = "16"
        '
        'GroupControl3
        '
        Me.GroupControl3.CaptionImageOptions.Image = My.Resources.Resources.adateoccurring_16x162
        Me.GroupControl3.Controls.Add(Me.LabelControl15)
        Me.GroupControl3.Controls.Add(Me.RgbDonemSonrasiIslem)
        Me.GroupControl3.Controls.Add(Me.RgbDonemOncesiIslem)
        Me.GroupControl3.Controls.Add(Me.dtDonemBasi)
        Me.GroupControl3.Controls.Add(Me.dtDonemSonu)
        Me.GroupControl3.Controls.Add(Me.LabelControl18)
        Me.GroupControl3.Controls.Add(Me.LabelControl16)
        Me.GroupControl3.Controls.Add(Me.LabelControl17)
        Me.GroupControl3.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl3.Location = New System.Drawing.Point(20, 3)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(419, 141)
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
        Me.RgbDonemSonrasiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyarı")})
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
        Me.RgbDonemOncesiIslem.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "0 - İzin Ver&me"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "1- İzin &Ver"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "2 - Uyarı")})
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
        EditorButtonImageOptions2.Image = My.Resources.Resources.adateoccurring_16x16
        Me.dtDonemBasi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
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
        EditorButtonImageOptions3.Image = My.Resources.Resources.adateoccurring_16x161
        Me.dtDonemSonu.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions3, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject9, SerializableAppearanceObject10, SerializableAppearanceObject11, SerializableAppearanceObject12, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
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
        Me.tabKullaniciParametreleri.Size = New System.Drawing.Size(460, 215)
        Me.tabKullaniciParametreleri.Text = "Kullanıcı Parametreleri"
        '
        'GroupControl2
        '
        Me.GroupControl2.CaptionImageOptions.Image = CType(resources.GetObject("GroupControl2.CaptionImageOptions.Image"), System.Drawing.Image)
        Me.GroupControl2.Controls.Add(Me.txtUretimEmirAcmaFisTipi)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.txtIsEmriKapamaFisTipi)
        Me.GroupControl2.Controls.Add(Me.txtIsEmriAcmaFisTipi)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl2.Location = New System.Drawing.Point(2, 2)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(457, 110)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Varsayılan Değerler"
        '
        'txtIsEmriKapamaFisTipi
        '
        Me.txtIsEmriKapamaFisTipi.EnterMoveNextControl = True
        Me.txtIsEmriKapamaFisTipi.Location = New System.Drawing.Point(132, 79)
        Me.txtIsEmriKapamaFisTipi.Name = "txtIsEmriKapamaFisTipi"
        Me.txtIsEmriKapamaFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions4, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject13, SerializableAppearanceObject14, SerializableAppearanceObject15, SerializableAppearanceObject16, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtIsEmriKapamaFisTipi.Size = New System.Drawing.Size(195, 22)
        Me.txtIsEmriKapamaFisTipi.TabIndex = 4
        Me.txtIsEmriKapamaFisTipi.Tag = "15"
        '
        'txtIsEmriAcmaFisTipi
        '
        Me.txtIsEmriAcmaFisTipi.EnterMoveNextControl = True
        Me.txtIsEmriAcmaFisTipi.Location = New System.Drawing.Point(132, 51)
        Me.txtIsEmriAcmaFisTipi.Name = "txtIsEmriAcmaFisTipi"
        Me.txtIsEmriAcmaFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions5, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject17, SerializableAppearanceObject18, SerializableAppearanceObject19, SerializableAppearanceObject20, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtIsEmriAcmaFisTipi.Size = New System.Drawing.Size(195, 22)
        Me.txtIsEmriAcmaFisTipi.TabIndex = 2
        Me.txtIsEmriAcmaFisTipi.Tag = "15"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(8, 83)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(108, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "İş Emri Kapama Fiş Tipi"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(8, 55)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(96, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "İş Emri Açma Fiş Tipi"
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
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayilan
        '
        Me.btnVarsayilan.Caption = "Varsayılan"
        Me.btnVarsayilan.Id = 1
        Me.btnVarsayilan.ImageOptions.Image = My.Resources.Resources.clearfilter_16x161
        Me.btnVarsayilan.Name = "btnVarsayilan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = My.Resources.Resources.close_16x161
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(462, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 274)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(462, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 241)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(462, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 241)
        '
        'txtUretimEmirAcmaFisTipi
        '
        Me.txtUretimEmirAcmaFisTipi.EnterMoveNextControl = True
        Me.txtUretimEmirAcmaFisTipi.Location = New System.Drawing.Point(132, 23)
        Me.txtUretimEmirAcmaFisTipi.Name = "txtUretimEmirAcmaFisTipi"
        Me.txtUretimEmirAcmaFisTipi.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions6, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton Or System.Windows.Forms.Keys.Back Or System.Windows.Forms.Keys.Alt), SerializableAppearanceObject21, SerializableAppearanceObject22, SerializableAppearanceObject23, SerializableAppearanceObject24, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.txtUretimEmirAcmaFisTipi.Size = New System.Drawing.Size(195, 22)
        Me.txtUretimEmirAcmaFisTipi.TabIndex = 6
        Me.txtUretimEmirAcmaFisTipi.Tag = "15"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(8, 27)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(118, 13)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Üretim Emri Açma Fiş Tipi"
        '
        'FrmUretimParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(462, 274)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Image = CType(resources.GetObject("FrmUretimParametreler.IconOptions.Image"), System.Drawing.Image)
        Me.MaximizeBox = False
        Me.Name = "FrmUretimParametreler"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Üretim Parametreleri"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.txtIsEmriTakipNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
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
        CType(Me.txtIsEmriKapamaFisTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIsEmriAcmaFisTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUretimEmirAcmaFisTipi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RgbDonemSonrasiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents RgbDonemOncesiIslem As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents dtDonemBasi As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dtDonemSonu As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabKullaniciParametreleri As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayilan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIsEmriTakipNo As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtIsEmriAcmaFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIsEmriKapamaFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtUretimEmirAcmaFisTipi As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
End Class
