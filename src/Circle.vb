''' <summary>
''' Models a circle as a stored center and radius; Top and Left are not stored but derived as center
''' minus radius, so setting them moves the center while the radius stays fixed.
''' </summary>
Public Class Circle
    Inherits Shape

    Private sxCenter As Single
    Private syCenter As Single
    Private sRadius As Single


    Public Overrides Property Top() As Single
        Get
            Return syCenter - sRadius
        End Get
        Set(ByVal Value As Single)
            ' The setter uses the current radius, so set Radius first: with radius 2, Top = 5 puts
            ' the center y at 7.
            syCenter = Value + sRadius
        End Set

    End Property

    Public Overrides Property Left() As Single
        Get
            Return sxCenter - sRadius
        End Get
        Set(ByVal Value As Single)
            sxCenter = Value + sRadius
        End Set
    End Property

    Public Overrides Function Area() As Single
        Return Math.PI * Math.Pow(sRadius, 2)
    End Function

    Public Overrides Function Perimeter() As Single
        Return 2 * sRadius * Math.PI
    End Function


    Public Property Radius() As Single
        Get
            Return sRadius
        End Get
        Set(ByVal Value As Single)
            sRadius = Value
        End Set
    End Property

    Public Overridable Sub Center(ByVal X As Single, ByVal Y As Single)
        sxCenter = X
        syCenter = Y
    End Sub

End Class
