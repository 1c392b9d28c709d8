''' <summary>
''' Drives a ladder control display on a form. A page number decides which icons, images, markers
''' and joystick arrows are visible. Buttons, Timer1 and the movement routines either change that
''' page or flip 0/1 flags, and each change ends in SetPageIcons. SetPageIcons first hides
''' everything through AllIconsOff and then shows only what the current page needs. Timer1 is shared
''' by several pages, and its Tick handler dispatches on Page. The paint handler of
''' Panel_MainDisplay both draws the ladder and recomputes the remaining length and reach that the
''' movement routines test.
''' </summary>
Public Class Main
    ''' <summary>
    ''' Page selects what SetPageIcons shows and what each button click or timer tick does. 100 and
    ''' 200 are the two main pages. The other values are reached from those two pages or are set by
    ''' Neigen, ausfahren and KA_Neigen.
    ''' </summary>
    Public Page As Integer

    ''' <summary>
    ''' These flags hold 0 or 1 and are changed only through ToggleValue. In SetPageIcons a value of
    ''' 0 shows the red marker and any other value shows the green one, and several of them also
    ''' decide which joystick arrows a page shows.
    ''' </summary>
    Dim V_TCS_Rec As Integer
    Dim V_TCS_Play As Integer
    Dim V_ARF As Integer
    Dim V_Bel_Podium As Integer
    Dim V_Bel_Umfeld As Integer
    Dim V_Bel_Unterleiter As Integer
    Dim V_Bel_Rettungskorb As Integer
    Dim V_Generator As Integer
    Dim V_Generator_Sicherung As Integer
    Dim V_Korbablage_Fahrerhaus As Integer
    Dim V_VRS As Integer
    ''' <summary>
    ''' Fill percentage drawn by Show_ProgressBar. It is set to 0 or 100 and moved in steps of 4 by
    ''' Timer1_Tick, so it always stays a multiple of 4 and 25 ticks cover the whole range.
    ''' </summary>
    Dim V_Füllstand As Integer
    Dim V_Sprossengleich As Integer

    Dim V_Leiterlänge_Ist As Double
    ''' <summary>
    ''' Remaining extension in metres, recomputed on every paint of Panel_MainDisplay. For example
    ''' 30 - 8 gives 22 at start.
    ''' </summary>
    Dim V_Leiterlänge_Kann As Double

    ''' <summary>
    ''' Kept within 0 to 359 by Drehen_rechts and Drehen_links. It is only shown in the status table
    ''' of page 110 and is not drawn.
    ''' </summary>
    Dim V_Drehwinkel As Double
    Dim V_Terrainwinkel As Double

    Dim V_ZuladungKG As Double
    Dim V_ZuladungPersonen As Integer

    ''' <summary>
    ''' Ist is the basket's horizontal distance from the pivot in metres, and Kann is what is left
    ''' of V_Ausladung_Max, clamped at 0. Both are set in Panel_MainDisplay_Paint, and a Kann of 0
    ''' sends ausfahren and Neigen to page 12000.
    ''' </summary>
    Dim V_Ausladung_Ist As Double
    Dim V_Ausladung_Kann As Double
    Dim V_Ausladung_Max As Double

    ''' <summary>
    ''' Width and height held as Points and assigned to control sizes. Small leaves room for the
    ''' joystick box below the display.
    ''' </summary>
    Dim DisplaySize_Full As Point
    Dim DisplaySize_Small As Point

