Partial Class frm_affect_tags
    Inherits DevExpress.XtraEditors.XtraForm

End Class
