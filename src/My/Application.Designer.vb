Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.L32A_Simulator_Korbdisplay.Main
        End Sub
    End Class
End Namespace
