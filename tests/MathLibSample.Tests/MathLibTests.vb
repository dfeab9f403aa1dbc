''' <summary>
''' The rules and branches of MathLib that the jobs rest on and no job test takes.
''' </summary>
Public Class MathLibTests

    Private ReadOnly MLib As New MathLib.MathLib

    <Fact>
    Public Sub RegionArea_FewerThanThreeVertices_GivesMinusOne()
        ' With fewer than three vertices the result is −1 rather than an area.
        Assert.Equal(-1.0, MLib.RegionArea(2, {0.0, 4.0}, {0.0, 3.0}))
    End Sub

    <Fact>
    Public Sub PointInclude_PointOnAnEdge_CountsAsInside()
        Dim x As Double() = {0, 4, 4, 0}
        Dim y As Double() = {0, 0, 3, 3}
        ' The point (2,3) lies on the top edge and (4,1) lies on the right edge.
        Assert.True(MLib.PointInclude(4, x, y, 2, 3))
        Assert.True(MLib.PointInclude(4, x, y, 4, 1))
    End Sub

    <Fact>
    Public Sub CircleLinePoint_Tangent_FillsBothSlotsWithSamePoint()
        ' The slots are prefilled with 9 so the test shows that both are overwritten. The line y=2
        ' touches the radius-2 circle only at (0,2).
        Dim px As Double() = {9, 9}
        Dim py As Double() = {9, 9}
        Assert.True(MLib.CircleLinePoint(0, 1, -2, 0, 0, 2, px, py))
        Assert.Equal({0.0, 0.0}, px)
        Assert.Equal({2.0, 2.0}, py)
    End Sub

    <Fact>
    Public Sub CircleContainPoint_PointOnCircle_CountsAsInside()
        ' The point (3,4) is exactly 5 from the centre, so a point on the boundary counts as
        ' contained.
        Assert.True(MLib.CircleContainPoint(3, 4, 0, 0, 5))
    End Sub
End Class
