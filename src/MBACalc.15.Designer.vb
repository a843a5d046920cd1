Partial Public Class MBACalc
    Inherits System.Windows.Forms.Form

End Class