#Region " Leiterberechungen "
    ''' <summary>
    ''' The two angles are whole degrees that start at 0 and move by 1 per call. Leiterlänge is in
    ''' metres and moves in 0.25 m steps between 8 and LeiterlängeMax, and Längenfaktor converts
    ''' metres into pixels.
    ''' </summary>
    Dim Aufrichtewinkel As Double
    Dim Korbarmwinkel As Double
    Dim Längenfaktor As Double
    Dim Leiterlänge As Double
    Dim LeiterlängeMax As Double
    Dim ZeichenflächeX As Integer
    Dim ZeichenflächeY As Integer
#End Region

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        init()
    End Sub

    ''' <summary>
    ''' The display area lies between the two icon bars, from (178, 110) and 284 px wide. Small
    ''' ends above the joystick box at y 287, Full at the bottom of the inner display at y 339.
    ''' </summary>
    Sub init()
        DisplaySize_Small = New Point(284, 177)
        DisplaySize_Full = New Point(284, 229)
        Panel_MainDisplay.Location = New Point(178, 110)
        Panel_MainDisplay.Size = DisplaySize_Full
        Panel_Abstützinfo.Location = New Point(178, 110)
        Panel_Abstützinfo.Size = DisplaySize_Full
        wb_status.Location = New Point(178, 110)
        wb_status.Size = DisplaySize_Full

        Leiterlänge = 8
        LeiterlängeMax = 30
        ' The reach for the four persons in the basket.
        V_Ausladung_Max = 18
        ' 32 m of ladder and arm raised to 75° rise 139 px, which leaves room for the basket above
        ' the pivot at y 160.
        Längenfaktor = 4.5

        ' Page 100 stops Timer1 and shows Panel_MainDisplay, so the form opens on the first main
        ' page.
        Page = 100
        SetPageIcons(Page)
    End Sub

    ''' <summary>
    ''' SetPageIcons relies on this reset, so each page only has to turn on what it needs.
    ''' pb_display is also put back at its default place and size, because page 103 moves and
    ''' shrinks it.
    ''' </summary>
    Private Sub AllIconsOff()
        pb_L1.Visible = False
        pb_L2.Visible = False
        pb_L3.Visible = False
        pb_L4.Visible = False
        pb_L11.Visible = False
        pb_L22.Visible = False
        pb_L3.Visible = False
        pb_L44.Visible = False

        pb_R1.Visible = False
        pb_R2.Visible = False
        pb_R3.Visible = False
        pb_R4.Visible = False
        pb_R11.Visible = False
        pb_R22.Visible = False
        pb_R33.Visible = False
        pb_R44.Visible = False


        pb_display.Visible = False
        pb_display.Location = New Point(178, 110)
        pb_display.Size = DisplaySize_Small
        ProgressBar_Rahmen.Visible = False
        ProgressBar.Visible = False
        ' JSC(0) also clears every joystick arrow through js. Show_ProgressBar(0, 0) hides the bar
        ' and shrinks it to width 0.
        JSC(0)
        Show_ProgressBar(0, 0)
        wb_status.Visible = False
        Panel_Abstützinfo.Visible = False
        Panel_MainDisplay.Visible = False
    End Sub

    ''' <summary>
    ''' Each Case shows the icons of one page and reads the flags to choose red or green markers. A
    ''' page number with no Case leaves everything hidden. Inside a Case, JSC must come before js,
    ''' because JSC resets all eight arrows to hidden.
    ''' </summary>
    Sub SetPageIcons(ByVal page As Integer)
        AllIconsOff()
        Select Case page
            ' Stopping Timer1 here ends any recording, playback, countdown or generator delay when
            ' the display returns to page 100.
            Case 100
                Timer1.Stop()
                pb_L1.BackgroundImage = My.Resources.Icon_Automatische_Leiterablage
                pb_L2.BackgroundImage = My.Resources.Icon_TCS
                pb_L3.BackgroundImage = My.Resources.Icon_Sprossengleich
                pb_L4.BackgroundImage = My.Resources.Icon_Rückholfunktion

                pb_R1.BackgroundImage = My.Resources.Icon_Info
                pb_R2.BackgroundImage = My.Resources.Icon_Beleuchtungsmenü
                pb_R3.BackgroundImage = My.Resources.Icon_Generator_Blitz
                pb_R4.BackgroundImage = My.Resources.Icon_Korbablage_vor_Fahrerhaus

                pb_L1.Visible = True
                pb_L2.Visible = True
                pb_L3.Visible = True
                pb_L4.Visible = True

                pb_R1.Visible = True
                pb_R2.Visible = True
                pb_R3.Visible = True
                pb_R4.Visible = True

                Panel_MainDisplay.Visible = True
                Panel_MainDisplay.BringToFront()

            Case 101
                ' The arrows shown afterwards are Einfahren, Neigen and Drehen_Links.
                pb_display.BackgroundImage = My.Resources.Automatische_Leiterablage
                pb_display.Location = New Point(178, 110)
                pb_display.Size = DisplaySize_Small
                pb_display.BackgroundImageLayout = ImageLayout.None
                pb_display.Visible = True
                pb_display.BringToFront()

                pb_L1.BackgroundImage = My.Resources.Icon_Automatische_Leiterablage_aktiv
                pb_L1.Visible = True
                JSC(1)
                js(0, 0, 1, 0, 1, 0, 0, 1)

            Case 102
                pb_L2.BackgroundImage = My.Resources.Icon_TCS_aktiv
                pb_R1.BackgroundImage = My.Resources.Icon_TCS_Play
                pb_R2.BackgroundImage = My.Resources.Icon_TCS_Record
                ' Timer1_Tick calls SetPageIcons after every step, so the bar is rebuilt at its
                ' new width on each tick.
                Show_ProgressBar(1, V_Füllstand)
                If V_TCS_Play = 0 Then
                    pb_R11.BackgroundImage = My.Resources.rot
                Else
                    pb_R11.BackgroundImage = My.Resources.gruen
                End If
                If V_TCS_Rec = 0 Then
                    pb_R22.BackgroundImage = My.Resources.rot
                Else
                    pb_R22.BackgroundImage = My.Resources.gruen
                End If
                pb_L2.Visible = True
                pb_R1.Visible = True
                pb_R2.Visible = True
                pb_R11.Visible = True
                pb_R22.Visible = True
                JSC(1)
                ' While playback runs, only the Ausfahren and Einfahren arrows are shown.
                If V_TCS_Play = 1 Then
                    js(1, 0, 1, 0, 0, 0, 0, 0)
                End If

            Case 103
                ' Each tick flips V_Sprossengleich, so the picture alternates between its two
                ' images every 5 seconds while the page is open. Since every tick calls
                ' SetPageIcons, these two lines run again on each tick.
                Timer1.Interval = 5000
                Timer1.Start()
                If V_Sprossengleich = 1 Then
                    pb_display.BackgroundImage = My.Resources.Sprossengleich_u
                Else
                    pb_display.BackgroundImage = My.Resources.Sprossengleich_g
                End If
                pb_display.BackgroundImageLayout = ImageLayout.Stretch
                ' On this page only, the picture is stretched into a 177 by 65 area. AllIconsOff
                ' restores the default placement on the next page change.
                pb_display.Location = New Point(231, 171)
                pb_display.Size = New Point(177, 65)
                pb_display.Visible = True
                pb_display.BringToFront()
                pb_L3.BackgroundImage = My.Resources.Icon_Sprossengleich_aktiv
                pb_L3.Visible = True
                pb_L3.BringToFront()
                JSC(1)
                js(1, 1, 1, 1, 1, 1, 1, 1)

            Case 104
                JSC(1)
                Show_ProgressBar(1, V_Füllstand)
                pb_L4.BackgroundImage = My.Resources.Icon_Rückholfunktion_aktiv
                pb_R1.BackgroundImage = My.Resources.Icon_Ein_Aus
                ' Only with the function on is the Einfahren arrow shown.
                If V_ARF = 0 Then
                    pb_R11.BackgroundImage = My.Resources.rot
                Else
                    pb_R11.BackgroundImage = My.Resources.gruen
                    js(0, 0, 1, 0, 0, 0, 0, 0)
                End If
                pb_L4.Visible = True
                pb_R1.Visible = True
                pb_R11.Visible = True

            Case 110
                pb_R1.BackgroundImage = My.Resources.Icon_Info_aktiv
                pb_L1.BackgroundImage = My.Resources.Icon_Info_Abstützung
                pb_R2.BackgroundImage = My.Resources.Meldungsliste

                pb_R1.Visible = True
                pb_L1.Visible = True
                pb_R2.Visible = True
                ' The table holds the values current at the moment the page is set. Page 110 is
                ' reached only from 100, where Timer1 was stopped, so nothing redraws it
                ' meanwhile.
                show_Status()

            ' Reached from 110 through bn_L1. It shows the panel drawn by Panel_Abstützinfo_Paint.
            Case 1110
                pb_L1.BackgroundImage = My.Resources.Icon_Info_Abstützung_aktiv
                pb_L1.Visible = True
                Panel_Abstützinfo.Visible = True
                Panel_Abstützinfo.BringToFront()

            Case 111
                pb_R2.BackgroundImage = My.Resources.Icon_Beleuchtungsmenü_aktiv
                pb_L1.BackgroundImage = My.Resources.Icon_Umfeldbeleuchtung
                pb_L2.BackgroundImage = My.Resources.Icon_Podiumsbeleuchtung
                pb_L4.BackgroundImage = My.Resources.Icon_Scheinwerfer_Unterleiter
                pb_R4.BackgroundImage = My.Resources.Icon_Scheinwerfer_Rettungskorb
                If V_Bel_Umfeld = 0 Then
                    pb_L11.BackgroundImage = My.Resources.rot
                Else
                    pb_L11.BackgroundImage = My.Resources.gruen
                End If
                If V_Bel_Podium = 0 Then
                    pb_L22.BackgroundImage = My.Resources.rot
                Else
                    pb_L22.BackgroundImage = My.Resources.gruen
                End If
                If V_Bel_Unterleiter = 0 Then
                    pb_L44.BackgroundImage = My.Resources.rot
                Else
                    pb_L44.BackgroundImage = My.Resources.gruen
                End If
                If V_Bel_Rettungskorb = 0 Then
                    pb_R44.BackgroundImage = My.Resources.rot
                Else
                    pb_R44.BackgroundImage = My.Resources.gruen
                End If

                pb_R2.Visible = True
                pb_L1.Visible = True
                pb_L2.Visible = True
                pb_L4.Visible = True
                pb_R4.Visible = True

                pb_L11.Visible = True
                pb_L22.Visible = True
                pb_L44.Visible = True
                pb_R44.Visible = True


            Case 112
                pb_R3.BackgroundImage = My.Resources.Icon_Generator_Blitz_aktiv
                pb_R1.BackgroundImage = My.Resources.Icon_Generator_G
                ' With the generator off, Generator_1 is shown. With it on, the image depends on
                ' V_Generator_Sicherung, which Timer1_Tick sets 3 seconds after switching on, so
                ' Generator_1 stays up until that tick and Generator_2 follows.
                If V_Generator = 0 Then
                    pb_R11.BackgroundImage = My.Resources.rot
                    pb_display.BackgroundImage = My.Resources.Generator_1
                Else
                    pb_R11.BackgroundImage = My.Resources.gruen
                    pb_display.BackgroundImage = My.Resources.Generator_2
                    If V_Generator_Sicherung = 0 Then
                        pb_display.BackgroundImage = My.Resources.Generator_1
                    Else
                        pb_display.BackgroundImage = My.Resources.Generator_2
                    End If
                End If
                pb_display.Visible = True
                pb_display.BringToFront()
                pb_display.BackgroundImageLayout = ImageLayout.None
                pb_R3.Visible = True
                pb_R1.Visible = True
                pb_R11.Visible = True
                ' pb_display was brought forward just before, so the marker is raised again to
                ' stay on top of it.
                pb_R11.BringToFront()
            Case 113
                JSC(1)
                pb_R4.BackgroundImage = My.Resources.Icon_Korbablage_vor_Fahrerhaus_aktiv
                pb_R1.BackgroundImage = My.Resources.Icon_Ein_Aus
                If V_Korbablage_Fahrerhaus = 0 Then
                    pb_R11.BackgroundImage = My.Resources.rot
                Else
                    pb_R11.BackgroundImage = My.Resources.gruen
                    js(1, 0, 0, 0, 0, 0, 0, 0)
                End If
                pb_R4.Visible = True
                pb_R1.Visible = True
                pb_R11.Visible = True

            ' Second main page, labelled "2/2" by Panel_MainDisplay_Paint.
            Case 200
                pb_L1.BackgroundImage = My.Resources.Icon_Schachtrettung
                pb_L1.Visible = True
                Panel_MainDisplay.Visible = True
                Panel_MainDisplay.BringToFront()
            Case 201
                JSC(1)
                pb_L1.BackgroundImage = My.Resources.Icon_Schachtrettung_aktiv
                pb_R1.BackgroundImage = My.Resources.Icon_Ein_Aus
                If V_VRS = 0 Then
                    pb_R11.BackgroundImage = My.Resources.rot
                Else
                    pb_R11.BackgroundImage = My.Resources.gruen
                    js(0, 0, 0, 0, 1, 0, 1, 0)
                End If
                pb_L1.Visible = True
                pb_R1.Visible = True
                pb_R11.Visible = True

            ' Set by Neigen and KA_Neigen once Aufrichtewinkel - Korbarmwinkel reaches -40. The
            ' arrows shown leave out Neigen and Korbarm_neigen, the two moves that would lower
            ' that difference further. The empty picture gets its text from pb_display_Paint.
            Case 10072
                pb_R1.BackgroundImage = My.Resources.Icon_Info
                pb_display.BackgroundImage = Nothing
                pb_display.Visible = True
                pb_display.BringToFront()
                pb_display.BackgroundImageLayout = ImageLayout.None
                pb_display.Size = DisplaySize_Small
                JSC(1)
                js(0, 0, 0, 1, 0, 1, 1, 1)

            ' Set by ausfahren and Neigen when V_Ausladung_Kann is 0. The arrows shown are
            ' Korbarm_neigen, Einfahren and Aufrichten.
            Case 12000
                pb_display.BackgroundImage = My.Resources.Anstoss_Überlast
                pb_display.BackgroundImageLayout = ImageLayout.Stretch
                pb_display.Size = DisplaySize_Small
                pb_display.Visible = True
                pb_display.BringToFront()
                JSC(1)
                js(0, 1, 1, 0, 0, 0, 1, 0)
        End Select
        ' Runs after every page setup, including the ones started by timer ticks.
        Info.show_info()

    End Sub

    ''' <summary>
    ''' Returns 1 for 0 and 0 for any other value, for example 1 gives 0 and 5 gives 0.
    ''' </summary>
    Private Function ToggleValue(ByVal i As Integer) As Integer
        Dim Wert As Integer = 0
        If i = 0 Then Wert = 1
        Return Wert
    End Function

