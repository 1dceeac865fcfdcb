Option Strict Off
Option Explicit On

Imports pelnodexModels

Partial Public Class UserMS_진료실
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IMasterSetting
End Class
