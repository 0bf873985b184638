Partial Class cntLimiters
    Inherits System.Windows.Forms.UserControl

End Class
