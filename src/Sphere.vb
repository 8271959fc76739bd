''' <summary>
''' Adds a z center and a Front edge to the circle, replaces Area with surface area, and keeps the
''' inherited circumference as Perimeter.
''' </summary>
Public Class Sphere
    Inherits Circle

    Private szCenter As Single

    Public Overrides Function Area() As Single
        Return 4 * Math.PI * Math.Pow(Radius, 2)
    End Function

    ''' <summary>
    ''' The two-argument Center is still callable and leaves z unchanged.
    ''' </summary>
    Public Overloads Sub Center(ByVal X As Single, ByVal Y As Single, ByVal Z As Single)
        MyBase.Center(X, Y)
        szCenter = Z
    End Sub

    Public Function Volume() As Single
        Return 4 / 3 * Math.PI * Math.Pow(Radius, 3)
    End Function

    Public Property Front() As Single
        Get
            Return szCenter - Radius
        End Get
        Set(ByVal Value As Single)
            szCenter = Value + Radius
        End Set
    End Property
End Class
