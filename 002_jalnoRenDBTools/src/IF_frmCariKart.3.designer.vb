Partial Class IF_frmCariKart
    Inherits DevExpress.XtraEditors.XtraForm

End Class
