Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

End Class
