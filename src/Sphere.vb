''' <summary>
''' Extends the circle into a sphere with a Z center. Area becomes surface area, while Perimeter and
''' the Top and Left edges keep the circle's behavior.
''' </summary>
Public Class Sphere
    Inherits Circle

    Private szCenter As Single 'center on Z axis

    Public Overrides Function Area() As Single
        Area = 4 * Math.PI * Radius ^ 2
    End Function

    ''' <summary>
    ''' This overloads Center rather than replacing it, so the inherited two-argument Center can
    ''' still be called and leaves Z unchanged.
    ''' </summary>
    Public Overloads Sub Center(ByVal X As Single, ByVal Y As Single, ByVal Z As Single)
        MyBase.Center(X, Y)
        szCenter = Z
    End Sub

    Public Function Volume() As Single
        Volume = 4 / 3 * Math.PI * Radius ^ 3
    End Function

    Public Property Front() As Single
        Get
            Front = szCenter - Radius
        End Get
        Set(ByVal Value As Single)
            szCenter = Value + Radius
        End Set
    End Property

End Class
