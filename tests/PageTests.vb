Imports L32A_Simulator_Korbdisplay

''' <summary>The display's pages, through Main's own buttons and its Timer1 handler.</summary>
Public Class PageTests

    <Fact>
    Public Sub Start_ShowsMenuAndSideView()
        Dim f As Main = Home()
        Assert.Equal("FF Aldalix Korbdisplay Simulator", f.Text)
        Assert.Equal(100, f.Page)
        For Each pb As PictureBox In {f.pb_L1, f.pb_L2, f.pb_L3, f.pb_L4, f.pb_R1, f.pb_R2, f.pb_R3, f.pb_R4}
            Assert.True(pb.Visible, pb.Name)
        Next
        Assert.True(f.Panel_MainDisplay.Visible)
        Assert.True(New Rectangle(178, 110, 284, 229).Contains(f.Panel_MainDisplay.Bounds))
        ' 8 m of 30 m extended, and 10 m of 18 m reach used.
        Assert.Equal(22.0, CDbl(Value("V_Leiterlänge_Kann")))
        Assert.Equal(8.0, CDbl(Value("V_Ausladung_Kann")))
    End Sub

    <Fact>
    Public Sub L5AndR5_PageBetweenTheMenus()
        Dim f As Main = Home()
        f.bn_L5.PerformClick()
        Assert.Equal(200, f.Page)
        Assert.True(f.pb_L1.Visible)
        Assert.False(f.pb_L2.Visible Or f.pb_R1.Visible)
        f.bn_R5.PerformClick()
        Assert.Equal(100, f.Page)
        f.bn_R5.PerformClick()
        f.bn_L5.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub AutomaticLadderStorage()
        Dim f As Main = Home()
        f.bn_L1.PerformClick()
        Assert.Equal(101, f.Page)
        Assert.True(f.pb_display.Visible)
        Assert.True(f.Rec_JSC1.Visible)
        Assert.Equal("00101001", Arrows())
        f.bn_L1.PerformClick()
        Assert.Equal(100, f.Page)
        Assert.False(f.Rec_JSC1.Visible)
    End Sub

    <Fact>
    Public Sub TCS_RecordsThenPlays()
        Dim f As Main = Home()
        f.bn_L2.PerformClick()
        Assert.Equal(102, f.Page)
        f.bn_R2.PerformClick()
        Assert.True(IsGreen(f.pb_R22))
        Assert.Equal(0, CInt(Value("V_Füllstand")))
        Tick(f, "Timer1_Tick")
        Assert.Equal(4, CInt(Value("V_Füllstand")))
        Assert.Equal(6, f.ProgressBar.Size.Width)
        Tick(f, "Timer1_Tick", 25)
        Assert.Equal(100, CInt(Value("V_Füllstand")))
        Assert.False(f.Timer1.Enabled)
        f.bn_R2.PerformClick()
        Assert.True(IsRed(f.pb_R22))
        Assert.Equal(139, f.ProgressBar.Size.Width)

        f.bn_R1.PerformClick()
        Assert.True(IsGreen(f.pb_R11))
        Assert.Equal("10100000", Arrows())
        Tick(f, "Timer1_Tick")
        Assert.Equal(96, CInt(Value("V_Füllstand")))
        f.bn_R1.PerformClick()
        Assert.True(IsRed(f.pb_R11))
        f.bn_L2.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub TCS_RefusesLeavingOrPlayingWhileRecording_AndLeavingWhilePlaying()
        Dim f As Main = Home()
        f.bn_L2.PerformClick()
        f.bn_R2.PerformClick()
        f.bn_R1.PerformClick()
        Assert.True(IsRed(f.pb_R11))
        f.bn_L2.PerformClick()
        Assert.Equal(102, f.Page)
        f.bn_R2.PerformClick()
        f.bn_R1.PerformClick()
        f.bn_L2.PerformClick()
        Assert.Equal(102, f.Page)
        f.bn_R1.PerformClick()
        f.bn_L2.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub Sprossengleich_AlternatesOnEachTick()
        Dim f As Main = Home()
        f.bn_L3.PerformClick()
        Assert.Equal(103, f.Page)
        Assert.True(f.Timer1.Enabled)
        Assert.Equal(5000, f.Timer1.Interval)
        Assert.Equal("11111111", Arrows())
        Dim before As Integer = CInt(Value("V_Sprossengleich"))
        Tick(f, "Timer1_Tick")
        Assert.NotEqual(before, CInt(Value("V_Sprossengleich")))
        Tick(f, "Timer1_Tick")
        Assert.Equal(before, CInt(Value("V_Sprossengleich")))
        f.bn_L3.PerformClick()
        Assert.Equal(100, f.Page)
        Assert.False(f.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ReturnFunction_EmptiesWhileOn()
        Dim f As Main = Home()
        f.bn_L4.PerformClick()
        Assert.Equal(104, f.Page)
        f.bn_R1.PerformClick()
        Assert.True(IsGreen(f.pb_R11))
        Assert.Equal("00100000", Arrows())
        Tick(f, "Timer1_Tick")
        Assert.Equal(96, CInt(Value("V_Füllstand")))
        Assert.Equal(133, f.ProgressBar.Size.Width)
        f.bn_R1.PerformClick()
        Assert.True(IsRed(f.pb_R11))
        f.bn_L4.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub ReturnFunction_RefusesLeavingWhileOn()
        Dim f As Main = Home()
        f.bn_L4.PerformClick()
        f.bn_R1.PerformClick()
        f.bn_L4.PerformClick()
        Assert.Equal(104, f.Page)
        f.bn_R1.PerformClick()
        f.bn_L4.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub StatusAndOutriggerInfo()
        Dim f As Main = Home()
        f.bn_R1.PerformClick()
        Assert.Equal(110, f.Page)
        Assert.True(f.wb_status.Visible)
        f.bn_L1.PerformClick()
        Assert.Equal(1110, f.Page)
        Assert.True(f.Panel_Abstützinfo.Visible)
        Assert.False(f.wb_status.Visible)
        f.bn_L1.PerformClick()
        Assert.Equal(110, f.Page)
        Assert.True(f.wb_status.Visible)
        Assert.False(f.Panel_Abstützinfo.Visible)
        f.bn_R1.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub Lighting_EachButtonTogglesItsOwnDot()
        Dim f As Main = Home()
        f.bn_R2.PerformClick()
        Assert.Equal(111, f.Page)
        Dim lights = {Tuple.Create(f.bn_L1, f.pb_L11), Tuple.Create(f.bn_L2, f.pb_L22),
                      Tuple.Create(f.bn_L4, f.pb_L44), Tuple.Create(f.bn_R4, f.pb_R44)}
        For Each l In lights
            Assert.True(IsRed(l.Item2), l.Item2.Name)
            l.Item1.PerformClick()
            Assert.True(IsGreen(l.Item2), l.Item2.Name)
            Assert.Equal(1, lights.Count(Function(o) IsGreen(o.Item2)))
            l.Item1.PerformClick()
            Assert.True(IsRed(l.Item2), l.Item2.Name)
        Next
        f.bn_R2.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub Generator_SecondImageFromFirstTick()
        Dim f As Main = Home()
        f.bn_R3.PerformClick()
        Assert.Equal(112, f.Page)
        f.bn_R1.PerformClick()
        Assert.True(IsGreen(f.pb_R11))
        Assert.Equal(3000, f.Timer1.Interval)
        Assert.Equal(0, CInt(Value("V_Generator_Sicherung")))
        Tick(f, "Timer1_Tick")
        Assert.Equal(1, CInt(Value("V_Generator_Sicherung")))
        Assert.False(f.Timer1.Enabled)
        f.bn_R1.PerformClick()
        Assert.True(IsRed(f.pb_R11))
        Assert.Equal(0, CInt(Value("V_Generator_Sicherung")))
        f.bn_R3.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub BasketStorage_ShowsAusfahrenWhileOn()
        Dim f As Main = Home()
        f.bn_R4.PerformClick()
        Assert.Equal(113, f.Page)
        f.bn_R1.PerformClick()
        Assert.True(IsGreen(f.pb_R11))
        Assert.Equal("10000000", Arrows())
        f.bn_R1.PerformClick()
        Assert.True(IsRed(f.pb_R11))
        Assert.Equal("00000000", Arrows())
        f.bn_R4.PerformClick()
        Assert.Equal(100, f.Page)
    End Sub

    <Fact>
    Public Sub ShaftRescue_ShowsNeigenAndAufrichtenWhileOn()
        Dim f As Main = Home()
        f.bn_L5.PerformClick()
        f.bn_L1.PerformClick()
        Assert.Equal(201, f.Page)
        f.bn_R1.PerformClick()
        Assert.True(IsGreen(f.pb_R11))
        Assert.Equal("00001010", Arrows())
        f.bn_R1.PerformClick()
        Assert.True(IsRed(f.pb_R11))
        f.bn_L1.PerformClick()
        Assert.Equal(200, f.Page)
        f.bn_R5.PerformClick()
    End Sub

    <Fact>
    Public Sub InfoWindow_FollowsThePage()
        Dim f As Main = Home()
        f.tsBn_Info.PerformClick()
        Assert.True(InfoWindow().Visible)
        Assert.Equal(f.Right + 5, InfoWindow().Left)
        Assert.Contains("Hauptmenü 1/2", InfoWindow().RTB_info.Text)
        f.bn_L1.PerformClick()
        Assert.Contains("Automatische Leiterablage", InfoWindow().RTB_info.Text)
        f.bn_L1.PerformClick()
        f.tsBn_Info.PerformClick()
        Assert.False(InfoWindow().Visible)
    End Sub

    <Fact>
    Public Sub SteuerungWindow_ShowsBelowMainAndHides()
        Dim f As Main = Home()
        f.tsBn_Steuerung.PerformClick()
        Assert.True(SteuerungWindow().Visible)
        Assert.Equal(f.Top + 510, SteuerungWindow().Top)
        f.tsBn_Steuerung.PerformClick()
        Assert.False(SteuerungWindow().Visible)
    End Sub
End Class
