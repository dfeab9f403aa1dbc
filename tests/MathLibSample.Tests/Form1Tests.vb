<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test per job of Form1: fill its text boxes, click its button, read its result boxes.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test starts with its own
    ''' fresh Form1, while steps within one test share that form's state.
    ''' </summary>
    Private ReadOnly Form As New MathLibSample.Form1

    Public Sub New()
        ' The form has to be shown, because PerformClick does nothing on a button that cannot be
        ' selected, and a button on a hidden form cannot be selected.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
        Form.Dispose()
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Searching with True also looks inside nested containers. Indexing (0) throws if the name
        ' matches nothing, so a misspelt control name fails the test at once. If several controls
        ' match, the first one is used.
        Return Form.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Fills the named boxes in turn, clicks the button and returns the named results.</summary>
    Private Function Run(ByVal button As String, ByVal inputs As String(), ByVal values As String(), ByVal results As String()) As String()
        ' Inputs and values are paired by index, so values must be at least as long as inputs.
        ' Empty arrays just click the button.
        For i As Integer = 0 To inputs.Length - 1
            Find(inputs(i)).Text = values(i)
        Next
        CType(Find(button), Button).PerformClick()
        ' The results are read right after PerformClick, which runs the click handler to its end
        ' before it returns.
        Return Array.ConvertAll(results, Function(r) Find(r).Text)
    End Function

    Private Shared Sub AssertNumbers(ByVal expected As Double(), ByVal actual As String())
        Assert.Equal(expected.Length, actual.Length)
        For i As Integer = 0 To expected.Length - 1
            ' Precision 9 rounds both numbers to nine decimal places before comparing them, so a
            ' result such as -1.6000000000000001 still equals -1.6.
            Assert.Equal(expected(i), Double.Parse(actual(i)), 9)
        Next
    End Sub

    ''' <summary>
    ''' Writes the lines to a CSV file and loads it with the button, answering Mono's open-file
    ''' dialog from a timer: the path goes into its empty file-name box, then "Open" is clicked.
    ''' </summary>
    Private Sub LoadRegion(ByVal button As String, ByVal ParamArray lines As String())
        ' A GUID file name keeps runs from writing over each other's files.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".csv")
        IO.File.WriteAllLines(path, lines, Text.Encoding.GetEncoding("Shift-JIS"))
        Dim answered As Boolean = False
        ' The button's open dialog is modal, so the PerformClick below does not return until the
        ' dialog closes. The timer's Tick still fires from the dialog's message loop, and that is
        ' how the dialog gets answered.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                ' Only this test's own form is skipped. The scan therefore relies on no other
                ' test's form being open at the same time, which disabled parallelization
                ' guarantees.
                For Each dialog As Form In Application.OpenForms
                    If dialog Is Form Then Continue For
                    Dim all As New List(Of Control)
                    ' This walks the control tree breadth first, because the file-name box and the
                    ' Open button sit inside nested containers.
                    Dim pending As New Queue(Of Control)(New Control() {dialog})
                    While pending.Count > 0
                        Dim c As Control = pending.Dequeue()
                        all.Add(c)
                        For Each child As Control In c.Controls
                            pending.Enqueue(child)
                        Next
                    End While
                    Dim nameBox As Control = all.Find(Function(c) TypeOf c Is ComboBox AndAlso c.Text = "")
                    Dim open As Control = all.Find(Function(c) TypeOf c Is Button AndAlso c.Text.Replace("&", "") = "Open")
                    ' If the dialog is not built yet, the loop moves on and the next tick tries
                    ' again.
                    If nameBox Is Nothing OrElse open Is Nothing Then Continue For
                    ' The timer is stopped before the click so that Tick cannot fire again while
                    ' the dialog is closing.
                    timer.Stop()
                    nameBox.Text = path
                    CType(open, Button).PerformClick()
                    answered = True
                    Exit For
                Next
            End Sub
        timer.Start()
        Try
            ' Finally disposes of the timer and removes the file even when loading throws, as in
            ' the FormatException case below.
            CType(Find(button), Button).PerformClick()
        Finally
            timer.Dispose()
            ' Opening with FileShare.None fails while another handle still holds the file, so a
            ' reader the form leaves open surfaces as an error.
            IO.File.Open(path, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.None).Dispose()
            IO.File.Delete(path)
        End Try
        Assert.True(answered)
    End Sub

    <Fact>
    Public Sub Button1_GivesDistanceBetweenTwoPoints()
        Dim boxes As String() = {"TX1", "TY1", "TX2", "TY2"}
        ' The second case gives dx = 12 and dy = -5, so the distance is 13. The padded values show
        ' that surrounding spaces are accepted.
        AssertNumbers({5}, Run("Button1", boxes, {"0", "0", "3", "4"}, {"TRslt"}))
        AssertNumbers({13}, Run("Button1", boxes, {" -1 ", "2", "11 ", " -3"}, {"TRslt"}))
    End Sub

    <Fact>
    Public Sub Button2_GivesDistanceAndFootOfPerpendicular()
        Dim boxes As String() = {"Ta", "Tb", "Tc", "TPX", "TPY"}
        Dim results As String() = {"TDist", "TNX", "TNY"}
        ' For 3x+4y=0 and the point (5,10), a·x+b·y+c = 55, so the distance is 55/5 = 11. The foot
        ' is (5,10) − 55/25·(3,4) = (−1.6, 1.2).
        AssertNumbers({3, 3, 2}, Run("Button2", boxes, {"0", "1", "-2", "3", "5"}, results))
        AssertNumbers({11, -1.6, 1.2}, Run("Button2", boxes, {" 3", "4 ", " 0 ", "5", "10"}, results))
    End Sub

    <Fact>
    Public Sub Button3_GivesLineThroughTwoPoints()
        Dim boxes As String() = {"TCX1", "TCY1", "TCX2", "TCY2"}
        Dim results As String() = {"TCa", "TCb", "TCc"}
        ' The expected values fit a = y2−y1, b = x1−x2 and c = x2·y1−x1·y2. For (1,2) and (3,4)
        ' these give 2, −2 and 2.
        AssertNumbers({2, -2, 2}, Run("Button3", boxes, {"1", "2", "3", "4"}, results))
        AssertNumbers({0, -3, 3}, Run("Button3", boxes, {" 1", "1 ", " 4 ", "1"}, results))
    End Sub

    <Fact>
    Public Sub Button4_GivesOtherCoordinateOnLine()
        Dim boxes As String() = {"TDX1", "TDY1", "TDX2", "TDY2", "Seed"}
        ' With RBX checked, Seed is taken as x and y is returned. The line through (0,1) and (2,5)
        ' is y = 2x+1, so seed 3 gives 7.
        CType(Find("RBX"), RadioButton).Checked = True
        AssertNumbers({7}, Run("Button4", boxes, {"0", "1", "2", "5", " 3 "}, {"TDRslt"}))
        ' The line through (1,0) and (1,5) is vertical, so there is no y for x = 3 and the box
        ' stays empty.
        Assert.Equal({""}, Run("Button4", boxes, {"1", "0", "1", "5", "3"}, {"TDRslt"}))
        CType(Find("RBY"), RadioButton).Checked = True
        AssertNumbers({2}, Run("Button4", boxes, {"0", "1", "2", "5", "5"}, {"TDRslt"}))
    End Sub

    <Fact>
    Public Sub Button5_GivesCrossingOfTwoLines()
        Dim boxes As String() = {"TEa1", "TEb1", "TEc1", "TEa2", "TEb2", "TEc2"}
        Dim results As String() = {"TEX", "TEY"}
        AssertNumbers({1, 1}, Run("Button5", boxes, {"1", "1", "-2", " 1", "-1 ", "0"}, results))
        ' These two lines are parallel, so there is no crossing and both boxes are left empty.
        Assert.Equal({"", ""}, Run("Button5", boxes, {"1", "1", "-2", "2", "2", "1"}, results))
    End Sub

    <Fact>
    Public Sub Button7_GivesAreaOfPolygonLoadedByButton6()
        ' Before any region has been loaded, no area is shown.
        Assert.Equal({""}, Run("Button7", {}, {}, {"TFA"}))
        ' Reading stops at the blank line. Including (10,10) would change the area from 12 to 3.
        LoadRegion("Button6", "0,0", "4,0", "4,3", "0,3", "", "10,10")
        AssertNumbers({12}, Run("Button7", {}, {}, {"TFA"}))
        LoadRegion("Button6", "0,0", "2,0", "0,2")
        AssertNumbers({2}, Run("Button7", {}, {}, {"TFA"}))
        ' The four good rows before the bad line are kept, so the area becomes 4 instead of
        ' staying at 2.
        Assert.Throws(Of FormatException)(Sub() LoadRegion("Button6", "1,1", "3,1", "3,3", "1,3", "x,y"))
        AssertNumbers({4}, Run("Button7", {}, {}, {"TFA"}))
    End Sub

    <Fact>
    Public Sub Button8_TellsWhetherPointLiesInPolygonLoadedByButton9()
        ' This U-shaped polygon has a notch over 2<x<4 and y>2. The notch point (3,4) is outside,
        ' while (1,4) in the left arm is inside.
        LoadRegion("Button9", "0,0", "6,0", "6,6", "4,6", "4,2", "2,2", "2,6", "0,6")
        Dim boxes As String() = {"TGX", "TGY"}
        Assert.Equal({"内側"}, Run("Button8", boxes, {"1", "4"}, {"TGA"}))
        Assert.Equal({"外側"}, Run("Button8", boxes, {"3", "4"}, {"TGA"}))
        Assert.Equal({"内側"}, Run("Button8", boxes, {"5", "1"}, {"TGA"}))
        Assert.Equal({"外側"}, Run("Button8", boxes, {"7", "1"}, {"TGA"}))
    End Sub

    <Fact>
    Public Sub Button10_GivesWhereLineCrossesCircle()
        Dim boxes As String() = {"THa", "THb", "THc", "THX", "THY", "THR"}
        Dim results As String() = {"THX1", "THY1", "THX2", "THY2"}
        ' The line y=3 meets the circle of radius 5 at x=±4, and the +4 point fills the first
        ' slot.
        AssertNumbers({4, 3, -4, 3}, Run("Button10", boxes, {"0", "1", "-3", "0", "0", "5"}, results))
        AssertNumbers({1, -1, 1, 3}, Run("Button10", boxes, {"1", "0", "-1", "1", "1", "2"}, results))
        ' The line y=6 misses the radius-5 circle, so all four boxes stay empty.
        Assert.Equal({"", "", "", ""}, Run("Button10", boxes, {"0", "1", "-6", "0", "0", "5"}, results))
    End Sub

    <Fact>
    Public Sub Button11_TellsWhetherCircleContainsPoint()
        Dim boxes As String() = {"TIX", "TIY", "TICX", "TICY", "TICR"}
        ' The point (1,1) lies √2 from the centre, which is inside radius 2. The point (3,3) lies
        ' √18 away, which is outside.
        Assert.Equal({"含む"}, Run("Button11", boxes, {"1", "1", "0", "0", "2"}, {"TICA"}))
        Assert.Equal({"含まない"}, Run("Button11", boxes, {"3", "3", "0", "0", "2"}, {"TICA"}))
    End Sub
End Class
