Partial Class cntWeapons
    Inherits System.Windows.Forms.UserControl

End Class
