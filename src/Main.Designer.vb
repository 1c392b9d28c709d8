<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ProgressBar = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ProgressBar_Rahmen = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Oval_JSC_R = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Oval_JSC_L = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Rec_JSC2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Rec_JSC1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Rec_Rechte_Iconleiste = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Rec_Linke_Iconleiste = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Rec_inneres_Display = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Rec_Rahmen_aussen = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.bn_L1 = New System.Windows.Forms.Button()
        Me.bn_L2 = New System.Windows.Forms.Button()
        Me.bn_L3 = New System.Windows.Forms.Button()
        Me.bn_L4 = New System.Windows.Forms.Button()
        Me.bn_R4 = New System.Windows.Forms.Button()
        Me.bn_R3 = New System.Windows.Forms.Button()
        Me.bn_R2 = New System.Windows.Forms.Button()
        Me.bn_R1 = New System.Windows.Forms.Button()
        Me.bn_OK = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsBn_Info = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBn_Steuerung = New System.Windows.Forms.ToolStripLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.wb_status = New System.Windows.Forms.WebBrowser()
        Me.Panel_Abstützinfo = New System.Windows.Forms.Panel()
        Me.Panel_MainDisplay = New System.Windows.Forms.Panel()
        Me.pb_display = New System.Windows.Forms.PictureBox()
        Me.pb_JS_R_S = New System.Windows.Forms.PictureBox()
        Me.pb_JS_R_W = New System.Windows.Forms.PictureBox()
        Me.pb_JS_R_O = New System.Windows.Forms.PictureBox()
        Me.pb_JS_R_N = New System.Windows.Forms.PictureBox()
        Me.pb_JS_L_S = New System.Windows.Forms.PictureBox()
        Me.pb_JS_L_W = New System.Windows.Forms.PictureBox()
        Me.pb_JS_L_O = New System.Windows.Forms.PictureBox()
        Me.pb_JS_L_N = New System.Windows.Forms.PictureBox()
        Me.pb_R4 = New System.Windows.Forms.PictureBox()
        Me.pb_R3 = New System.Windows.Forms.PictureBox()
        Me.pb_R2 = New System.Windows.Forms.PictureBox()
        Me.pb_R1 = New System.Windows.Forms.PictureBox()
        Me.pb_R44 = New System.Windows.Forms.PictureBox()
        Me.pb_R33 = New System.Windows.Forms.PictureBox()
        Me.pb_R22 = New System.Windows.Forms.PictureBox()
        Me.pb_R11 = New System.Windows.Forms.PictureBox()
        Me.pb_L44 = New System.Windows.Forms.PictureBox()
        Me.pb_L33 = New System.Windows.Forms.PictureBox()
        Me.pb_L22 = New System.Windows.Forms.PictureBox()
        Me.pb_L11 = New System.Windows.Forms.PictureBox()
        Me.pb_L4 = New System.Windows.Forms.PictureBox()
        Me.pb_L3 = New System.Windows.Forms.PictureBox()
        Me.pb_L2 = New System.Windows.Forms.PictureBox()
        Me.pb_L1 = New System.Windows.Forms.PictureBox()
        Me.bn_right = New System.Windows.Forms.Button()
        Me.bn_left = New System.Windows.Forms.Button()
        Me.bn_up = New System.Windows.Forms.Button()
        Me.bn_down = New System.Windows.Forms.Button()
        Me.bn_R5 = New System.Windows.Forms.Button()
        Me.bn_L5 = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.pb_display, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_R_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_R_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_R_O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_R_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_L_S, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_L_W, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_L_O, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_JS_L_N, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_R11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_L1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.ProgressBar, Me.ProgressBar_Rahmen, Me.Oval_JSC_R, Me.Oval_JSC_L, Me.Rec_JSC2, Me.Rec_JSC1, Me.Rec_Rechte_Iconleiste, Me.Rec_Linke_Iconleiste, Me.Rec_inneres_Display, Me.Rec_Rahmen_aussen})
        Me.ShapeContainer1.Size = New System.Drawing.Size(637, 472)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(284, 51)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(75, 23)
        '
        'ProgressBar_Rahmen
        '
        Me.ProgressBar_Rahmen.Location = New System.Drawing.Point(233, 48)
        Me.ProgressBar_Rahmen.Name = "ProgressBar_Rahmen"
        Me.ProgressBar_Rahmen.Size = New System.Drawing.Size(75, 23)
        '
        'Oval_JSC_R
        '
        Me.Oval_JSC_R.BorderColor = System.Drawing.Color.Blue
        Me.Oval_JSC_R.FillColor = System.Drawing.Color.Blue
        Me.Oval_JSC_R.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Oval_JSC_R.Location = New System.Drawing.Point(426, 306)
        Me.Oval_JSC_R.Name = "Oval_JSC_R"
        Me.Oval_JSC_R.Size = New System.Drawing.Size(15, 15)
        '
        'Oval_JSC_L
        '
        Me.Oval_JSC_L.BorderColor = System.Drawing.Color.Blue
        Me.Oval_JSC_L.FillColor = System.Drawing.Color.Blue
        Me.Oval_JSC_L.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Oval_JSC_L.Location = New System.Drawing.Point(198, 306)
        Me.Oval_JSC_L.Name = "Oval_JSC_L"
        Me.Oval_JSC_L.Size = New System.Drawing.Size(15, 15)
        '
        'Rec_JSC2
        '
        Me.Rec_JSC2.BackColor = System.Drawing.Color.Transparent
        Me.Rec_JSC2.BorderWidth = 3
        Me.Rec_JSC2.Location = New System.Drawing.Point(232, 287)
        Me.Rec_JSC2.Name = "RectangleShape1"
        Me.Rec_JSC2.Size = New System.Drawing.Size(175, 54)
        Me.Rec_JSC2.Visible = False
        '
        'Rec_JSC1
        '
        Me.Rec_JSC1.BorderWidth = 3
        Me.Rec_JSC1.Location = New System.Drawing.Point(179, 287)
        Me.Rec_JSC1.Name = "Rec_JSC1"
        Me.Rec_JSC1.Size = New System.Drawing.Size(281, 54)
        '
        'Rec_Rechte_Iconleiste
        '
        Me.Rec_Rechte_Iconleiste.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.Rec_Rechte_Iconleiste.FillColor = System.Drawing.SystemColors.ControlLight
        Me.Rec_Rechte_Iconleiste.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rec_Rechte_Iconleiste.Location = New System.Drawing.Point(462, 110)
        Me.Rec_Rechte_Iconleiste.Name = "Rec_Rechte_Iconleiste"
        Me.Rec_Rechte_Iconleiste.Size = New System.Drawing.Size(50, 229)
        '
        'Rec_Linke_Iconleiste
        '
        Me.Rec_Linke_Iconleiste.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Rec_Linke_Iconleiste.BorderColor = System.Drawing.SystemColors.ScrollBar
        Me.Rec_Linke_Iconleiste.FillColor = System.Drawing.SystemColors.ControlLight
        Me.Rec_Linke_Iconleiste.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rec_Linke_Iconleiste.Location = New System.Drawing.Point(127, 110)
        Me.Rec_Linke_Iconleiste.Name = "Rec_Linke_Iconleiste"
        Me.Rec_Linke_Iconleiste.Size = New System.Drawing.Size(50, 229)
        '
        'Rec_inneres_Display
        '
        Me.Rec_inneres_Display.BorderWidth = 3
        Me.Rec_inneres_Display.FillColor = System.Drawing.Color.White
        Me.Rec_inneres_Display.FillGradientColor = System.Drawing.Color.White
        Me.Rec_inneres_Display.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rec_inneres_Display.Location = New System.Drawing.Point(125, 108)
        Me.Rec_inneres_Display.Name = "Rec_inneres_Display"
        Me.Rec_inneres_Display.Size = New System.Drawing.Size(388, 233)
        '
        'Rec_Rahmen_aussen
        '
        Me.Rec_Rahmen_aussen.BackColor = System.Drawing.Color.White
        Me.Rec_Rahmen_aussen.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.Rec_Rahmen_aussen.BorderWidth = 5
        Me.Rec_Rahmen_aussen.CornerRadius = 10
        Me.Rec_Rahmen_aussen.FillColor = System.Drawing.Color.Beige
        Me.Rec_Rahmen_aussen.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.Rec_Rahmen_aussen.Location = New System.Drawing.Point(2, 30)
        Me.Rec_Rahmen_aussen.Name = "RectangleShape1"
        Me.Rec_Rahmen_aussen.Size = New System.Drawing.Size(629, 439)
        '
        'bn_L1
        '
        Me.bn_L1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_L1.Location = New System.Drawing.Point(42, 103)
        Me.bn_L1.Name = "bn_L1"
        Me.bn_L1.Size = New System.Drawing.Size(52, 42)
        Me.bn_L1.TabIndex = 1
        Me.bn_L1.UseVisualStyleBackColor = False
        '
        'bn_L2
        '
        Me.bn_L2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_L2.Location = New System.Drawing.Point(42, 171)
        Me.bn_L2.Name = "bn_L2"
        Me.bn_L2.Size = New System.Drawing.Size(52, 42)
        Me.bn_L2.TabIndex = 2
        Me.bn_L2.UseVisualStyleBackColor = False
        '
        'bn_L3
        '
        Me.bn_L3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_L3.Location = New System.Drawing.Point(42, 235)
        Me.bn_L3.Name = "bn_L3"
        Me.bn_L3.Size = New System.Drawing.Size(52, 42)
        Me.bn_L3.TabIndex = 3
        Me.bn_L3.UseVisualStyleBackColor = False
        '
        'bn_L4
        '
        Me.bn_L4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_L4.Location = New System.Drawing.Point(42, 303)
        Me.bn_L4.Name = "bn_L4"
        Me.bn_L4.Size = New System.Drawing.Size(52, 42)
        Me.bn_L4.TabIndex = 4
        Me.bn_L4.UseVisualStyleBackColor = False
        '
        'bn_R4
        '
        Me.bn_R4.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_R4.Location = New System.Drawing.Point(545, 303)
        Me.bn_R4.Name = "bn_R4"
        Me.bn_R4.Size = New System.Drawing.Size(52, 42)
        Me.bn_R4.TabIndex = 9
        Me.bn_R4.UseVisualStyleBackColor = False
        '
        'bn_R3
        '
        Me.bn_R3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_R3.Location = New System.Drawing.Point(545, 235)
        Me.bn_R3.Name = "bn_R3"
        Me.bn_R3.Size = New System.Drawing.Size(52, 42)
        Me.bn_R3.TabIndex = 8
        Me.bn_R3.UseVisualStyleBackColor = False
        '
        'bn_R2
        '
        Me.bn_R2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_R2.Location = New System.Drawing.Point(545, 171)
        Me.bn_R2.Name = "bn_R2"
        Me.bn_R2.Size = New System.Drawing.Size(52, 42)
        Me.bn_R2.TabIndex = 7
        Me.bn_R2.UseVisualStyleBackColor = False
        '
        'bn_R1
        '
        Me.bn_R1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_R1.Location = New System.Drawing.Point(545, 103)
        Me.bn_R1.Name = "bn_R1"
        Me.bn_R1.Size = New System.Drawing.Size(52, 42)
        Me.bn_R1.TabIndex = 6
        Me.bn_R1.UseVisualStyleBackColor = False
        '
        'bn_OK
        '
        Me.bn_OK.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.bn_OK.ForeColor = System.Drawing.Color.White
        Me.bn_OK.Location = New System.Drawing.Point(284, 390)
        Me.bn_OK.Name = "bn_OK"
        Me.bn_OK.Size = New System.Drawing.Size(52, 42)
        Me.bn_OK.TabIndex = 13
        Me.bn_OK.Text = "OK"
        Me.bn_OK.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsBn_Info, Me.ToolStripSeparator1, Me.tsBn_Steuerung})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(637, 25)
        Me.ToolStrip1.TabIndex = 16
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsBn_Info
        '
        Me.tsBn_Info.Name = "tsBn_Info"
        Me.tsBn_Info.Size = New System.Drawing.Size(71, 22)
        Me.tsBn_Info.Text = "Info-Fenster"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsBn_Steuerung
        '
        Me.tsBn_Steuerung.Name = "tsBn_Steuerung"
        Me.tsBn_Steuerung.Size = New System.Drawing.Size(61, 22)
        Me.tsBn_Steuerung.Text = "Steuerung"
        '
        'wb_status
        '
        Me.wb_status.Location = New System.Drawing.Point(392, 48)
        Me.wb_status.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb_status.Name = "wb_status"
        Me.wb_status.ScrollBarsEnabled = False
        Me.wb_status.Size = New System.Drawing.Size(89, 42)
        Me.wb_status.TabIndex = 42
        '
        'Panel_Abstützinfo
        '
        Me.Panel_Abstützinfo.BackColor = System.Drawing.Color.White
        Me.Panel_Abstützinfo.Location = New System.Drawing.Point(18, 48)
        Me.Panel_Abstützinfo.Name = "Panel_Abstützinfo"
        Me.Panel_Abstützinfo.Size = New System.Drawing.Size(85, 42)
        Me.Panel_Abstützinfo.TabIndex = 43
        Me.Panel_Abstützinfo.Visible = False
        '
        'Panel_MainDisplay
        '
        Me.Panel_MainDisplay.BackColor = System.Drawing.Color.White
        Me.Panel_MainDisplay.Location = New System.Drawing.Point(123, 51)
        Me.Panel_MainDisplay.Name = "Panel_MainDisplay"
        Me.Panel_MainDisplay.Size = New System.Drawing.Size(92, 39)
        Me.Panel_MainDisplay.TabIndex = 44
        '
        'pb_display
        '
        Me.pb_display.BackColor = System.Drawing.Color.White
        Me.pb_display.Location = New System.Drawing.Point(232, 78)
        Me.pb_display.Name = "pb_display"
        Me.pb_display.Size = New System.Drawing.Size(139, 40)
        Me.pb_display.TabIndex = 41
        Me.pb_display.TabStop = False
        Me.pb_display.Visible = False
        '
        'pb_JS_R_S
        '
        Me.pb_JS_R_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_R_S.Location = New System.Drawing.Point(426, 322)
        Me.pb_JS_R_S.Name = "pb_JS_R_S"
        Me.pb_JS_R_S.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_R_S.TabIndex = 40
        Me.pb_JS_R_S.TabStop = False
        '
        'pb_JS_R_W
        '
        Me.pb_JS_R_W.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_R_W.Location = New System.Drawing.Point(409, 305)
        Me.pb_JS_R_W.Name = "pb_JS_R_W"
        Me.pb_JS_R_W.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_R_W.TabIndex = 39
        Me.pb_JS_R_W.TabStop = False
        '
        'pb_JS_R_O
        '
        Me.pb_JS_R_O.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_R_O.Location = New System.Drawing.Point(442, 306)
        Me.pb_JS_R_O.Name = "pb_JS_R_O"
        Me.pb_JS_R_O.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_R_O.TabIndex = 38
        Me.pb_JS_R_O.TabStop = False
        '
        'pb_JS_R_N
        '
        Me.pb_JS_R_N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_R_N.Location = New System.Drawing.Point(426, 289)
        Me.pb_JS_R_N.Name = "pb_JS_R_N"
        Me.pb_JS_R_N.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_R_N.TabIndex = 37
        Me.pb_JS_R_N.TabStop = False
        '
        'pb_JS_L_S
        '
        Me.pb_JS_L_S.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_L_S.Location = New System.Drawing.Point(198, 322)
        Me.pb_JS_L_S.Name = "pb_JS_L_S"
        Me.pb_JS_L_S.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_L_S.TabIndex = 36
        Me.pb_JS_L_S.TabStop = False
        '
        'pb_JS_L_W
        '
        Me.pb_JS_L_W.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_L_W.Location = New System.Drawing.Point(181, 305)
        Me.pb_JS_L_W.Name = "pb_JS_L_W"
        Me.pb_JS_L_W.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_L_W.TabIndex = 35
        Me.pb_JS_L_W.TabStop = False
        '
        'pb_JS_L_O
        '
        Me.pb_JS_L_O.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_L_O.Location = New System.Drawing.Point(214, 306)
        Me.pb_JS_L_O.Name = "pb_JS_L_O"
        Me.pb_JS_L_O.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_L_O.TabIndex = 34
        Me.pb_JS_L_O.TabStop = False
        '
        'pb_JS_L_N
        '
        Me.pb_JS_L_N.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_JS_L_N.Location = New System.Drawing.Point(198, 289)
        Me.pb_JS_L_N.Name = "pb_JS_L_N"
        Me.pb_JS_L_N.Size = New System.Drawing.Size(17, 17)
        Me.pb_JS_L_N.TabIndex = 33
        Me.pb_JS_L_N.TabStop = False
        '
        'pb_R4
        '
        Me.pb_R4.BackColor = System.Drawing.Color.Transparent
        Me.pb_R4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R4.Location = New System.Drawing.Point(466, 294)
        Me.pb_R4.Name = "pb_R4"
        Me.pb_R4.Size = New System.Drawing.Size(45, 45)
        Me.pb_R4.TabIndex = 32
        Me.pb_R4.TabStop = False
        Me.pb_R4.Visible = False
        '
        'pb_R3
        '
        Me.pb_R3.BackColor = System.Drawing.Color.Transparent
        Me.pb_R3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R3.Location = New System.Drawing.Point(466, 235)
        Me.pb_R3.Name = "pb_R3"
        Me.pb_R3.Size = New System.Drawing.Size(45, 45)
        Me.pb_R3.TabIndex = 31
        Me.pb_R3.TabStop = False
        Me.pb_R3.Visible = False
        '
        'pb_R2
        '
        Me.pb_R2.BackColor = System.Drawing.Color.Transparent
        Me.pb_R2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R2.Location = New System.Drawing.Point(466, 171)
        Me.pb_R2.Name = "pb_R2"
        Me.pb_R2.Size = New System.Drawing.Size(45, 45)
        Me.pb_R2.TabIndex = 30
        Me.pb_R2.TabStop = False
        Me.pb_R2.Visible = False
        '
        'pb_R1
        '
        Me.pb_R1.BackColor = System.Drawing.Color.Transparent
        Me.pb_R1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R1.Location = New System.Drawing.Point(466, 112)
        Me.pb_R1.Name = "pb_R1"
        Me.pb_R1.Size = New System.Drawing.Size(45, 45)
        Me.pb_R1.TabIndex = 29
        Me.pb_R1.TabStop = False
        Me.pb_R1.Visible = False
        '
        'pb_R44
        '
        Me.pb_R44.BackColor = System.Drawing.Color.Transparent
        Me.pb_R44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R44.Location = New System.Drawing.Point(415, 294)
        Me.pb_R44.Name = "pb_R44"
        Me.pb_R44.Size = New System.Drawing.Size(45, 45)
        Me.pb_R44.TabIndex = 28
        Me.pb_R44.TabStop = False
        Me.pb_R44.Visible = False
        '
        'pb_R33
        '
        Me.pb_R33.BackColor = System.Drawing.Color.Transparent
        Me.pb_R33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R33.Location = New System.Drawing.Point(415, 235)
        Me.pb_R33.Name = "pb_R33"
        Me.pb_R33.Size = New System.Drawing.Size(45, 45)
        Me.pb_R33.TabIndex = 27
        Me.pb_R33.TabStop = False
        Me.pb_R33.Visible = False
        '
        'pb_R22
        '
        Me.pb_R22.BackColor = System.Drawing.Color.Transparent
        Me.pb_R22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R22.Location = New System.Drawing.Point(415, 171)
        Me.pb_R22.Name = "pb_R22"
        Me.pb_R22.Size = New System.Drawing.Size(45, 45)
        Me.pb_R22.TabIndex = 26
        Me.pb_R22.TabStop = False
        Me.pb_R22.Visible = False
        '
        'pb_R11
        '
        Me.pb_R11.BackColor = System.Drawing.Color.Transparent
        Me.pb_R11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_R11.Location = New System.Drawing.Point(415, 112)
        Me.pb_R11.Name = "pb_R11"
        Me.pb_R11.Size = New System.Drawing.Size(45, 45)
        Me.pb_R11.TabIndex = 25
        Me.pb_R11.TabStop = False
        Me.pb_R11.Visible = False
        '
        'pb_L44
        '
        Me.pb_L44.BackColor = System.Drawing.Color.Transparent
        Me.pb_L44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L44.Location = New System.Drawing.Point(180, 294)
        Me.pb_L44.Name = "pb_L44"
        Me.pb_L44.Size = New System.Drawing.Size(45, 45)
        Me.pb_L44.TabIndex = 24
        Me.pb_L44.TabStop = False
        Me.pb_L44.Visible = False
        '
        'pb_L33
        '
        Me.pb_L33.BackColor = System.Drawing.Color.Transparent
        Me.pb_L33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L33.Location = New System.Drawing.Point(180, 235)
        Me.pb_L33.Name = "pb_L33"
        Me.pb_L33.Size = New System.Drawing.Size(45, 45)
        Me.pb_L33.TabIndex = 23
        Me.pb_L33.TabStop = False
        Me.pb_L33.Visible = False
        '
        'pb_L22
        '
        Me.pb_L22.BackColor = System.Drawing.Color.Transparent
        Me.pb_L22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L22.Location = New System.Drawing.Point(180, 171)
        Me.pb_L22.Name = "pb_L22"
        Me.pb_L22.Size = New System.Drawing.Size(45, 45)
        Me.pb_L22.TabIndex = 22
        Me.pb_L22.TabStop = False
        Me.pb_L22.Visible = False
        '
        'pb_L11
        '
        Me.pb_L11.BackColor = System.Drawing.Color.Transparent
        Me.pb_L11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L11.Location = New System.Drawing.Point(180, 112)
        Me.pb_L11.Name = "pb_L11"
        Me.pb_L11.Size = New System.Drawing.Size(45, 45)
        Me.pb_L11.TabIndex = 21
        Me.pb_L11.TabStop = False
        Me.pb_L11.Visible = False
        '
        'pb_L4
        '
        Me.pb_L4.BackColor = System.Drawing.Color.Transparent
        Me.pb_L4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L4.Location = New System.Drawing.Point(129, 294)
        Me.pb_L4.Name = "pb_L4"
        Me.pb_L4.Size = New System.Drawing.Size(45, 45)
        Me.pb_L4.TabIndex = 20
        Me.pb_L4.TabStop = False
        Me.pb_L4.Visible = False
        '
        'pb_L3
        '
        Me.pb_L3.BackColor = System.Drawing.Color.Transparent
        Me.pb_L3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L3.Location = New System.Drawing.Point(129, 235)
        Me.pb_L3.Name = "pb_L3"
        Me.pb_L3.Size = New System.Drawing.Size(45, 45)
        Me.pb_L3.TabIndex = 19
        Me.pb_L3.TabStop = False
        Me.pb_L3.Visible = False
        '
        'pb_L2
        '
        Me.pb_L2.BackColor = System.Drawing.Color.Transparent
        Me.pb_L2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L2.Location = New System.Drawing.Point(129, 171)
        Me.pb_L2.Name = "pb_L2"
        Me.pb_L2.Size = New System.Drawing.Size(45, 45)
        Me.pb_L2.TabIndex = 18
        Me.pb_L2.TabStop = False
        Me.pb_L2.Visible = False
        '
        'pb_L1
        '
        Me.pb_L1.BackColor = System.Drawing.Color.Transparent
        Me.pb_L1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_L1.Location = New System.Drawing.Point(129, 112)
        Me.pb_L1.Name = "pb_L1"
        Me.pb_L1.Size = New System.Drawing.Size(45, 45)
        Me.pb_L1.TabIndex = 17
        Me.pb_L1.TabStop = False
        Me.pb_L1.Visible = False
        '
        'bn_right
        '
        Me.bn_right.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_right.BackgroundImage = Global.L32A_Simulator_Korbdisplay.My.Resources.Resources.bn_right
        Me.bn_right.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bn_right.Location = New System.Drawing.Point(451, 390)
        Me.bn_right.Name = "bn_right"
        Me.bn_right.Size = New System.Drawing.Size(52, 42)
        Me.bn_right.TabIndex = 15
        Me.bn_right.UseVisualStyleBackColor = False
        '
        'bn_left
        '
        Me.bn_left.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_left.BackgroundImage = Global.L32A_Simulator_Korbdisplay.My.Resources.Resources.bn_left
        Me.bn_left.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bn_left.Location = New System.Drawing.Point(371, 390)
        Me.bn_left.Name = "bn_left"
        Me.bn_left.Size = New System.Drawing.Size(52, 42)
        Me.bn_left.TabIndex = 14
        Me.bn_left.UseVisualStyleBackColor = False
        '
        'bn_up
        '
        Me.bn_up.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_up.BackgroundImage = Global.L32A_Simulator_Korbdisplay.My.Resources.Resources.bn_up
        Me.bn_up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bn_up.Location = New System.Drawing.Point(204, 390)
        Me.bn_up.Name = "bn_up"
        Me.bn_up.Size = New System.Drawing.Size(52, 42)
        Me.bn_up.TabIndex = 12
        Me.bn_up.UseVisualStyleBackColor = False
        '
        'bn_down
        '
        Me.bn_down.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_down.BackgroundImage = Global.L32A_Simulator_Korbdisplay.My.Resources.Resources.bn_down
        Me.bn_down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bn_down.Location = New System.Drawing.Point(125, 390)
        Me.bn_down.Name = "bn_down"
        Me.bn_down.Size = New System.Drawing.Size(52, 42)
        Me.bn_down.TabIndex = 11
        Me.bn_down.UseVisualStyleBackColor = False
        '
        'bn_R5
        '
        Me.bn_R5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_R5.BackgroundImage = Global.L32A_Simulator_Korbdisplay.My.Resources.Resources.bn_blaettern2
        Me.bn_R5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bn_R5.Location = New System.Drawing.Point(545, 390)
        Me.bn_R5.Name = "bn_R5"
        Me.bn_R5.Size = New System.Drawing.Size(52, 42)
        Me.bn_R5.TabIndex = 10
        Me.bn_R5.UseVisualStyleBackColor = False
        '
        'bn_L5
        '
        Me.bn_L5.BackColor = System.Drawing.SystemColors.ControlDark
        Me.bn_L5.BackgroundImage = Global.L32A_Simulator_Korbdisplay.My.Resources.Resources.bn_blaettern
        Me.bn_L5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bn_L5.Location = New System.Drawing.Point(42, 390)
        Me.bn_L5.Name = "bn_L5"
        Me.bn_L5.Size = New System.Drawing.Size(52, 42)
        Me.bn_L5.TabIndex = 5
        Me.bn_L5.UseVisualStyleBackColor = False
        '
        'Main
        '
        Me.AcceptButton = Me.bn_OK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(637, 472)
        Me.Controls.Add(Me.Panel_MainDisplay)
        Me.Controls.Add(Me.Panel_Abstützinfo)
        Me.Controls.Add(Me.wb_status)
        Me.Controls.Add(Me.pb_display)
        Me.Controls.Add(Me.pb_JS_R_S)
        Me.Controls.Add(Me.pb_JS_R_W)
        Me.Controls.Add(Me.pb_JS_R_O)
        Me.Controls.Add(Me.pb_JS_R_N)
        Me.Controls.Add(Me.pb_JS_L_S)
        Me.Controls.Add(Me.pb_JS_L_W)
        Me.Controls.Add(Me.pb_JS_L_O)
        Me.Controls.Add(Me.pb_JS_L_N)
        Me.Controls.Add(Me.pb_R4)
        Me.Controls.Add(Me.pb_R3)
        Me.Controls.Add(Me.pb_R2)
        Me.Controls.Add(Me.pb_R1)
        Me.Controls.Add(Me.pb_R44)
        Me.Controls.Add(Me.pb_R33)
        Me.Controls.Add(Me.pb_R22)
        Me.Controls.Add(Me.pb_R11)
        Me.Controls.Add(Me.pb_L44)
        Me.Controls.Add(Me.pb_L33)
        Me.Controls.Add(Me.pb_L22)
        Me.Controls.Add(Me.pb_L11)
        Me.Controls.Add(Me.pb_L4)
        Me.Controls.Add(Me.pb_L3)
        Me.Controls.Add(Me.pb_L2)
        Me.Controls.Add(Me.pb_L1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.bn_right)
        Me.Controls.Add(Me.bn_left)
        Me.Controls.Add(Me.bn_OK)
        Me.Controls.Add(Me.bn_up)
        Me.Controls.Add(Me.bn_down)
        Me.Controls.Add(Me.bn_R5)
        Me.Controls.Add(Me.bn_R4)
        Me.Controls.Add(Me.bn_R3)
        Me.Controls.Add(Me.bn_R2)
        Me.Controls.Add(Me.bn_R1)
        Me.Controls.Add(Me.bn_L5)
        Me.Controls.Add(Me.bn_L4)
        Me.Controls.Add(Me.bn_L3)
        Me.Controls.Add(Me.bn_L2)
        Me.Controls.Add(Me.bn_L1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FF Aldalix Korbdisplay Simulator"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.pb_display, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_R_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_R_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_R_O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_R_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_L_S, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_L_W, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_L_O, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_JS_L_N, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_R11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_L1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Rec_Rahmen_aussen As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Rec_inneres_Display As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Rec_Rechte_Iconleiste As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Rec_Linke_Iconleiste As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents bn_L1 As System.Windows.Forms.Button
    Friend WithEvents bn_L2 As System.Windows.Forms.Button
    Friend WithEvents bn_L3 As System.Windows.Forms.Button
    Friend WithEvents bn_L4 As System.Windows.Forms.Button
    Friend WithEvents bn_L5 As System.Windows.Forms.Button
    Friend WithEvents bn_R5 As System.Windows.Forms.Button
    Friend WithEvents bn_R4 As System.Windows.Forms.Button
    Friend WithEvents bn_R3 As System.Windows.Forms.Button
    Friend WithEvents bn_R2 As System.Windows.Forms.Button
    Friend WithEvents bn_R1 As System.Windows.Forms.Button
    Friend WithEvents bn_down As System.Windows.Forms.Button
    Friend WithEvents bn_up As System.Windows.Forms.Button
    Friend WithEvents bn_OK As System.Windows.Forms.Button
    Friend WithEvents bn_left As System.Windows.Forms.Button
    Friend WithEvents bn_right As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents pb_L1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L44 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L33 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L22 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_L11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R1 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R44 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R33 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R22 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_R11 As System.Windows.Forms.PictureBox
    Friend WithEvents Rec_JSC1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Rec_JSC2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Oval_JSC_L As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Oval_JSC_R As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents pb_JS_L_N As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_L_O As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_L_W As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_L_S As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_R_S As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_R_W As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_R_O As System.Windows.Forms.PictureBox
    Friend WithEvents pb_JS_R_N As System.Windows.Forms.PictureBox
    Friend WithEvents pb_display As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ProgressBar_Rahmen As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ProgressBar As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents wb_status As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel_Abstützinfo As System.Windows.Forms.Panel
    Friend WithEvents Panel_MainDisplay As System.Windows.Forms.Panel
    Friend WithEvents tsBn_Info As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsBn_Steuerung As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
