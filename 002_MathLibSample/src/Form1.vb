''' <summary>
''' Drives a sample window that reads coordinates and coefficients from text boxes, parses them with
''' Double.Parse, hands them to one shared MathLib instance and writes each result back as text.
''' Most buttons stand alone, but the region buttons share state. Button6 or Button9 loads a CSV of
''' vertices into BoderLineX, BoderLineY and BoderLineCount. Button7 (area) and Button8 (point in
''' region) act only after that load has left a count above zero. Where the library returns a
''' Boolean, False clears the output boxes so no earlier answer stays on screen.
''' </summary>
Public Class Form1

#Region " ･･･ フィールド ･･･ "

    ''' <summary>MathLibライブラリのインスタンス</summary>
    Private MLib As New MathLib.MathLib

    ''' <summary>境界線の座標(X)</summary>
    Dim BoderLineX() As Double
    ''' <summary>境界線の座標(Y)</summary>
    Dim BoderLineY() As Double
    ''' <summary>境界線の座標数</summary>
    Dim BoderLineCount As Integer

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any box that is not a number makes Double.Parse throw before the library is called. The
        ' distance comes back as the return value.
        TRslt.Text = MLib.TwoPointDistance( _
                Double.Parse(TX1.Text.Trim), _
                Double.Parse(TY1.Text.Trim), _
                Double.Parse(TX2.Text.Trim), _
                Double.Parse(TY2.Text.Trim)).ToString()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dis As Double
        Dim nx As Double
        Dim ny As Double
        ' The distance and the two n values are not returned. They are written into the three
        ' locals passed last, which are read back after the call.
        MLib.PointLineDistance( _
                Double.Parse(Ta.Text.Trim), _
                Double.Parse(Tb.Text.Trim), _
                Double.Parse(Tc.Text.Trim), _
                Double.Parse(TPX.Text.Trim), _
                Double.Parse(TPY.Text.Trim), _
                dis, nx, ny)
        TDist.Text = dis.ToString()
        TNX.Text = nx.ToString()
        TNY.Text = ny.ToString()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim aa As Double
        Dim bb As Double
        Dim cc As Double
        ' The same output pattern applies here: aa, bb and cc receive the three results through
        ' the trailing arguments and are then shown in TCa, TCb and TCc.
        MLib.LineFomula( _
                Double.Parse(TCX1.Text.Trim), _
                Double.Parse(TCY1.Text.Trim), _
                Double.Parse(TCX2.Text.Trim), _
                Double.Parse(TCY2.Text.Trim), _
                aa, bb, cc)
        TCa.Text = aa.ToString()
        TCb.Text = bb.ToString()
        TCc.Text = cc.ToString()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ans As Double
        ' RBX.Checked is passed as a Boolean switch alongside the Seed value. ans is displayed
        ' only when the call returns True.
        If MLib.GetPointCoordinate( _
                Double.Parse(TDX1.Text.Trim), _
                Double.Parse(TDY1.Text.Trim), _
                Double.Parse(TDX2.Text.Trim), _
                Double.Parse(TDY2.Text.Trim), _
                RBX.Checked, _
                Double.Parse(Seed.Text.Trim), ans) Then
            TDRslt.Text = ans.ToString()
        Else
            TDRslt.Text = ""
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ansx As Double
        Dim ansy As Double
        If MLib.LineCross( _
            Double.Parse(TEa1.Text.Trim), _
            Double.Parse(TEb1.Text.Trim), _
            Double.Parse(TEc1.Text.Trim), _
            Double.Parse(TEa2.Text.Trim), _
            Double.Parse(TEb2.Text.Trim), _
            Double.Parse(TEc2.Text.Trim), _
            ansx, ansy) Then
            TEX.Text = ansx.ToString()
            TEY.Text = ansy.ToString()
        Else
            ' A False result blanks both coordinates, so a stale intersection from an earlier
            ' click is not left showing.
            TEX.Text = ""
            TEY.Text = ""
        End If

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'ファイル選択
        With OFD
            .Filter = "csvファイル(*.csv)|*.csv"
            .Title = "領域データファイルを選択してください"
            .RestoreDirectory = True
            .CheckFileExists = True
            .CheckPathExists = True
            .FileName = ""

            Dim reader As System.IO.StreamReader
            If .ShowDialog() = DialogResult.OK Then
                ' The file is decoded as Shift-JIS, and only the first two comma-separated fields
                ' of each line are used.
                reader = New System.IO.StreamReader(.FileName, System.Text.Encoding.GetEncoding("Shift-JIS"))

                '境界線の座標値の設定
                BoderLineX = Nothing
                BoderLineY = Nothing
                ' The previous region is discarded before reading. If Double.Parse throws partway
                ' through, the rows read so far remain as the new region.
                BoderLineCount = 0
                Dim Sline As String
                Sline = reader.ReadLine
                Dim LSA() As String
                ' The Finally block closes the reader even when Double.Parse throws on a bad row.
                Try
                    Do While Not IsNothing(Sline)
                        LSA = Sline.Split(","c)
                        ' A line with no comma, such as a trailing blank line, ends the read, and
                        ' every line after it is ignored.
                        If LSA.Length < 2 Then Exit Do
                        ' Both values are parsed before the row is counted, so a row that is not a
                        ' number adds no vertex.
                        Dim X As Double = Double.Parse(LSA(0))
                        Dim Y As Double = Double.Parse(LSA(1))
                        BoderLineCount = BoderLineCount + 1
                        ' Growing by one element per row keeps both arrays exactly BoderLineCount
                        ' long; for example, after three rows the indices run from 0 to 2.
                        ReDim Preserve BoderLineX(BoderLineCount - 1)
                        ReDim Preserve BoderLineY(BoderLineCount - 1)

                        '境界線の座標データを配列にセット
                        BoderLineX(BoderLineCount - 1) = X
                        BoderLineY(BoderLineCount - 1) = Y

                        Sline = reader.ReadLine
                    Loop
                Finally
                    '後片付け
                    reader.Close()
                End Try
                reader = Nothing
            End If
        End With
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        '多角形領域の面積を求める
        If BoderLineCount > 0 Then
            '領域データファイルを読み込み済みの場合は実行
            TFA.Text = MLib.RegionArea(BoderLineCount, BoderLineX, BoderLineY).ToString()
        Else
            ' BoderLineCount is zero when no file has been loaded or the file's first line had no
            ' comma, and in that case the area box is blanked.
            TFA.Text = ""
        End If

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' This second load button reuses the same handler, so the area panel and the
        ' point-in-region panel work on one shared loaded region.
        Button6_Click(sender, e)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        '点が領域内部か判定する
        If BoderLineCount > 0 Then
            '領域データファイルを読み込み済みの場合は実行
            If MLib.PointInclude( _
                BoderLineCount, BoderLineX, BoderLineY, Double.Parse(TGX.Text), Double.Parse(TGY.Text)) Then
                TGA.Text = "内側"
            Else
                TGA.Text = "外側"
            End If
        Else
            TGA.Text = ""
        End If

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Dim ansx(1) declares two elements, indices 0 and 1, one for each point the call fills.
        Dim ansx(1) As Double
        Dim ansy(1) As Double
        If MLib.CircleLinePoint( _
            Double.Parse(THa.Text), _
            Double.Parse(THb.Text), _
            Double.Parse(THc.Text), _
            Double.Parse(THX.Text), _
            Double.Parse(THY.Text), _
            Double.Parse(THR.Text), ansx, ansy) Then
            THX1.Text = ansx(0).ToString()
            THY1.Text = ansy(0).ToString()
            THX2.Text = ansx(1).ToString()
            THY2.Text = ansy(1).ToString()
        Else
            THX1.Text = ""
            THY1.Text = ""
            THX2.Text = ""
            THY2.Text = ""
        End If

    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If MLib.CircleContainPoint( _
                Double.Parse(TIX.Text), _
                Double.Parse(TIY.Text), _
                Double.Parse(TICX.Text), _
                Double.Parse(TICY.Text), _
                Double.Parse(TICR.Text)) Then
            ' The point, then the circle centre and radius, are passed, and the Boolean is shown
            ' as 含む or 含まない.
            TICA.Text = "含む"
        Else
            TICA.Text = "含まない"
        End If
    End Sub
End Class
