''' <summary>
''' Checks Circle and Sphere measures against their formulas, and that Center sets each corner
''' coordinate to the given point minus the radius.
''' </summary>
Public Class GeometryTests

    <Fact>
    Public Sub CircleOfRadius42()
        Dim C As New Circle
        C.Radius = 42
        Assert.Equal(5541.77, C.Area(), 2)
        Assert.Equal(263.89, C.Perimeter(), 2)
        C.Center(10, 20)
        ' Top is 20 − 42 and Left is 10 − 42.
        Assert.Equal(-22.0F, C.Top)
        Assert.Equal(-32.0F, C.Left)
    End Sub

    <Fact>
    Public Sub CircleKeepsItsCenterWhenTheRadiusChanges()
        Dim C As New Circle
        C.Radius = 42
        C.Top = 0
        C.Left = 10
        ' Top 0, Left 10 and radius 42 put the center at (52, 42), so radius 2 gives Top 40 and
        ' Left 50.
        C.Radius = 2
        Assert.Equal(40.0F, C.Top)
        Assert.Equal(50.0F, C.Left)
    End Sub

    <Fact>
    Public Sub SphereOfRadius3()
        Dim S As New Sphere
        S.Radius = 3
        Assert.Equal(113.1, S.Area(), 1)
        Assert.Equal(113.1, S.Volume(), 1)
        Assert.Equal(18.85, S.Perimeter(), 2)
        S.Center(1, 2, 5)
        Assert.Equal(-1.0F, S.Top)
        Assert.Equal(-2.0F, S.Left)
        Assert.Equal(2.0F, S.Front)
        ' With only two values, Front keeps 5 − 3.
        S.Center(7, 8)
        Assert.Equal(5.0F, S.Top)
        Assert.Equal(2.0F, S.Front)
    End Sub

    <Fact>
    Public Sub FiguresAnswerWithTheirOwnArea()
        Dim C As New Circle
        Dim S As New Sphere
        C.Radius = 1
        S.Radius = 1
        Dim Figures() As IFigure = {C, S}
        Dim Shapes() As Shape = {C, S}
        ' The sphere answers 4π through either array type, so each call reaches the figure's own
        ' Area.
        Assert.Equal(Math.PI, Figures(0).Area(), 5)
        Assert.Equal(4 * Math.PI, Figures(1).Area(), 5)
        Assert.Equal(4 * Math.PI, Shapes(1).Area(), 5)
        Assert.Equal(2 * Math.PI, Figures(1).Perimeter(), 5)
        Assert.Equal(2 * Math.PI, Shapes(0).Perimeter(), 5)
    End Sub

End Class