#Region " Bewegungssteuerung "


    ''' <summary>
    ''' OnOff 1 shows the two rectangles and two ovals of the joystick box on top of everything
    ''' else, and any other value hides them. Both branches clear all arrows.
    ''' </summary>
    Private Sub JSC(ByVal OnOff As Integer)
        Select Case OnOff
            Case 1
                Rec_JSC1.Visible = True
                Rec_JSC1.BringToFront()
                Rec_JSC2.Visible = True
                Rec_JSC2.BringToFront()
                Oval_JSC_L.Visible = True
                Oval_JSC_L.BringToFront()
                Oval_JSC_R.Visible = True
                Oval_JSC_R.BringToFront()
                js(0, 0, 0, 0, 0, 0, 0, 0)

            Case Else
                Rec_JSC1.Visible = False
                Rec_JSC2.Visible = False
                Oval_JSC_L.Visible = False
                Oval_JSC_R.Visible = False
                js(0, 0, 0, 0, 0, 0, 0, 0)

        End Select
    End Sub

    ''' <summary>
    ''' The first four arguments drive the left stick's N, O, S and W pictures, and the last four
    ''' drive the right stick's pictures in the same order. Only the value 1 shows an arrow, and any
    ''' other value hides it. Each shown arrow is brought forward so it sits above the box shapes
    ''' that JSC raised.
    ''' </summary>
    Private Sub js(ByVal Ausfahren As Integer, ByVal Korbarm_neigen As Integer, ByVal Einfahren As Integer, ByVal Korbarm_aufrichten As Integer, ByVal Neigen As Integer, ByVal Drehen_rechts As Integer, ByVal Aufrichten As Integer, ByVal Drehen_Links As Integer)

        If Ausfahren = 1 Then
            pb_JS_L_N.Visible = True
            pb_JS_L_N.BringToFront()
        Else
            pb_JS_L_N.Visible = False
        End If
        If Korbarm_neigen = 1 Then
            pb_JS_L_O.Visible = True
            pb_JS_L_O.BringToFront()
        Else
            pb_JS_L_O.Visible = False
        End If
        If Einfahren = 1 Then
            pb_JS_L_S.Visible = True
            pb_JS_L_S.BringToFront()
        Else
            pb_JS_L_S.Visible = False
        End If
        If Korbarm_aufrichten = 1 Then
            pb_JS_L_W.Visible = True
            pb_JS_L_W.BringToFront()
        Else
            pb_JS_L_W.Visible = False
        End If

        If Neigen = 1 Then
            pb_JS_R_N.Visible = True
            pb_JS_R_N.BringToFront()
        Else
            pb_JS_R_N.Visible = False
        End If

        If Drehen_rechts = 1 Then
            pb_JS_R_O.Visible = True
            pb_JS_R_O.BringToFront()
        Else
            pb_JS_R_O.Visible = False
        End If

        If Aufrichten = 1 Then
            pb_JS_R_S.Visible = True
            pb_JS_R_S.BringToFront()
        Else
            pb_JS_R_S.Visible = False
        End If

        If Drehen_Links = 1 Then
            pb_JS_R_W.Visible = True
            pb_JS_R_W.BringToFront()
        Else
            pb_JS_R_W.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' The layout is set on every call, also when hiding. Frame and bar share the origin (252,
    ''' 235).
    ''' </summary>
    Private Sub Show_ProgressBar(ByVal Show As Integer, ByVal Value As Integer)
        Dim iValue As Integer
        ProgressBar_Rahmen.Location = New Point(252, 235)
        ProgressBar_Rahmen.Size = New Point(139, 28)
        ProgressBar_Rahmen.BorderColor = System.Drawing.Color.Gray
        ProgressBar_Rahmen.BorderWidth = 2
        ProgressBar.Location = New Point(252, 235)
        ProgressBar.BorderColor = System.Drawing.Color.Gray
        ProgressBar.BackColor = System.Drawing.Color.Gray
        ProgressBar.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        ProgressBar.BorderWidth = 1
        ' The frame is 139 px wide, so Value 0 to 100 maps onto 0 to 139 px. For example 50 gives
        ' 69.5, which the Integer assignment rounds to 70, and 100 gives 139.
        iValue = 1.39 * Value
        ProgressBar.Size = New Point(iValue, 28)
        ' Show 0 hides both parts. Any other value shows them, with the bar brought forward after
        ' the frame so it sits on top.
        If Show = 0 Then
            ProgressBar_Rahmen.Visible = False
            ProgressBar.Visible = False
        Else
            ProgressBar_Rahmen.Visible = True
            ProgressBar.Visible = True
            ProgressBar_Rahmen.BringToFront()
            ProgressBar.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Builds a two-column table with labels on the left and values on the right. Values go through
    ''' ToString of the Doubles, so the decimal separator follows the current culture. A ladder
    ''' length of 8.25 appears after "(2.0m)+ ", and 2 m is also the arm length used for the red
    ''' segment in Panel_MainDisplay_Paint.
    ''' </summary>
    Private Sub show_Status()
        Dim DocText As String = ""
        DocText += "<HTML>" & vbCrLf
        DocText += "<BODY>" & vbCrLf
        DocText += "<table>" & vbCrLf
        DocText += "<tr>" & vbCrLf
        'spalte 1
        DocText += vbTab & "<td width = 50%>" & vbCrLf
        DocText += "   <p style=""font-family:'Courier New',sans-serif; font-size:14px; color:black"">" & vbCrLf
        DocText += "    <b>" & vbCrLf
        DocText += vbTab & vbTab & "Leiterl&auml;nge" & vbCrLf
        DocText += vbTab & vbTab & "<br>Aufrichtewinkel" & vbCrLf
        DocText += vbTab & vbTab & "<br>Korbarmwinkel" & vbCrLf
        DocText += vbTab & vbTab & "<br>Drehwinkel" & vbCrLf
        DocText += vbTab & vbTab & "<br>Terrainwinkel" & vbCrLf
        DocText += "    </b>" & vbCrLf
        DocText += vbTab & "  </p>" & vbCrLf
        DocText += vbTab & "</td>" & vbCrLf
        'spalte2
        DocText += vbTab & "<td width = 50% align=right>" & vbCrLf
        DocText += "   <p style=""font-family:'Courier New',sans-serif; font-size:14px; color:black"">" & vbCrLf
        DocText += "    <b>" & vbCrLf
        DocText += vbTab & vbTab & "(2.0m)+ " & Leiterlänge.ToString & "m" & vbCrLf
        DocText += vbTab & vbTab & "<br>" & Aufrichtewinkel.ToString & "°" & vbCrLf
        DocText += vbTab & vbTab & "<br>" & Korbarmwinkel.ToString & "°" & vbCrLf
        DocText += vbTab & vbTab & "<br>" & V_Drehwinkel.ToString & "°" & vbCrLf
        DocText += vbTab & vbTab & "<br>" & V_Terrainwinkel.ToString & "°" & vbCrLf
        DocText += "    </b>" & vbCrLf
        DocText += vbTab & "  </p>" & vbCrLf
        DocText += vbTab & "</td>" & vbCrLf
        DocText += "</tr>" & vbCrLf
        DocText += "</table>" & vbCrLf
        DocText += "</BODY>" & vbCrLf
        DocText += "</HTML>" & vbCrLf

        ' Assigning DocumentText replaces the whole page each time the status is shown.
        wb_status.DocumentText = DocText
        wb_status.Visible = True
        wb_status.BringToFront()
    End Sub

