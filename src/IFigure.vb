''' <summary>
''' Contract for a shape with a settable Top/Left position, reporting area and perimeter as Single.
''' </summary>
Public Interface IFigure
    Property Top() As Single
    Property Left() As Single
    Function Area() As Single
    Function Perimeter() As Single
End Interface
