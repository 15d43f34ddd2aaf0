''' <summary>
''' Models a circle by its center point and radius. Top and Left report the edges of the bounding
''' box, and setting them moves the center rather than resizing the circle. Area and Perimeter are
''' computed from the radius alone.
''' </summary>
Public Class Circle
    Inherits Shape

    Private sxCenter As Single  'center on X axis
    Private syCenter As Single  'center on Y axis
    Private sRadius As Single   'radius

    Public Overrides Property Top() As Single
        Get
            Top = syCenter - sRadius
        End Get
        Set(ByVal Value As Single)
            ' Setting Top moves the center by the current radius. For example, with radius 5, a
            ' Top of 10 puts the center Y at 15.
            syCenter = Value + sRadius
        End Set
    End Property

    Public Overrides Property Left() As Single
        Get
            Left = sxCenter - sRadius
        End Get
        Set(ByVal Value As Single)
            sxCenter = Value + sRadius
        End Set
    End Property

    Public Overrides Function Area() As Single
        'area = PI * (r * r)
        Area = Math.PI * sRadius ^ 2
    End Function

    Public Overrides Function Perimeter() As Single
        'perimeter = 2 * PI * r
        Perimeter = 2 * sRadius * Math.PI
    End Function

    Public Property Radius() As Single
        Get
            Radius = sRadius
        End Get
        Set(ByVal Value As Single)
            ' The center stays fixed when the radius changes, so Top and Left shift. Set Radius
            ' first if an edge must end at an exact value.
            sRadius = Value
        End Set
    End Property

    Public Overridable Sub Center(ByVal X As Single, ByVal Y As Single)
        sxCenter = X
        syCenter = Y
    End Sub

End Class
