Partial Public Class frmCalculator
    Inherits System.Windows.Forms.Form

End Class
