Partial Class frmatesting
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
