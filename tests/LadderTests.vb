Imports L32A_Simulator_Korbdisplay

''' <summary>The ladder moves, through Steuerung's own tick handlers calling the default Main.</summary>
Public Class LadderTests

    <Fact>
    Public Sub EachMoveStepsAndStopsAtItsBound()
        Dim f As Main = Home()
        Tick(SteuerungWindow(), "Timer_Aufrichten_Tick")
        Assert.Equal(1.0, CDbl(Value("Aufrichtewinkel")))
        Tick(SteuerungWindow(), "Timer_Aufrichten_Tick", 80)
        Assert.Equal(75.0, CDbl(Value("Aufrichtewinkel")))
        Tick(SteuerungWindow(), "Timer_KA_Neigen_Tick", 80)
        Assert.Equal(75.0, CDbl(Value("Korbarmwinkel")))
        Tick(SteuerungWindow(), "Timer_KA_Aufrichten_Tick", 80)
        Assert.Equal(0.0, CDbl(Value("Korbarmwinkel")))
        Tick(SteuerungWindow(), "Timer_AusFahren_Tick")
        Assert.Equal(8.25, CDbl(Value("Leiterlänge")))
        Assert.Equal(21.75, CDbl(Value("V_Leiterlänge_Kann")))
        Tick(SteuerungWindow(), "Timer_AusFahren_Tick", 90)
        Assert.Equal(30.0, CDbl(Value("Leiterlänge")))
        Assert.Equal(0.0, CDbl(Value("V_Leiterlänge_Kann")))
        Tick(SteuerungWindow(), "Timer_Einfahren_Tick", 90)
        Assert.Equal(8.0, CDbl(Value("Leiterlänge")))
        Assert.Equal(22.0, CDbl(Value("V_Leiterlänge_Kann")))
        Tick(SteuerungWindow(), "Timer_Neigen_Tick", 90)
        Assert.Equal(-12.0, CDbl(Value("Aufrichtewinkel")))
        Assert.Equal(100, f.Page)
    End Sub

    Private Sub ExtendToReachLimit(ByVal f As Main)
        For k As Integer = 1 To 60
            If f.Page = 12000 Then Exit For
            Tick(SteuerungWindow(), "Timer_AusFahren_Tick")
        Next
        Assert.Equal(12000, f.Page)
    End Sub

    <Fact>
    Public Sub ReachLimit_OpensPage12000UntilABackingMove()
        Dim f As Main = Home()
        ExtendToReachLimit(f)
        Assert.Equal(0.0, CDbl(Value("V_Ausladung_Kann")))
        Assert.True(f.pb_display.Visible)
        Assert.Equal("01100010", Arrows())
        Dim length As Double = CDbl(Value("Leiterlänge"))
        For Each h As String In {"Timer_AusFahren_Tick", "Timer_Neigen_Tick", "Timer_KA_Aufrichten_Tick"}
            Tick(SteuerungWindow(), h)
            Assert.Equal(12000, f.Page)
        Next
        Assert.Equal(length, CDbl(Value("Leiterlänge")))
        For Each h As String In {"Timer_Aufrichten_Tick", "Timer_Einfahren_Tick", "Timer_KA_Neigen_Tick"}
            ExtendToReachLimit(f)
            Tick(SteuerungWindow(), h)
            Assert.Equal(100, f.Page)
        Next
        ' A function page hides the side view; the reach is measured all the same.
        Home().bn_R4.PerformClick()
        ExtendToReachLimit(f)
        Assert.Equal(length, CDbl(Value("Leiterlänge")))
    End Sub

    <Fact>
    Public Sub ArmLimit_OnlyOkLeavesPage10072()
        Dim f As Main = Home()
        Tick(SteuerungWindow(), "Timer_KA_Neigen_Tick", 39)
        Assert.Equal(100, f.Page)
        Tick(SteuerungWindow(), "Timer_KA_Neigen_Tick")
        Assert.Equal(10072, f.Page)
        Assert.Equal(40.0, CDbl(Value("Korbarmwinkel")))
        Assert.True(f.pb_display.Visible)
        Assert.Equal("00010111", Arrows())
        Using b As New Bitmap(f.ShapeContainer1.Width, f.ShapeContainer1.Height)
            f.ShapeContainer1.DrawToBitmap(b, New Rectangle(Point.Empty, b.Size))
            Assert.Equal(Color.Yellow.ToArgb(), b.GetPixel(236, 291).ToArgb())
        End Using
        For Each h As String In {"Timer_KA_Neigen_Tick", "Timer_Neigen_Tick", "Timer_Aufrichten_Tick"}
            Tick(SteuerungWindow(), h)
            Assert.Equal(10072, f.Page)
        Next
        Assert.Equal(40.0, CDbl(Value("Korbarmwinkel")))
        For Each bn As Button In {f.bn_L1, f.bn_L5, f.bn_R1, f.bn_R5}
            bn.PerformClick()
            Assert.Equal(10072, f.Page)
        Next
        f.bn_OK.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub Ok_ElsewhereChangesNothing()
        Dim f As Main = Home()
        f.bn_OK.PerformClick()
        Assert.Equal(100, f.Page)
        f.bn_L1.PerformClick()
        f.bn_OK.PerformClick()
        Assert.Equal(101, f.Page)
        f.bn_L1.PerformClick()
    End Sub

    <Fact>
    Public Sub RotateTurnsByOneDegreeAndWraps()
        Home()
        SetValue("V_Drehwinkel", 0.0)
        Tick(SteuerungWindow(), "Timer_Drehen_links_Tick")
        Assert.Equal(359.0, CDbl(Value("V_Drehwinkel")))
        Tick(SteuerungWindow(), "Timer_Drehen_rechts_Tick")
        Assert.Equal(0.0, CDbl(Value("V_Drehwinkel")))
        Tick(SteuerungWindow(), "Timer_Drehen_rechts_Tick")
        Assert.Equal(1.0, CDbl(Value("V_Drehwinkel")))
    End Sub
End Class
