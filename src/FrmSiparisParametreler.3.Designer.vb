Partial Class FrmSiparisParametreler
    Inherits DevExpress.XtraEditors.XtraForm

End Class
