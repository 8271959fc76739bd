''' <summary>
''' Figure contract: top-left position, area and perimeter, all as Single values.
''' </summary>
Public Interface IFigure
    Property Left() As Single
    Property Top() As Single
    Function Area() As Single
    Function Perimeter() As Single
End Interface
