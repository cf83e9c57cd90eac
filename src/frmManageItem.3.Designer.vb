Partial Class frmManageItem
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