#End Region

#Region " Displayicons "

    ''' <summary>
    ''' Each button handler maps the current page to a new page or toggles a flag, and always ends
    ''' with SetPageIcons. On a page with no matching Case, a click only redraws the current page.
    ''' L1 switches 100/101, 110/1110 and 200/201, and on 111 it toggles V_Bel_Umfeld.
    ''' </summary>
    Private Sub bn_L1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_L1.Click
        Select Case Page
            Case 100
                Page = 101
            Case 101
                Page = 100
            Case 111 'Umfeldbeleuchtung
                V_Bel_Umfeld = ToggleValue(V_Bel_Umfeld)
            Case 110
                Page = 1110
            Case 1110
                Page = 110
            Case 200
                Page = 201
            Case 201
                Page = 200
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_L2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_L2.Click
        Select Case Page
            Case 100
                Page = 102
            Case 102
                ' The display stays on 102 while either recording or playback is on.
                If V_TCS_Rec = 0 And V_TCS_Play = 0 Then Page = 100 'Rec und Play ausgeschaltet
            Case 111   'Podiumsbeleuchtung
                V_Bel_Podium = ToggleValue(V_Bel_Podium)
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_L3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_L3.Click
        Select Case Page
            Case 100
                Page = 103
            Case 103
                Page = 100
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_L4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_L4.Click
        Select Case Page
            Case 100
                Page = 104
            Case 104
                ' The display stays on 104 while V_ARF is on.
                If V_ARF = 0 Then Page = 100
            Case 111
                V_Bel_Unterleiter = ToggleValue(V_Bel_Unterleiter)
        End Select
        SetPageIcons(Page)
    End Sub

    ''' <summary>
    ''' bn_L5 and bn_R5 do the same thing: both switch between the two main pages.
    ''' </summary>
    Private Sub bn_L5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_L5.Click
        Select Case Page
            Case 100
                Page = 200
            Case 200
                Page = 100
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_R1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_R1.Click
        Select Case Page
            Case 100
                Page = 110
            Case 110
                Page = 100
            Case 102
                ' Playback starts only when not recording, and bn_R2 records only when not
                ' playing, so at most one of the two flags is 1. Playback counts down from the
                ' current fill, so with nothing recorded the first tick finds 0 and stops the
                ' timer.
                If V_TCS_Rec = 0 Then
                    V_TCS_Play = ToggleValue(V_TCS_Play)
                    If V_TCS_Play = 1 Then
                        Timer1.Interval = 1000
                        Timer1.Start()
                    Else
                        Timer1.Stop()
                    End If
                End If
            Case 104
                V_ARF = ToggleValue(V_ARF)
                ' Switching on refills the bar to 100. The ticks then drain 4 per second, so the
                ' bar is empty after 25 seconds and the timer stops.
                If V_ARF = 1 Then
                    V_Füllstand = 100
                    Timer1.Interval = 1000
                    Timer1.Start()
                Else
                    Timer1.Stop()
                End If

            Case 112
                V_Generator = ToggleValue(V_Generator)
                ' Three seconds later Timer1_Tick sets V_Generator_Sicherung. Switching off clears
                ' it again, so each switch-on waits anew.
                If V_Generator = 1 Then
                    Timer1.Interval = 3000
                    Timer1.Start()
                Else
                    Timer1.Stop()
                    V_Generator_Sicherung = 0
                End If
            Case 113
                V_Korbablage_Fahrerhaus = ToggleValue(V_Korbablage_Fahrerhaus)
            Case 201
                V_VRS = ToggleValue(V_VRS)
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_R2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_R2.Click
        Select Case Page
            Case 100
                Page = 111
            Case 111
                Page = 100
            Case 102
                If V_TCS_Play = 0 Then
                    V_TCS_Rec = ToggleValue(V_TCS_Rec)
                    ' Recording starts from empty and fills 4 per second. Stopping sets the bar to
                    ' full, which is the level playback then drains from.
                    If V_TCS_Rec = 1 Then
                        Timer1.Interval = 1000
                        Timer1.Start()
                        V_Füllstand = 0
                    Else
                        Timer1.Stop()
                        V_Füllstand = 100
                    End If
                End If
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_R3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_R3.Click
        Select Case Page
            Case 100
                Page = 112
                ' Page 100 stops the timer, so a generator switched on that has not had its first
                ' tick yet gets the timer again.
                If V_Generator = 1 And V_Generator_Sicherung = 0 Then
                    Timer1.Interval = 3000
                    Timer1.Start()
                End If
            Case 112
                Page = 100
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_R4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_R4.Click
        Select Case Page
            Case 100
                Page = 113
            Case 113
                Page = 100
            Case 111
                V_Bel_Rettungskorb = ToggleValue(V_Bel_Rettungskorb)
        End Select
        SetPageIcons(Page)
    End Sub

    Private Sub bn_R5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_R5.Click
        Select Case Page
            Case 100
                Page = 200
            Case 200
                Page = 100
        End Select
        SetPageIcons(Page)
    End Sub

    ''' <summary>
    ''' OK leaves only page 10072. On any other page it just redraws.
    ''' </summary>
    Private Sub bn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_OK.Click
        Select Case Page
            Case 10072
                Page = 100
        End Select
        SetPageIcons(Page)
    End Sub

    ''' <summary>
    ''' What a tick changes depends on the current page. Every tick ends in SetPageIcons, which
    ''' redraws the page with the new values.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Select Case Page
            Case 103
                V_Sprossengleich = ToggleValue(V_Sprossengleich)
            Case 112
                V_Generator_Sicherung = 1
                ' The flag has just been set, so with the generator on the timer stops after this
                ' single tick.
                If V_Generator = 1 And V_Generator_Sicherung = 1 Then Timer1.Stop()
            Case 102
                If V_TCS_Rec = 1 Then
                    ' Fill moves only in steps of 4 from 0 or 100, so it lands exactly on the
                    ' bounds. When recording, 96 becomes 100 and the next tick sees 100 and stops.
                    If V_Füllstand < 100 Then
                        V_Füllstand = V_Füllstand + 4
                    Else
                        Timer1.Stop()
                    End If
                Else
                    If V_Füllstand > 0 Then
                        V_Füllstand = V_Füllstand - 4
                    Else
                        Timer1.Stop()
                    End If
                End If
            Case 104
                If V_Füllstand > 0 Then
                    V_Füllstand = V_Füllstand - 4
                Else
                    Timer1.Stop()
                End If
        End Select
        SetPageIcons(Page)
    End Sub

