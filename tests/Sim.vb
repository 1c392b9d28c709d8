Imports System.Reflection
Imports L32A_Simulator_Korbdisplay

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's default instances as the running program joins them: Main shown, its
''' buttons clicked, the private timer handlers called as a tick would call them.
''' </summary>
Module Sim
    Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Function MainWindow() As Main
        Dim f As Main = Global.L32A_Simulator_Korbdisplay.My.MyProject.Forms.Main
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    Function SteuerungWindow() As Steuerung
        Return Global.L32A_Simulator_Korbdisplay.My.MyProject.Forms.Steuerung
    End Function

    Function InfoWindow() As Info
        Return Global.L32A_Simulator_Korbdisplay.My.MyProject.Forms.Info
    End Function

    ''' <summary>Calls a private Tick handler of Main or Steuerung, n times.</summary>
    Sub Tick(ByVal form As Form, ByVal handler As String, Optional ByVal n As Integer = 1)
        Dim h As MethodInfo = form.GetType().GetMethod(handler, Flags)
        For k As Integer = 1 To n
            h.Invoke(form, New Object() {form, EventArgs.Empty})
            Application.DoEvents()
        Next
    End Sub

    Function Value(ByVal name As String) As Object
        Return GetType(Main).GetField(name, Flags).GetValue(MainWindow())
    End Function

    Sub SetValue(ByVal name As String, ByVal v As Object)
        GetType(Main).GetField(name, Flags).SetValue(MainWindow(), v)
    End Sub

    ''' <summary>Main on page 100 with the ladder as init leaves it, level and flat.</summary>
    Function Home() As Main
        Dim f As Main = MainWindow()
        SetValue("Aufrichtewinkel", 0.0)
        SetValue("Korbarmwinkel", 0.0)
        f.init()
        f.Panel_MainDisplay.Refresh()
        Return f
    End Function

    Function IsGreen(ByVal pb As PictureBox) As Boolean
        Dim c As Color = CType(pb.BackgroundImage, Bitmap).GetPixel(1, 1)
        Return c.G > 150 AndAlso c.R < 100
    End Function

    Function IsRed(ByVal pb As PictureBox) As Boolean
        Dim c As Color = CType(pb.BackgroundImage, Bitmap).GetPixel(1, 1)
        Return c.R > 200 AndAlso c.G < 100
    End Function

    ''' <summary>The joystick arrows shown, in the order of Main.js.</summary>
    Function Arrows() As String
        Dim f As Main = MainWindow()
        Dim a As PictureBox() = {f.pb_JS_L_N, f.pb_JS_L_O, f.pb_JS_L_S, f.pb_JS_L_W, f.pb_JS_R_N, f.pb_JS_R_O, f.pb_JS_R_S, f.pb_JS_R_W}
        Return String.Join("", a.Select(Function(p) If(p.Visible, "1", "0")))
    End Function
End Module
