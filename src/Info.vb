''' <summary>
''' Displays rich-text help pages in a window docked beside the Main form. show_info picks an
''' embedded RTF resource according to Main.Page, and init places the window just right of Main and
''' stretches it over the rest of Main's screen. Loading the form hides it and runs init.
''' </summary>
Public Class Info
    ''' <summary>
    ''' Page numbers with no Case branch leave the box's current text unchanged.
    ''' </summary>
    Sub show_info()
        Select Case Main.Page
            Case 100
                Me.RTB_info.Rtf = My.Resources.Page_100
            Case 101
                Me.RTB_info.Rtf = My.Resources.Page_101
            Case 102
                Me.RTB_info.Rtf = My.Resources.Page_102
            Case 103
                Me.RTB_info.Rtf = My.Resources.Page_103
            Case 104
                Me.RTB_info.Rtf = My.Resources.Page_104
            Case 110
                Me.RTB_info.Rtf = My.Resources.Page_110
            Case 1110
                Me.RTB_info.Rtf = My.Resources.Page_1110
            Case 111
                Me.RTB_info.Rtf = My.Resources.Page_111
            Case 112
                Me.RTB_info.Rtf = My.Resources.Page_112
            Case 113
                Me.RTB_info.Rtf = My.Resources.Page_113
            Case 200
                Me.RTB_info.Rtf = My.Resources.Page_200
            Case 201
                Me.RTB_info.Rtf = My.Resources.Page_201
            Case 10072
                Me.RTB_info.Rtf = My.Resources.Page_10072
            Case 12000
                Me.RTB_info.Rtf = My.Resources.Page_12000
        End Select
    End Sub
    Sub init()
        Me.Left = Main.Right + 5
        Me.Top = Main.Top - 5
        ' Width and height fill the rest of the working area, with a 10-pixel margin; e.g. working
        ' width 1920 and Main.Right 800 give Left 805 and Width 1105.
        Me.Width = Screen.FromControl(Main).WorkingArea.Width - Me.Left - 10
        Me.Height = Screen.FromControl(Main).WorkingArea.Height - Me.Top - 10
    End Sub
    Private Sub Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Visible = False
        init()
    End Sub
End Class
