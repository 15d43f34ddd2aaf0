''' <summary>
''' Abstract base whose four members satisfy IFigure, so every subclass must supply its own Top,
''' Left, Area and Perimeter.
''' </summary>
Public MustInherit Class Shape
    Implements IFigure
    Public MustOverride Property Top() As Single Implements IFigure.Top
    Public MustOverride Property Left() As Single Implements IFigure.Left
    Public MustOverride Function Area() As Single Implements IFigure.Area
    Public MustOverride Function Perimeter() As Single Implements IFigure.Perimeter
End Class
