''' <summary>
''' Abstract base that maps every IFigure member to a MustOverride member, so each subclass supplies
''' its own position, area and perimeter.
''' </summary>
Public MustInherit Class Shape
    Implements IFigure

#Region " Constructor "

    Public Sub New()
    End Sub

#End Region

#Region " Abstract Methods "

    Public MustOverride Function Area() As Single Implements IFigure.Area

    Public MustOverride Function Perimeter() As Single Implements IFigure.Perimeter

    Public MustOverride Property Top() As Single Implements IFigure.Top
    Public MustOverride Property Left() As Single Implements IFigure.Left

#End Region

End Class
