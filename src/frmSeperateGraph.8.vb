Partial Public Class frmSeperateGraph
    Inherits System.Windows.Forms.Form

End Class
