Imports Xunit

Public Class CircleTests

    <Fact>
    Public Sub AreaAndPerimeterFollowTheRadius()
        Dim C As New Circle
        C.Radius = 3
        ' A radius of 3 gives π·9 ≈ 28.27433 for the area and 2·π·3 ≈ 18.84956 for the perimeter,
        ' each compared to 4 decimal places.
        Assert.Equal(28.27433, C.Area(), 4)
        Assert.Equal(18.84956, C.Perimeter(), 4)
    End Sub

    <Fact>
    Public Sub TopAndLeftAreTheCenterLessTheRadius()
        Dim C As New Circle
        C.Radius = 2
        ' The first argument is horizontal and the second vertical: Left is 10 − 2 = 8 and Top is
        ' 5 − 2 = 3.
        C.Center(10, 5)
        Assert.Equal(3.0F, C.Top)
        Assert.Equal(8.0F, C.Left)
    End Sub

    <Fact>
    Public Sub ARadiusChangeKeepsTheCenterAndMovesTheEdge()
        Dim C As New Circle
        C.Radius = 2
        ' With radius 2, these edges put the center at 5 across and 10 down.
        C.Top = 8
        C.Left = 3
        ' Growing the radius to 3 around the same center moves the edges to 10 − 3 = 7 and 5 − 3 =
        ' 2.
        C.Radius = 3
        Assert.Equal(7.0F, C.Top)
        Assert.Equal(2.0F, C.Left)
    End Sub

End Class

Public Class SphereTests

    <Fact>
    Public Sub VolumeAndSurfaceAreaFollowTheRadius()
        Dim Sp As New Sphere
        Sp.Radius = 10
        ' Radius 10 gives 4/3·π·1000 ≈ 4188.79 for the volume and 4·π·100 ≈ 1256.637 for the
        ' surface area.
        Assert.Equal(4188.79, Sp.Volume(), 2)
        Assert.Equal(1256.637, Sp.Area(), 3)
    End Sub

    <Fact>
    Public Sub ThreeArgumentCenterSetsFrontAndTwoArgumentCenterKeepsIt()
        Dim Sp As New Sphere
        Sp.Radius = 10
        ' The third argument sets depth, so Front is 25 − 10 = 15.
        Sp.Center(10, 20, 25)
        Assert.Equal(15.0F, Sp.Front)
        Sp.Center(1, 2)
        Assert.Equal(15.0F, Sp.Front)
        ' The two-argument call moved only the vertical center, giving 2 − 10 = −8.
        Assert.Equal(-8.0F, Sp.Top)
    End Sub

End Class
