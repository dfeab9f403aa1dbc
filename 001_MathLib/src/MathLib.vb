''' <summary>
''' Plane geometry helpers on doubles. They cover polygon area and point-in-polygon tests on
''' parallel X/Y vertex arrays, distances, and line and circle intersections, with lines in the form
''' A*x+B*y+C=0. LineFomula builds that form from two points. GetPointCoordinate solves it for one
''' coordinate, which PointInclude uses both to detect a point on an edge and to count ray
''' crossings. PointLineDistance supplies the perpendicular foot that CircleLinePoint uses for the
''' tangent case. No state is kept between calls.
''' </summary>
Public Class MathLib
    Public Function RegionArea(ByVal TopCount As Integer, ByRef X() As Double, ByRef Y() As Double) As Double

        Dim Sum As Double
        Dim i As Integer

        ' -1 marks fewer than three vertices, so callers can tell it from a real zero area.
        RegionArea = -1
        If TopCount > 2 Then
            Sum = 0
            For i = 0 To TopCount - 1
                If i <> TopCount - 1 Then
                    Sum = Sum + (X(i) - X(i + 1)) * (Y(i) + Y(i + 1))
                Else
                    ' The last vertex pairs with vertex 0 to close the polygon. For the square
                    ' (0,0),(1,0),(1,1),(0,1) the terms are 0, 0, 2 and 0, so the sum is 2 and the
                    ' area is 1. Abs makes the vertex order irrelevant.
                    Sum = Sum + (X(i) - X(0)) * (Y(i) + Y(0))
                End If
            Next i
            RegionArea = Math.Abs(Sum / 2)
        End If
    End Function

    Public Function PointInclude(ByVal Cnt As Integer, ByRef X() As Double, ByRef Y() As Double, ByVal PX As Double, ByVal PY As Double) As Boolean

        Dim L1, Ta, Tb As Integer
        Dim SameY, SameResult As Double
        Dim CrossCount As Integer


        PointInclude = False
        CrossCount = 0
        For L1 = 0 To Cnt - 1
            If L1 <> Cnt - 1 Then
                Ta = L1
                Tb = L1 + 1
            Else

                Ta = L1
                Tb = 0
            End If


            ' Boundary points count as inside. The edge's y at PX is computed first; vertical
            ' edges fail here because B is 0, and they are handled in the Else branch.
            If GetPointCoordinate(X(Ta), Y(Ta), X(Tb), Y(Tb), True, PX, SameY) Then
                If SameY = PY Then
                    ' SameY = PY already puts the point on the infinite line, so a bounding-box
                    ' check is enough to confirm it lies on the segment.
                    If PointOnTheLine(X(Ta), Y(Ta), X(Tb), Y(Tb), PX, PY) Then
                        PointInclude = True
                        Exit Function
                    End If
                End If
            Else
                If (X(Ta) = X(Tb) And X(Ta) = PX) Then
                    If (Y(Ta) <= PY And Y(Tb) >= PY) Or (Y(Tb) <= PY And Y(Ta) >= PY) Then
                        PointInclude = True
                        Exit Function
                    End If
                End If
            End If


            ' Casts a ray downward from the point. The x-span is half-open (one end <=, the other
            ' >), so a vertex shared by two edges is counted once, and vertical edges never count.
            If ((X(Ta) <= PX And X(Tb) > PX) Or (X(Tb) <= PX And X(Ta) > PX)) Then
                If GetPointCoordinate(X(Ta), Y(Ta), X(Tb), Y(Tb), True, PX, SameResult) Then
                    If SameResult <= PY Then
                        CrossCount = CrossCount + 1
                    End If
                End If
            End If
        Next L1

        ' An odd number of crossings below the point means it lies inside.
        If (CrossCount Mod 2) = 1 Then
            PointInclude = True
        End If
    End Function
    Private Function PointOnTheLine(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByVal XP As Double, ByVal YP As Double) As Boolean
        If ((XP >= X1 And XP <= X2) Or (XP >= X2 And XP <= X1)) And ((YP >= Y1 And YP <= Y2) Or (YP >= Y2 And YP <= Y1)) Then
            PointOnTheLine = True
        Else
            PointOnTheLine = False
        End If

    End Function
    Public Function TwoPointDistance(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double) As Double

        TwoPointDistance = Math.Sqrt((X1 - X2) * (X1 - X2) + (Y1 - Y2) * (Y1 - Y2))

    End Function
    Public Sub PointLineDistance(ByVal A As Double, ByVal B As Double, ByVal C As Double, ByVal X As Double, ByVal Y As Double, ByRef Dist As Double, ByRef NewX As Double, ByRef NewY As Double)
        Dim OP As Double
        ' A and B must not both be zero, since every formula here divides by A*A+B*B.
        Dist = Math.Abs(A * X + B * Y + C) / Math.Sqrt(A * A + B * B)

        ' These lines give the foot of the perpendicular from (X, Y) onto the line.
        OP = A * Y - B * X
        NewX = -(B * OP + A * C) / (A * A + B * B)
        NewY = (A * OP - B * C) / (A * A + B * B)

    End Sub
    Public Sub LineFomula(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByRef A As Double, ByRef B As Double, ByRef C As Double)
        A = Y2 - Y1
        B = X1 - X2
        ' For (0,0) and (2,2) this gives A=2, B=-2, C=0, that is 2x-2y=0.
        C = Y1 * (X2 - X1) - (Y2 - Y1) * X1


    End Sub
    Public Function GetPointCoordinate(ByVal X1 As Double, ByVal Y1 As Double, ByVal X2 As Double, ByVal Y2 As Double, ByVal Sw As Boolean, ByVal Seed As Double, ByRef rslt As Double) As Boolean
        Dim A, B, C As Double

        LineFomula(X1, Y1, X2, Y2, A, B, C)

        GetPointCoordinate = False
        ' With Sw True, Seed is x and rslt is y, which needs a non-vertical line (B<>0). With Sw
        ' False, Seed is y and rslt is x, which needs A<>0.
        If Sw = True Then
            If B <> 0 Then
                rslt = -(A * Seed + C) / B
            Else
                Exit Function
            End If
        Else
            If A <> 0 Then
                rslt = -(B * Seed + C) / A
            Else
                Exit Function
            End If
        End If
        GetPointCoordinate = True


    End Function
    Public Function LineCross(ByVal A1 As Double, ByVal B1 As Double, ByVal C1 As Double, ByVal A2 As Double, ByVal B2 As Double, ByVal C2 As Double, ByRef X As Double, ByRef Y As Double) As Boolean
        ' A1X+B1Y+C1=0
        ' A2X+B2Y+C2=0

        Dim Mx As Double


        LineCross = False
        ' Cramer's rule. A zero determinant means the lines are parallel or the same, and X and Y
        ' are left untouched.
        Mx = A1 * B2 - A2 * B1
        If Mx = 0 Then
            Exit Function
        End If

        LineCross = True
        X = (B1 * C2 - B2 * C1) / Mx
        Y = (A2 * C1 - A1 * C2) / Mx

    End Function
    Public Function CircleLinePoint(ByVal A As Double, ByVal B As Double, ByVal C As Double, ByVal X1 As Double, ByVal Y1 As Double, ByVal R As Double, ByRef PX() As Double, ByRef PY() As Double) As Boolean

        Dim d, NewX, NewY As Double
        Dim Fk As Double
        Dim ANS As Double

        CircleLinePoint = True
        PointLineDistance(A, B, C, X1, Y1, d, NewX, NewY)

        ' The tangent case needs exact equality, so near-tangent lines usually fall to the Else
        ' branch with ANS close to zero. PX and PY need at least two elements.
        If d > R Then
            CircleLinePoint = False
        ElseIf (d = R) Then
            PX(0) = NewX
            PY(0) = NewY
            PX(1) = PX(0)
            PY(1) = PY(0)
        Else
            Fk = A * X1 + B * Y1 + C
            ANS = R * R - (Fk * Fk) / (A * A + B * B)
            If ANS < 0 Then
                CircleLinePoint = False
            Else
                ' Fk/(A*A+B*B) moves the centre onto the line. The two points then lie
                ' Math.Sqrt(ANS) away along the direction (B, -A) divided by the normal's length.
                PX(0) = X1 - A * Fk / (A * A + B * B) + Math.Sqrt(ANS) * B / Math.Sqrt(A * A + B * B)
                PX(1) = X1 - A * Fk / (A * A + B * B) - Math.Sqrt(ANS) * B / Math.Sqrt(A * A + B * B)
                PY(0) = Y1 - B * Fk / (A * A + B * B) - Math.Sqrt(ANS) * A / Math.Sqrt(A * A + B * B)
                PY(1) = Y1 - B * Fk / (A * A + B * B) + Math.Sqrt(ANS) * A / Math.Sqrt(A * A + B * B)
            End If
        End If

    End Function
    Public Function CircleContainPoint(ByVal X As Double, ByVal Y As Double, ByVal CX As Double, ByVal CY As Double, ByVal R As Double) As Boolean
        ' A point on the circle counts as contained.
        If TwoPointDistance(X, Y, CX, CY) <= R Then
            CircleContainPoint = True
        Else
            CircleContainPoint = False
        End If
    End Function

End Class