#End Region

    ''' <summary>
    ''' Draws a fixed picture with no dependence on state. It shows four outlined boxes, each with a
    ''' lime fill anchored at its lower edge (20, 30, 20 and 10 px high), fixed kN labels below
    ''' them, and the vehicle body with a line.
    ''' </summary>
    Private Sub Panel_Abstützinfo_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_Abstützinfo.Paint
        e.Graphics.FillRectangle(Brushes.Lime, 40, 60, 25, 20)
        e.Graphics.FillRectangle(Brushes.Lime, 40, 160, 25, 30)
        e.Graphics.FillRectangle(Brushes.Lime, 210, 60, 25, 20)
        e.Graphics.FillRectangle(Brushes.Lime, 210, 180, 25, 10)

        e.Graphics.DrawRectangle(Pens.Black, 40, 20, 25, 60)
        e.Graphics.DrawRectangle(Pens.Black, 40, 130, 25, 60)
        e.Graphics.DrawRectangle(Pens.Black, 210, 20, 25, 60)
        e.Graphics.DrawRectangle(Pens.Black, 210, 130, 25, 60)

        Dim f As New Font("Courier New", 12, FontStyle.Bold)
        e.Graphics.DrawString("26.8kN", f, Brushes.Black, 20, 85)
        e.Graphics.DrawString("45.6kN", f, Brushes.Black, 20, 200)
        e.Graphics.DrawString("26.8kN", f, Brushes.Black, 190, 85)
        e.Graphics.DrawString("5.4kN", f, Brushes.Black, 190, 200)

        e.Graphics.FillRectangle(Brushes.LightGray, 115, 60, 50, 100)
        e.Graphics.DrawRectangle(Pens.Black, 115, 60, 50, 100)
        e.Graphics.DrawRectangle(Pens.Black, 115, 60, 50, 30)
        e.Graphics.FillEllipse(Brushes.Blue, 125, 70, 7, 7)
        e.Graphics.FillEllipse(Brushes.Blue, 150, 70, 7, 7)

        Dim AbstützArm As Pen = New Pen(Color.Black, 3)
        e.Graphics.DrawLine(AbstützArm, 140, 140, 140, 90)


    End Sub

    ''' <summary>
    ''' Raises the ladder by 1° up to 75°. RefreshMainDisplay then recomputes the reach and
    ''' remaining length before the next move.
    ''' </summary>
    Sub Aufrichten()
        If Aufrichtewinkel < 75 Then Aufrichtewinkel = Aufrichtewinkel + 1
        RefreshMainDisplay()
    End Sub

    Sub Neigen()
        ' Lowering is allowed down to -12°, and only while the difference stays above -40 and
        ' reach remains. Example: with Aufrichtewinkel 10 and Korbarmwinkel 49, 10 - 49 = -39
        ' passes and the angle becomes 9. Then 9 - 49 = -40 sends the display to page 10072.
        If Aufrichtewinkel > -12 And Aufrichtewinkel - Korbarmwinkel > -40 And V_Ausladung_Kann > 0 Then Aufrichtewinkel = Aufrichtewinkel - 1
        If Aufrichtewinkel - Korbarmwinkel <= -40 Then
            Page = 10072
            SetPageIcons(Page)
        Else
            ' Kann comes from the previous paint, so the step that uses up the reach still runs,
            ' and the following call switches to 12000.
            If V_Ausladung_Kann = 0 Then
                Page = 12000
                SetPageIcons(Page)
            Else
                RefreshMainDisplay()
            End If
        End If
    End Sub

    Sub ausfahren()
        ' With both angles at 0, the basket x is 40 + Leiterlänge * 4.5 + 9. At 15.75 m reach
        ' remains, so the ladder grows to 16 m. The refresh then gives x = 121, Ist = 81 / 4.5 =
        ' 18 and Kann = 0, so the next call switches to 12000 without extending.
        If Leiterlänge < LeiterlängeMax And V_Ausladung_Kann > 0 Then Leiterlänge = Leiterlänge + 0.25
        If V_Ausladung_Kann = 0 Then
            Page = 12000
            SetPageIcons(Page)
        Else
            RefreshMainDisplay()
        End If
    End Sub

    Sub einfahren()
        ' 8 m is the same lower limit as the start value set in init.
        If Leiterlänge > 8 Then Leiterlänge = Leiterlänge - 0.25
        RefreshMainDisplay()
    End Sub

    Sub KA_Neigen()
        ' Tilts the arm by 1° up to 75°, only while the difference stays above -40. With
        ' Aufrichtewinkel at 0, 39 becomes 40, and then 0 - 40 = -40 sends the display to page
        ' 10072.
        If Korbarmwinkel < 75 And Aufrichtewinkel - Korbarmwinkel > -40 Then Korbarmwinkel = Korbarmwinkel + 1
        If Aufrichtewinkel - Korbarmwinkel <= -40 Then
            Page = 10072
            SetPageIcons(Page)
        Else
            RefreshMainDisplay()
        End If
    End Sub

    Sub KA_Aufrichten()
        ' The arm returns no further than 0°, where it continues straight along the ladder.
        If Korbarmwinkel > 0 Then Korbarmwinkel = Korbarmwinkel - 1
        RefreshMainDisplay()
    End Sub

    Sub Drehen_rechts()
        ' The turntable turns all the way round, 1° per call, so the angle wraps within 0 to 359°.
        V_Drehwinkel = (V_Drehwinkel + 1) Mod 360
    End Sub

    Sub Drehen_links()
        ' Adding 359 instead of subtracting 1 keeps the result non-negative, because Mod keeps the
        ' sign of its left operand. So 0 becomes 359 and 10 becomes 9.
        V_Drehwinkel = (V_Drehwinkel + 359) Mod 360
    End Sub

    ''' <summary>
    ''' A hidden panel does not paint, yet its paint handler measures the reach that the moves
    ''' test. While a page hides the panel, the handler therefore draws into a throwaway bitmap.
    ''' </summary>
    Private Sub RefreshMainDisplay()
        If Panel_MainDisplay.Visible Then
            Panel_MainDisplay.Refresh()
        Else
            ' The bitmap matches the panel's size, and Using disposes both the bitmap and the
            ' Graphics after the one call.
            Using b As New Bitmap(Panel_MainDisplay.Width, Panel_MainDisplay.Height), g As Graphics = Graphics.FromImage(b)
                Panel_MainDisplay_Paint(Panel_MainDisplay, New PaintEventArgs(g, Panel_MainDisplay.ClientRectangle))
            End Using
        End If
    End Sub

    ''' <summary>
    ''' A Double passed in is converted to Integer, and the angles here only hold whole degrees, so
    ''' nothing is lost. For example 75 gives about 1.309.
    ''' </summary>
    Private Function DegreesToRadians(ByVal angle As Integer) As Double
        DegreesToRadians = angle * Math.PI / 180
    End Function

    ''' <summary>
    ''' Besides drawing, this handler recomputes V_Leiterlänge_Kann and V_Ausladung_Kann. The
    ''' movement routines test those values, so RefreshMainDisplay has to run between two moves.
    ''' Otherwise the limits are checked against the previous position.
    ''' </summary>
    Private Sub Panel_MainDisplay_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel_MainDisplay.Paint

        ' For example a length of 8 gives 22. Clamping keeps the readout at 0 even if the length
        ' were past the maximum.
        V_Leiterlänge_Kann = LeiterlängeMax - Leiterlänge
        If V_Leiterlänge_Kann < 0 Then V_Leiterlänge_Kann = 0

        Dim f As New Font("Courier New", 18, FontStyle.Bold, GraphicsUnit.Pixel)

        Dim Punkt1, Punkt2 As Point
        Dim RotationWinkel As Double
        Dim x, y As Double
        Dim xKorb, yKorb As Integer
        ' The page label appears only on 100 and 200. When the handler draws into the hidden
        ' bitmap on other pages, no label is drawn.
        Select Case Page
            Case 100
                e.Graphics.DrawString("1/2", f, Brushes.Black, 1, 5)
            Case 200
                e.Graphics.DrawString("2/2", f, Brushes.Black, 1, 5)
        End Select
        ' The body is 110 by 150 px at (40, 50). The pie is the quarter of the ellipse centred at
        ' (40, 50) that sweeps from 0° to -90°, covering x 40 to 150 and y 0 to 50 on top of the
        ' body.
        e.Graphics.FillRectangle(Brushes.Green, 40, 50, 110, 150)
        Dim r As New Rectangle(-70, 0, 220, 100)
        e.Graphics.FillPie(Brushes.Green, r, 0, -90)

        'Leiter mit Winkel berechnen
        Punkt1 = New Point(40, 160)

        ' The angle is negated because screen y grows downward, so a positive Aufrichtewinkel
        ' lifts the tip. At 0° and 8 m the tip lands at (76, 160). At 60° the cosine 0.5 and sine
        ' -0.866 give (58, 129).
        RotationWinkel = -1 * DegreesToRadians(Aufrichtewinkel)
        x = Math.Cos(RotationWinkel) * (Leiterlänge * Längenfaktor)
        y = Math.Sin(RotationWinkel) * (Leiterlänge * Längenfaktor)
        Punkt2 = New Point(System.Convert.ToInt32(x) + Punkt1.X, System.Convert.ToInt32(y) + Punkt1.Y)
        Dim p As Pen = New Pen(Color.Black, 3)
        e.Graphics.DrawLine(p, Punkt1, Punkt2)
        Punkt1 = Punkt2

        ' The arm is a fixed 2 m, 9 px, drawn at Aufrichtewinkel - Korbarmwinkel, so a
        ' Korbarmwinkel of 0 continues the ladder's line. With both angles at 0 it runs from (76,
        ' 160) to (85, 160).
        RotationWinkel = -1 * DegreesToRadians(Aufrichtewinkel - Korbarmwinkel)
        x = Math.Cos(RotationWinkel) * (2 * Längenfaktor)
        y = Math.Sin(RotationWinkel) * (2 * Längenfaktor)
        Punkt2 = New Point(System.Convert.ToInt32(x) + Punkt1.X, System.Convert.ToInt32(y) + Punkt1.Y)
        p.Color = Color.Red
        e.Graphics.DrawLine(p, Punkt1, Punkt2)

        ' Reach is measured from this rounded pixel, so V_Ausladung_Ist moves in steps of 1/4.5,
        ' about 0.22 m.
        xKorb = Punkt2.X
        yKorb = Punkt2.Y

        'Korbbesatzung
        V_ZuladungPersonen = 4

        ' Four 15 by 5 cells stack upward, the bottom one with its top-left corner at the arm tip.
        e.Graphics.DrawRectangle(Pens.Black, xKorb, yKorb, 15, 5)
        e.Graphics.DrawRectangle(Pens.Black, xKorb, yKorb - 5, 15, 5)
        e.Graphics.DrawRectangle(Pens.Black, xKorb, yKorb - 10, 15, 5)
        e.Graphics.DrawRectangle(Pens.Black, xKorb, yKorb - 15, 15, 5)

        ' The number of filled cells is 4 minus V_ZuladungPersonen, counted from the bottom: 3
        ' fills one cell and 0 fills all four. With 4, as set just above, no Case matches and all
        ' cells stay outlined.
        Select Case V_ZuladungPersonen
            Case 3
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb, 15, 5)      'liegend
            Case 2
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb, 15, 5)      'liegend
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb - 5, 15, 5)  'stehend
            Case 1
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb, 15, 5)      'liegend
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb - 5, 15, 5)  'stehend
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb - 10, 15, 5) 'Heli
            Case 0
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb, 15, 5)      'liegend
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb - 5, 15, 5)  'stehend
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb - 10, 15, 5) 'Heli
                e.Graphics.FillRectangle(Brushes.Black, xKorb, yKorb - 15, 15, 5) 'CSA
        End Select

        'Ausladung messen
        V_Ausladung_Ist = (xKorb - 40) / Längenfaktor
        ' With both angles at 0 and a length of 8 m, xKorb is 85, so Ist = 45 / 4.5 = 10 m and
        ' Kann = 18 - 10 = 8 m.
        V_Ausladung_Kann = V_Ausladung_Max - V_Ausladung_Ist
        If V_Ausladung_Kann < 0 Then V_Ausladung_Kann = 0


        Dim f1 As New Font("Courier New", 14, FontStyle.Bold, GraphicsUnit.Pixel)
        ' The readout row sits at y 205, just below the body, which ends at y 200.
        e.Graphics.DrawString(Aufrichtewinkel.ToString & "°", f1, Brushes.Black, 35, 205)

        e.Graphics.DrawString(V_ZuladungKG.ToString & " kg", f1, Brushes.Black, 80, 205)

        e.Graphics.DrawString(FormatNumber(V_Ausladung_Kann, 1) & " m", f1, Brushes.Black, 180, 205)

        Dim f2 As New Font("Courier New", 24, FontStyle.Bold, GraphicsUnit.Pixel)
        ' Shows the remaining extension with one decimal, for example 22 as 22.0, with the
        ' separator following the current culture.
        e.Graphics.DrawString(FormatNumber(V_Leiterlänge_Kann, 1), f2, Brushes.Black, 210, 5)
        f.Dispose()
        f1.Dispose()
        f2.Dispose()
        p.Dispose()

    End Sub


    ''' <summary>
    ''' Toggles the Info form's visibility and calls its init on every click, also when hiding it.
    ''' </summary>
    Private Sub tsBn_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBn_Info.Click
        Info.Visible = Not Info.Visible
        Info.init()
    End Sub

    Private Sub tsBn_Steuerung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBn_Steuerung.Click
        Steuerung.Visible = Not Steuerung.Visible
        Steuerung.init()
    End Sub

    ''' <summary>
    ''' Only page 10072 draws text over the empty picture. Page 12000 shows only its stretched
    ''' image.
    ''' </summary>
    Private Sub pb_display_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pb_display.Paint
        Select Case Page
            Case 10072
                Dim Font As New Font("Courier New", 14, FontStyle.Bold)
                e.Graphics.DrawString("Maximale Korbarmneigung", Font, Brushes.Black, 1, 5)
                e.Graphics.DrawString("erreicht !", Font, Brushes.Black, 1, 25)
            Case 12000
        End Select
    End Sub

    ''' <summary>
    ''' On page 10072, JSC(1) has made Rec_JSC2 visible, so its paint adds a yellow field with the
    ''' code.
    ''' </summary>
    Private Sub Rec_JSC2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Rec_JSC2.Paint
        Select Case Page
            Case 10072
                e.Graphics.FillRectangle(Brushes.Yellow, 234, 289, 171, 50)
                Dim Font As New Font("Courier New", 32, FontStyle.Bold)
                e.Graphics.DrawString("E 072", Font, Brushes.Black, 240, 290)
            Case 12000
        End Select
    End Sub


End Class
