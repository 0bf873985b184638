''' <summary>
''' Exposes RTD, the Single 180/π (about 57.2958), which multiplies radians into degrees.
''' </summary>
Public Class clsPhyconst
    Public ReadOnly RTD As Single = CSng(180.0 / Math.PI)
End Class
