Partial Class MBACalc
    Inherits System.Windows.Forms.Form

End Class
