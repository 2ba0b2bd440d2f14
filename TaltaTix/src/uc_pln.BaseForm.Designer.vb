Partial Class uc_pln
    Inherits DevExpress.XtraEditors.XtraForm

End Class
