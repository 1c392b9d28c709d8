' Turns eight picture boxes into hold-to-move buttons. Pressing one starts its matching timer and
' releasing it stops that timer. Every tick in between calls one movement method on Main, so the
' movement repeats for as long as the button is held. The Aufrichten, Einfahren and KA_Neigen
' ticks also check Main.Page: when it is 12000, they set it back to 100 and refresh the icons
' through Main.SetPageIcons. init places the form under Main and attaches tooltips, and Load keeps
' the form hidden at start.
Option Explicit On
Option Strict On

Public Class Steuerung

    ''' <summary>
    ''' Starting a timer instead of moving once lets the movement repeat at the timer's interval
    ''' until MouseUp on the same button stops it.
    ''' </summary>
    Private Sub pb_Ausfahren_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Ausfahren.MouseDown
        Timer_AusFahren.Start()
    End Sub
    ''' <summary>
    ''' Stopping the timer is what ends the movement. Each button has its own timer, so releasing
    ''' one button leaves any other running timer untouched.
    ''' </summary>
    Private Sub pb_Ausfahren_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Ausfahren.MouseUp
        Timer_AusFahren.Stop()
    End Sub
    Private Sub pb_KA_Aufrichten_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_KA_Aufrichten.MouseUp
        Timer_KA_Aufrichten.Stop()
    End Sub
    Private Sub pb_KA_Aufrichten_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_KA_Aufrichten.MouseDown
        Timer_KA_Aufrichten.Start()
    End Sub
    Private Sub pb_KA_Neigen_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_KA_Neigen.MouseDown
        Timer_KA_Neigen.Start()
    End Sub
    Private Sub pb_KA_Neigen_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_KA_Neigen.MouseUp
        Timer_KA_Neigen.Stop()
    End Sub
    Private Sub pb_Einfahren_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Einfahren.MouseUp
        Timer_Einfahren.Stop()
    End Sub
    Private Sub pb_Einfahren_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Einfahren.MouseDown
        Timer_Einfahren.Start()
    End Sub
    Private Sub pb_Neigen_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Neigen.MouseDown
        Timer_Neigen.Start()
    End Sub
    Private Sub pb_Neigen_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Neigen.MouseUp
        Timer_Neigen.Stop()
    End Sub
    Private Sub pb_Drehen_rechts_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Drehen_rechts.MouseUp
        Timer_Drehen_rechts.Stop()
    End Sub
    Private Sub pb_Drehen_rechts_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Drehen_rechts.MouseDown
        Timer_Drehen_rechts.Start()
    End Sub
    Private Sub pb_Aufrichten_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Aufrichten.MouseDown
        Timer_Aufrichten.Start()
    End Sub
    Private Sub pb_Aufrichten_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Aufrichten.MouseUp
        Timer_Aufrichten.Stop()
    End Sub
    Private Sub pb_Drehen_links_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Drehen_links.MouseDown
        Timer_Drehen_links.Start()
    End Sub
    Private Sub pb_Drehen_links_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pb_Drehen_links.MouseUp
        Timer_Drehen_links.Stop()
    End Sub
    ''' <summary>
    ''' Runs once per interval while the button is held. Main.Aufrichten is called before the page
    ''' check, so the check sees the page as that call left it.
    ''' </summary>
    Private Sub Timer_Aufrichten_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Aufrichten.Tick
        Main.Aufrichten()
        ' Only an exact value of 12000 is reset and any other page is kept, so SetPageIcons runs
        ' only when the page actually changes here.
        If Main.Page = 12000 Then
            Main.Page = 100
            Main.SetPageIcons(Main.Page)
        End If
    End Sub
    Private Sub Timer_AusFahren_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_AusFahren.Tick
        Main.ausfahren()
    End Sub
    Private Sub Timer_Einfahren_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Einfahren.Tick
        Main.einfahren()
        ' Same reset as in the Aufrichten tick: a page of 12000 becomes 100 and the icons are
        ' redrawn for it.
        If Main.Page = 12000 Then
            Main.Page = 100
            Main.SetPageIcons(Main.Page)
        End If
    End Sub
    Private Sub Timer_KA_Aufrichten_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_KA_Aufrichten.Tick
        Main.KA_Aufrichten()
    End Sub
    Private Sub Timer_KA_Neigen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_KA_Neigen.Tick
        Main.KA_Neigen()
        If Main.Page = 12000 Then
            Main.Page = 100
            Main.SetPageIcons(Main.Page)
        End If
    End Sub
    ''' <summary>
    ''' Copies Main's Left and puts this form 510 pixels below Main's Top, so it should run once
    ''' Main is where it will stay. For example, Main at Top 40 puts this form at Top 550.
    ''' </summary>
    Sub init()
        Me.Left = Main.Left
        Me.Top = Main.Top + 510
        ' Each button gets its own ToolTip, which shows the German label when the pointer rests on
        ' that button.
        Dim Tooltip1 As New ToolTip
        Dim Tooltip2 As New ToolTip
        Dim Tooltip3 As New ToolTip
        Dim Tooltip4 As New ToolTip
        Dim Tooltip5 As New ToolTip
        Dim Tooltip6 As New ToolTip
        Dim Tooltip7 As New ToolTip
        Dim Tooltip8 As New ToolTip
        Tooltip1.SetToolTip(pb_Aufrichten, "Aufrichten")
        Tooltip2.SetToolTip(pb_Ausfahren, "Ausfahren")
        Tooltip3.SetToolTip(pb_Drehen_links, "Links drehen")
        Tooltip4.SetToolTip(pb_Drehen_rechts, "Rechts drehen")
        Tooltip5.SetToolTip(pb_Einfahren, "Einfahren")
        Tooltip6.SetToolTip(pb_KA_Aufrichten, "Korbarm aufrichten")
        Tooltip7.SetToolTip(pb_KA_Neigen, "Korbarm neigen")
        Tooltip8.SetToolTip(pb_Neigen, "Neigen")
    End Sub
    Private Sub Steuerung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is made invisible as it loads, so it stays hidden until other code sets it
        ' visible.
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' The Neigen, Drehen_rechts, Drehen_links and Ausfahren ticks only forward to Main and never
    ''' change Main.Page.
    ''' </summary>
    Private Sub Timer_Neigen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Neigen.Tick
        Main.Neigen()
    End Sub
    Private Sub Timer_Drehen_rechts_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Drehen_rechts.Tick
        Main.Drehen_rechts()
    End Sub
    Private Sub Timer_Drehen_links_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Drehen_links.Tick
        Main.Drehen_links()
    End Sub
End Class
