Partial Public Class frmYesNoStatistic
    Inherits System.Windows.Forms.Form


End Class
