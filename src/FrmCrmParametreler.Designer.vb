<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCrmParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'Form referansını temizleyen geçersiz kılınmış olan Dispose metodu
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Tasarımcısı için gereklidir
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCrmParametreler))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabGenel = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkDepartmanAktiviteGor = New DevExpress.XtraEditors.CheckEdit()
        Me.tabKullaniciParametreleri = New DevExpress.XtraTab.XtraTabPage()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.btnKaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.btnVarsayilan = New DevExpress.XtraBars.BarButtonItem()
        Me.btnKapat = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabGenel.SuspendLayout()
        CType(Me.GroupControl1, ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkDepartmanAktiviteGor.Properties, ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 33)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabGenel
        Me.XtraTabControl1.Size = New System.Drawing.Size(361, 340)
        Me.XtraTabControl1.TabIndex = 4
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabGenel, Me.tabKullaniciParametreleri})
        '
        'tabGenel
        '
        Me.tabGenel.Controls.Add(Me.GroupControl1)
        Me.tabGenel.ImageOptions.Image = CType(resources.GetObject("tabGenel.ImageOptions.Image"), System.Drawing.Image)
        Me.tabGenel.Name = "tabGenel"
        Me.tabGenel.Size = New System.Drawing.Size(359, 314)
        Me.tabGenel.Text = "Genel Parametreler"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkDepartmanAktiviteGor)
        Me.GroupControl1.GroupStyle = DevExpress.Utils.GroupStyle.Card
        Me.GroupControl1.Location = New System.Drawing.Point(11, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(337, 112)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "Fonksiyonel Alan"
        '
        'chkDepartmanAktiviteGor
        '
        Me.chkDepartmanAktiviteGor.EnterMoveNextControl = True
        Me.chkDepartmanAktiviteGor.Location = New System.Drawing.Point(11, 26)
        Me.chkDepartmanAktiviteGor.Name = "chkDepartmanAktiviteGor"
        Me.chkDepartmanAktiviteGor.Properties.Caption = "Departman Aktivite Görünümü"
        Me.chkDepartmanAktiviteGor.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.chkDepartmanAktiviteGor.Size = New System.Drawing.Size(314, 20)
        Me.chkDepartmanAktiviteGor.TabIndex = 4
        Me.chkDepartmanAktiviteGor.Tag = "11"
        '
        'tabKullaniciParametreleri
        '
        Me.tabKullaniciParametreleri.ImageOptions.Image = CType(resources.GetObject("tabKullaniciParametreleri.ImageOptions.Image"), System.Drawing.Image)
        Me.tabKullaniciParametreleri.Name = "tabKullaniciParametreleri"
        Me.tabKullaniciParametreleri.Size = New System.Drawing.Size(359, 314)
        Me.tabKullaniciParametreleri.Text = "Kullanıcı Parametreleri"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.OptionsBar.AllowQuickCustomization = False
        Me.Bar2.OptionsBar.DrawBorder = False
        Me.Bar2.OptionsBar.DrawDragBorder = False
        Me.Bar2.OptionsBar.RotateWhenVertical = False
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnKaydet, Me.btnVarsayilan, Me.btnKapat})
        Me.BarManager1.MainMenu = Me.Bar3
        Me.BarManager1.MaxItemId = 3
        '
        'Bar3
        '
        Me.Bar3.BarName = "Main menu"
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKaydet, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnVarsayilan, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.PaintStyle, Me.btnKapat, DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawBorder = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.RotateWhenVertical = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Main menu"
        '
        'btnKaydet
        '
        Me.btnKaydet.Caption = "Kaydet"
        Me.btnKaydet.Id = 0
        Me.btnKaydet.ImageOptions.Image = CType(resources.GetObject("btnKaydet.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKaydet.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F2)
        Me.btnKaydet.Name = "btnKaydet"
        '
        'btnVarsayilan
        '
        Me.btnVarsayilan.Caption = "Varsayılan"
        Me.btnVarsayilan.Id = 1
        Me.btnVarsayilan.ImageOptions.Image = CType(resources.GetObject("btnVarsayilan.ImageOptions.Image"), System.Drawing.Image)
        Me.btnVarsayilan.Name = "btnVarsayilan"
        '
        'btnKapat
        '
        Me.btnKapat.Caption = "Kapat"
        Me.btnKapat.Id = 2
        Me.btnKapat.ImageOptions.Image = CType(resources.GetObject("btnKapat.ImageOptions.Image"), System.Drawing.Image)
        Me.btnKapat.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Escape)
        Me.btnKapat.Name = "btnKapat"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(361, 33)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 373)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(361, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 33)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 340)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(361, 33)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 340)
        '
        'FrmCrmParametreler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(361, 373)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmCrmParametreler"
        Me.Text = "CRM Parametreleri"
        CType(Me.XtraTabControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabGenel.ResumeLayout(False)
        CType(Me.GroupControl1, ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.chkDepartmanAktiviteGor.Properties, ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabGenel As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabKullaniciParametreleri As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents btnKaydet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnVarsayilan As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnKapat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkDepartmanAktiviteGor As DevExpress.XtraEditors.CheckEdit
End Class
