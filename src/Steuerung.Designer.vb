<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Steuerung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pb_Ausfahren = New System.Windows.Forms.PictureBox()
        Me.pb_KA_Aufrichten = New System.Windows.Forms.PictureBox()
        Me.pb_Einfahren = New System.Windows.Forms.PictureBox()
        Me.pb_KA_Neigen = New System.Windows.Forms.PictureBox()
        Me.pb_Drehen_rechts = New System.Windows.Forms.PictureBox()
        Me.pb_Aufrichten = New System.Windows.Forms.PictureBox()
        Me.pb_Drehen_links = New System.Windows.Forms.PictureBox()
        Me.pb_Neigen = New System.Windows.Forms.PictureBox()
        Me.Timer_Aufrichten = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Neigen = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_AusFahren = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Einfahren = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_KA_Aufrichten = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_KA_Neigen = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Drehen_rechts = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Drehen_links = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pb_Ausfahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_KA_Aufrichten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Einfahren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_KA_Neigen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Drehen_rechts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Aufrichten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Drehen_links, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_Neigen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_Ausfahren
        '
        Me.pb_Ausfahren.BackgroundImage = My.Resources.Resources.Icon_Ausfahren
        Me.pb_Ausfahren.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Ausfahren.Location = New System.Drawing.Point(82, 7)
        Me.pb_Ausfahren.Name = "pb_Ausfahren"
        Me.pb_Ausfahren.Size = New System.Drawing.Size(40, 40)
        Me.pb_Ausfahren.TabIndex = 0
        Me.pb_Ausfahren.TabStop = False
        '
        'pb_KA_Aufrichten
        '
        Me.pb_KA_Aufrichten.BackgroundImage = My.Resources.Resources.Icon_KA_Aufrichten
        Me.pb_KA_Aufrichten.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_KA_Aufrichten.Location = New System.Drawing.Point(45, 47)
        Me.pb_KA_Aufrichten.Name = "pb_KA_Aufrichten"
        Me.pb_KA_Aufrichten.Size = New System.Drawing.Size(40, 40)
        Me.pb_KA_Aufrichten.TabIndex = 1
        Me.pb_KA_Aufrichten.TabStop = False
        '
        'pb_Einfahren
        '
        Me.pb_Einfahren.BackgroundImage = My.Resources.Resources.Icon_Einfahren
        Me.pb_Einfahren.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Einfahren.Location = New System.Drawing.Point(82, 84)
        Me.pb_Einfahren.Name = "pb_Einfahren"
        Me.pb_Einfahren.Size = New System.Drawing.Size(40, 40)
        Me.pb_Einfahren.TabIndex = 2
        Me.pb_Einfahren.TabStop = False
        '
        'pb_KA_Neigen
        '
        Me.pb_KA_Neigen.BackgroundImage = My.Resources.Resources.Icon_KA_Neigen
        Me.pb_KA_Neigen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_KA_Neigen.Location = New System.Drawing.Point(121, 47)
        Me.pb_KA_Neigen.Name = "pb_KA_Neigen"
        Me.pb_KA_Neigen.Size = New System.Drawing.Size(40, 40)
        Me.pb_KA_Neigen.TabIndex = 3
        Me.pb_KA_Neigen.TabStop = False
        '
        'pb_Drehen_rechts
        '
        Me.pb_Drehen_rechts.BackgroundImage = My.Resources.Resources.Icon_Drehen_Rechts
        Me.pb_Drehen_rechts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Drehen_rechts.Location = New System.Drawing.Point(416, 47)
        Me.pb_Drehen_rechts.Name = "pb_Drehen_rechts"
        Me.pb_Drehen_rechts.Size = New System.Drawing.Size(40, 40)
        Me.pb_Drehen_rechts.TabIndex = 7
        Me.pb_Drehen_rechts.TabStop = False
        '
        'pb_Aufrichten
        '
        Me.pb_Aufrichten.BackgroundImage = My.Resources.Resources.Icon_Aufrichten
        Me.pb_Aufrichten.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Aufrichten.Location = New System.Drawing.Point(376, 86)
        Me.pb_Aufrichten.Name = "pb_Aufrichten"
        Me.pb_Aufrichten.Size = New System.Drawing.Size(40, 40)
        Me.pb_Aufrichten.TabIndex = 6
        Me.pb_Aufrichten.TabStop = False
        '
        'pb_Drehen_links
        '
        Me.pb_Drehen_links.BackgroundImage = My.Resources.Resources.Icon_Drehen_Links
        Me.pb_Drehen_links.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Drehen_links.Location = New System.Drawing.Point(337, 47)
        Me.pb_Drehen_links.Name = "pb_Drehen_links"
        Me.pb_Drehen_links.Size = New System.Drawing.Size(40, 40)
        Me.pb_Drehen_links.TabIndex = 5
        Me.pb_Drehen_links.TabStop = False
        '
        'pb_Neigen
        '
        Me.pb_Neigen.BackgroundImage = My.Resources.Resources.Icon_Neigen
        Me.pb_Neigen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_Neigen.Location = New System.Drawing.Point(376, 8)
        Me.pb_Neigen.Name = "pb_Neigen"
        Me.pb_Neigen.Size = New System.Drawing.Size(40, 40)
        Me.pb_Neigen.TabIndex = 4
        Me.pb_Neigen.TabStop = False
        '
        'Steuerung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(488, 133)
        Me.Controls.Add(Me.pb_Drehen_rechts)
        Me.Controls.Add(Me.pb_Aufrichten)
        Me.Controls.Add(Me.pb_Drehen_links)
        Me.Controls.Add(Me.pb_Neigen)
        Me.Controls.Add(Me.pb_KA_Neigen)
        Me.Controls.Add(Me.pb_Einfahren)
        Me.Controls.Add(Me.pb_KA_Aufrichten)
        Me.Controls.Add(Me.pb_Ausfahren)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Location = New System.Drawing.Point(10, 400)
        Me.Name = "Steuerung"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Steuerung"
        CType(Me.pb_Ausfahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_KA_Aufrichten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Einfahren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_KA_Neigen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Drehen_rechts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Aufrichten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Drehen_links, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_Neigen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb_Ausfahren As System.Windows.Forms.PictureBox
    Friend WithEvents pb_KA_Aufrichten As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Einfahren As System.Windows.Forms.PictureBox
    Friend WithEvents pb_KA_Neigen As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Drehen_rechts As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Aufrichten As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Drehen_links As System.Windows.Forms.PictureBox
    Friend WithEvents pb_Neigen As System.Windows.Forms.PictureBox
    Friend WithEvents Timer_Aufrichten As System.Windows.Forms.Timer
    Friend WithEvents Timer_Neigen As System.Windows.Forms.Timer
    Friend WithEvents Timer_AusFahren As System.Windows.Forms.Timer
    Friend WithEvents Timer_Einfahren As System.Windows.Forms.Timer
    Friend WithEvents Timer_KA_Aufrichten As System.Windows.Forms.Timer
    Friend WithEvents Timer_KA_Neigen As System.Windows.Forms.Timer
    Friend WithEvents Timer_Drehen_rechts As System.Windows.Forms.Timer
    Friend WithEvents Timer_Drehen_links As System.Windows.Forms.Timer
End Class
