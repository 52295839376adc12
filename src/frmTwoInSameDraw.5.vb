Partial Public Class frmTwoInSameDraw
    Inherits System.Windows.Forms.Form

End Class
