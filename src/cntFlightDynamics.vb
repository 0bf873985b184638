Partial Public Class cntFlightDynamics
    Inherits System.Windows.Forms.UserControl

End Class
