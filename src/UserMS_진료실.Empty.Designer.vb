Partial Class UserMS_진료실
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
