Partial Class cntSensors
    Inherits System.Windows.Forms.UserControl

End Class
