Imports ObredexCommon.Obredex.Editors
Imports ObredexCommon.Obredex.Interfaces
Imports ObredexCommon
Imports ObredexCommon.Obredex.Enums
Imports ObredexCommon.Obredex.Factory
Imports System.Windows.Forms
Imports ObredexCommon.Obredex.Data.Eta

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmCariParametreler
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each LayoutControlItem field holds the layout cell that places one editor inside the
    ''' DevExpress layout control and supplies its caption; the fields stay Nothing until the
    ''' designer code assigns them, so nothing should read them before that.
    ''' </summary>
    Friend WithEvents lcichkFisAciklama2Zorunlu As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcichkFisAciklama3Zorunlu As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Because these are declared WithEvents, any Handles clause on them is rewired automatically
    ''' whenever the field is reassigned, so replacing an item keeps its handlers.
    ''' </summary>
    Friend WithEvents lcitxtKartOzelKod1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartOzelKod2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartOzelKod3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartOzelKod4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartOzelKod5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartAciklama1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartAciklama2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartAciklama3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartAciklama4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtKartAciklama5 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The Fis items mirror the Kart items above, but with three OzelKod and three Aciklama cells
    ''' instead of five of each.
    ''' </summary>
    Friend WithEvents lcitxtFisOzelKod1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtFisOzelKod2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtFisOzelKod3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtFisAciklama1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtFisAciklama2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lcitxtFisAciklama3 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Empty space items take up leftover room in a group so the editors keep their size instead of
    ''' stretching.
    ''' </summary>
    Friend WithEvents spaceKartZorunlu As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents spaceKartKodAciklama As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents spaceKartKodOnDeger As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents spaceKartAciklamaOnDeger As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' spaceFisOnDeger is the only spacer with Fis in its name; the other four carry Kart, so a new
    ''' Fis group needs its own spacer if its editors should keep their size.
    ''' </summary>
    Friend WithEvents spaceFisOnDeger As DevExpress.XtraLayout.EmptySpaceItem

End Class
