Partial Class Form1
    'VAROVÁNÍ: Následující kód je vyžadován Návrhářem formulářů systému Windows
    'Může být upraveno pomocí Návrháře formulářů systému Windows.  
    'Neupravovat pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'chbCisla
        '
        Me.chbCisla.Size = New System.Drawing.Size(49, 20)
        Me.chbCisla.TabIndex = 19
        Me.chbCisla.TabStop = False
        Me.chbCisla.Text = "Čísla"
        Me.chbCisla.Values.Text = "Čísla"
        '
        'chbSpecVelPis
        '
        Me.chbSpecVelPis.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbSpecVelPis.Location = New System.Drawing.Point(12, 101)
        Me.chbSpecVelPis.Name = "chbSpecVelPis"
        Me.chbSpecVelPis.Size = New System.Drawing.Size(152, 20)
        Me.chbSpecVelPis.TabIndex = 22
        Me.chbSpecVelPis.TabStop = False
        Me.chbSpecVelPis.Text = "Speciální velká písmena"
        Me.chbSpecVelPis.Values.Text = "Speciální velká písmena"
        '
        'KryptonGroup8
        '
        Me.KryptonGroup8.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup8.Name = "KryptonGroup8"
        '
        'KryptonGroup8.Panel
        '
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton15)
        Me.KryptonGroup8.Panel.Controls.Add(Me.lblPbClose)
        Me.KryptonGroup8.Panel.Controls.Add(Me.lblPbPassword)
        Me.KryptonGroup8.Panel.Controls.Add(Me.lblPbUsername)
        Me.KryptonGroup8.Panel.Controls.Add(Me.pbExit)
        Me.KryptonGroup8.Panel.Controls.Add(Me.pbHeslo)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel34)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonGroup8.Panel.Controls.Add(Me.pbJméno)
        Me.KryptonGroup8.Panel.Controls.Add(Me.chbMaskovatNašeptávání)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonHeader11)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonGroup8.Size = New System.Drawing.Size(475, 198)
        Me.KryptonGroup8.TabIndex = 5
        '
        'KryptonButton15
        '
        Me.KryptonButton15.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton15.Location = New System.Drawing.Point(373, 83)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton15.TabIndex = 31
        Me.KryptonButton15.TabStop = False
        Me.KryptonButton15.Values.Text = "Uložit"
        Me.KryptonButton15.Visible = False
        '
        'lblPbClose
        '
        Me.lblPbClose.Location = New System.Drawing.Point(446, 166)
        Me.lblPbClose.Name = "lblPbClose"
        Me.lblPbClose.Size = New System.Drawing.Size(17, 20)
        Me.lblPbClose.TabIndex = 29
        Me.lblPbClose.Values.Text = "0"
        '
        'lblPbPassword
        '
        Me.lblPbPassword.Location = New System.Drawing.Point(446, 140)
        Me.lblPbPassword.Name = "lblPbPassword"
        Me.lblPbPassword.Size = New System.Drawing.Size(17, 20)
        Me.lblPbPassword.TabIndex = 28
        Me.lblPbPassword.Values.Text = "0"
        '
        'lblPbUsername
        '
        Me.lblPbUsername.Location = New System.Drawing.Point(446, 114)
        Me.lblPbUsername.Name = "lblPbUsername"
        Me.lblPbUsername.Size = New System.Drawing.Size(17, 20)
        Me.lblPbUsername.TabIndex = 27
        Me.lblPbUsername.Values.Text = "0"
        '
        'pbExit
        '
        Me.pbExit.BackStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pbExit.DrawBackground = True
        Me.pbExit.Location = New System.Drawing.Point(282, 166)
        Me.pbExit.Maximum = 30
        Me.pbExit.Minimum = 3
        Me.pbExit.Name = "pbExit"
        Me.pbExit.Size = New System.Drawing.Size(158, 20)
        Me.pbExit.TabIndex = 26
        Me.pbExit.TabStop = False
        Me.pbExit.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.pbExit.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.pbExit.Value = 3
        '
        'pbHeslo
        '
        Me.pbHeslo.BackStyle = CType(19, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pbHeslo.DrawBackground = True
        Me.pbHeslo.Location = New System.Drawing.Point(282, 140)
        Me.pbHeslo.Maximum = 25
        Me.pbHeslo.Minimum = 2
        Me.pbHeslo.Name = "pbHeslo"
        Me.pbHeslo.Size = New System.Drawing.Size(158, 20)
        Me.pbHeslo.TabIndex = 25
        Me.pbHeslo.TabStop = False
        Me.pbHeslo.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.pbHeslo.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.pbHeslo.Value = 2
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(143, 166)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(121, 20)
        Me.KryptonLabel31.TabIndex = 24
        Me.KryptonLabel31.Values.Text = "Ukončit našeptávání"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(143, 140)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel34.TabIndex = 23
        Me.KryptonLabel34.Values.Text = "Heslo"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(143, 114)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel35.TabIndex = 22
        Me.KryptonLabel35.Values.Text = "Uživatelské jméno"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(12, 114)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel38.TabIndex = 21
        Me.KryptonLabel38.Values.Text = "Vlastní načasování"
        '
        'pbJméno
        '
        Me.pbJméno.BackStyle = CType(20, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pbJméno.DrawBackground = True
        Me.pbJméno.Location = New System.Drawing.Point(282, 114)
        Me.pbJméno.Maximum = 20
        Me.pbJméno.Minimum = 1
        Me.pbJméno.Name = "pbJméno"
        Me.pbJméno.Size = New System.Drawing.Size(158, 20)
        Me.pbJméno.TabIndex = 19
        Me.pbJméno.TabStop = False
        Me.pbJméno.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.pbJméno.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.pbJméno.Value = 1
        '
        'chbMaskovatNašeptávání
        '
        Me.chbMaskovatNašeptávání.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbMaskovatNašeptávání.Location = New System.Drawing.Point(282, 88)
        Me.chbMaskovatNašeptávání.Name = "chbMaskovatNašeptávání"
        Me.chbMaskovatNašeptávání.Size = New System.Drawing.Size(70, 20)
        Me.chbMaskovatNašeptávání.TabIndex = 20
        Me.chbMaskovatNašeptávání.TabStop = False
        Me.chbMaskovatNašeptávání.Text = "Zapnuto"
        Me.chbMaskovatNašeptávání.Values.Text = "Zapnuto"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(12, 88)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(164, 20)
        Me.KryptonLabel39.TabIndex = 18
        Me.KryptonLabel39.Values.Text = "Maskovat přihlašovací údaje"
        '
        'KryptonHeader11
        '
        Me.KryptonHeader11.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader11.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader11.Name = "KryptonHeader11"
        Me.KryptonHeader11.Size = New System.Drawing.Size(473, 30)
        Me.KryptonHeader11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader11.TabIndex = 0
        Me.KryptonHeader11.Values.Description = ""
        Me.KryptonHeader11.Values.Heading = "Našeptávání"
        Me.KryptonHeader11.Values.Image = Nothing
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.AutoSize = False
        Me.KryptonLabel40.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic)
        Me.KryptonLabel40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel40.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel40.Location = New System.Drawing.Point(12, 37)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(451, 59)
        Me.KryptonLabel40.Text = "Po spuštění našeptávání je otevřena zadaná adresa, poté dojde k připravení jména a" & _
    " poté i hesla do schránky. Tyto údaje jednoduše vložíte do přihlašovacího  formul" & _
    "áře."
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.KryptonGroup14)
        Me.XtraTabPage5.Controls.Add(Me.KryptonGroup13)
        Me.XtraTabPage5.Controls.Add(Me.KryptonGroup12)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.PageEnabled = False
        Me.XtraTabPage5.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage5.Text = "Zabezpečení"
        '
        'KryptonGroup14
        '
        Me.KryptonGroup14.Location = New System.Drawing.Point(430, 205)
        Me.KryptonGroup14.Name = "KryptonGroup14"
        '
        'KryptonGroup14.Panel
        '
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel53)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel66)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonBorderEdge4)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton34)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton33)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonBorderEdge9)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton32)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton31)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonRadioButton2)
        Me.KryptonGroup14.Panel.Controls.Add(Me.rbVýchozí)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel51)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel52)
        Me.KryptonGroup14.Panel.Controls.Add(Me.lblAktualPath)
        Me.KryptonGroup14.Panel.Controls.Add(Me.tbNewPath)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonHeader18)
        Me.KryptonGroup14.Size = New System.Drawing.Size(440, 218)
        Me.KryptonGroup14.TabIndex = 15
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.AutoSize = False
        Me.KryptonLabel53.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KryptonLabel53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel53.Location = New System.Drawing.Point(39, 155)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(269, 53)
        Me.KryptonLabel53.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        Me.KryptonLabel53.Visible = False
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel66.Location = New System.Drawing.Point(11, 173)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLabel66.TabIndex = 48
        Me.KryptonLabel66.Values.Image = Global.Gold_PassCage.My.Resources.Resources._16_error
        Me.KryptonLabel66.Values.Text = ""
        Me.KryptonLabel66.Visible = False
        '
        'KryptonBorderEdge4
        '
        Me.KryptonBorderEdge4.AutoSize = False
        Me.KryptonBorderEdge4.Location = New System.Drawing.Point(314, 182)
        Me.KryptonBorderEdge4.Name = "KryptonBorderEdge4"
        Me.KryptonBorderEdge4.Size = New System.Drawing.Size(113, 1)
        Me.KryptonBorderEdge4.Text = "KryptonBorderEdge4"
        '
        'KryptonButton34
        '
        Me.KryptonButton34.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton34.Location = New System.Drawing.Point(314, 183)
        Me.KryptonButton34.Name = "KryptonButton34"
        Me.KryptonButton34.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton34.StateCommon.Border.DrawBorders = CType(CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton34.TabIndex = 46
        Me.KryptonButton34.TabStop = False
        Me.KryptonButton34.Values.Text = "Napojit"
        Me.KryptonButton34.Visible = False
        '
        'KryptonButton33
        '
        Me.KryptonButton33.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton33.Location = New System.Drawing.Point(314, 157)
        Me.KryptonButton33.Name = "KryptonButton33"
        Me.KryptonButton33.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton33.StateCommon.Border.DrawBorders = CType(CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton33.TabIndex = 45
        Me.KryptonButton33.TabStop = False
        Me.KryptonButton33.Values.Text = "Nahradit"
        Me.KryptonButton33.Visible = False
        '
        'KryptonBorderEdge9
        '
        Me.KryptonBorderEdge9.AutoSize = False
        Me.KryptonBorderEdge9.Location = New System.Drawing.Point(11, 148)
        Me.KryptonBorderEdge9.Name = "KryptonBorderEdge9"
        Me.KryptonBorderEdge9.Size = New System.Drawing.Size(416, 1)
        Me.KryptonBorderEdge9.Text = "KryptonBorderEdge9"
        '
        'KryptonButton32
        '
        Me.KryptonButton32.Location = New System.Drawing.Point(314, 115)
        Me.KryptonButton32.Name = "KryptonButton32"
        Me.KryptonButton32.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton32.TabIndex = 41
        Me.KryptonButton32.TabStop = False
        Me.KryptonButton32.Values.Text = "Uložit"
        '
        'KryptonButton31
        '
        Me.KryptonButton31.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton31.Enabled = False
        Me.KryptonButton31.Location = New System.Drawing.Point(372, 87)
        Me.KryptonButton31.Name = "KryptonButton31"
        Me.KryptonButton31.Size = New System.Drawing.Size(55, 25)
        Me.KryptonButton31.TabIndex = 40
        Me.KryptonButton31.TabStop = False
        Me.KryptonButton31.Values.Text = "Vybrat"
        '
        'KryptonRadioButton2
        '
        Me.KryptonRadioButton2.Location = New System.Drawing.Point(120, 89)
        Me.KryptonRadioButton2.Name = "KryptonRadioButton2"
        Me.KryptonRadioButton2.Size = New System.Drawing.Size(59, 20)
        Me.KryptonRadioButton2.TabIndex = 39
        Me.KryptonRadioButton2.TabStop = False
        Me.KryptonRadioButton2.Values.Text = "Vlastní"
        '
        'rbVýchozí
        '
        Me.rbVýchozí.Location = New System.Drawing.Point(120, 63)
        Me.rbVýchozí.Name = "rbVýchozí"
        Me.rbVýchozí.Size = New System.Drawing.Size(65, 20)
        Me.rbVýchozí.TabIndex = 38
        Me.rbVýchozí.TabStop = False
        Me.rbVýchozí.Values.Text = "Výchozí"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(11, 64)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel51.TabIndex = 37
        Me.KryptonLabel51.Values.Text = "Nové umístění"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(11, 38)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel52.TabIndex = 36
        Me.KryptonLabel52.Values.Text = "Aktuální umístění"
        '
        'lblAktualPath
        '
        Me.lblAktualPath.AutoSize = False
        Me.lblAktualPath.Location = New System.Drawing.Point(120, 37)
        Me.lblAktualPath.Name = "lblAktualPath"
        Me.lblAktualPath.Size = New System.Drawing.Size(307, 20)
        Me.lblAktualPath.StateNormal.ShortText.Trim = ComponentFactory.Krypton.Toolkit.PaletteTextTrim.EllipsisWord
        Me.lblAktualPath.TabIndex = 35
        Me.lblAktualPath.Values.Text = "..."
        '
        'tbNewPath
        '
        Me.tbNewPath.Location = New System.Drawing.Point(183, 89)
        Me.tbNewPath.Name = "tbNewPath"
        Me.tbNewPath.ReadOnly = True
        Me.tbNewPath.Size = New System.Drawing.Size(183, 20)
        Me.tbNewPath.TabIndex = 34
        Me.tbNewPath.TabStop = False
        '
        'KryptonHeader18
        '
        Me.KryptonHeader18.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader18.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader18.Name = "KryptonHeader18"
        Me.KryptonHeader18.Size = New System.Drawing.Size(438, 30)
        Me.KryptonHeader18.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader18.TabIndex = 0
        Me.KryptonHeader18.Values.Description = ""
        Me.KryptonHeader18.Values.Heading = "Umístění datových souborů"
        Me.KryptonHeader18.Values.Image = Nothing
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.Location = New System.Drawing.Point(429, 11)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        '
        'KryptonGroup13.Panel
        '
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton29)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton30)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonHeader17)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel49)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel50)
        Me.KryptonGroup13.Size = New System.Drawing.Size(440, 188)
        Me.KryptonGroup13.TabIndex = 14
        '
        'KryptonButton29
        '
        Me.KryptonButton29.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton29.Location = New System.Drawing.Point(315, 151)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton29.TabIndex = 1
        Me.KryptonButton29.TabStop = False
        Me.KryptonButton29.Values.Text = "Importovat"
        '
        'KryptonButton30
        '
        Me.KryptonButton30.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton30.Location = New System.Drawing.Point(315, 94)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(113, 25)
        Me.KryptonButton30.TabIndex = 2
        Me.KryptonButton30.TabStop = False
        Me.KryptonButton30.Values.Text = "Exportovat"
        '
        'KryptonHeader17
        '
        Me.KryptonHeader17.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader17.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader17.Name = "KryptonHeader17"
        Me.KryptonHeader17.Size = New System.Drawing.Size(438, 30)
        Me.KryptonHeader17.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader17.TabIndex = 0
        Me.KryptonHeader17.Values.Description = ""
        Me.KryptonHeader17.Values.Heading = "Export a import souboru hesel"
        Me.KryptonHeader17.Values.Image = Nothing
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.AutoSize = False
        Me.KryptonLabel49.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KryptonLabel49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel49.Location = New System.Drawing.Point(11, 38)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(417, 80)
        Me.KryptonLabel49.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.AutoSize = False
        Me.KryptonLabel50.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.KryptonLabel50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel50.Location = New System.Drawing.Point(11, 122)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(417, 54)
        Me.KryptonLabel50.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        '
        'KryptonGroup12.Panel
        '
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonBorderEdge11)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton27)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton28)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonBorderEdge5)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton10)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton40)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLinkLabel4)
        Me.KryptonGroup12.Panel.Controls.Add(Me.lblMnohoZáloh)
        Me.KryptonGroup12.Panel.Controls.Add(Me.chbAutoBackUp)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonHeader16)
        Me.KryptonGroup12.Panel.Controls.Add(Me.lbListZáloh)
        Me.KryptonGroup12.Size = New System.Drawing.Size(412, 412)
        Me.KryptonGroup12.TabIndex = 13
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.AutoSize = False
        Me.KryptonLabel47.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic)
        Me.KryptonLabel47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel47.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel47.Location = New System.Drawing.Point(43, 38)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(356, 35)
        Me.KryptonLabel47.Text = "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-"
        '
        'KryptonBorderEdge11
        '
        Me.KryptonBorderEdge11.AutoSize = False
        Me.KryptonBorderEdge11.Location = New System.Drawing.Point(251, 353)
        Me.KryptonBorderEdge11.Name = "KryptonBorderEdge11"
        Me.KryptonBorderEdge11.Size = New System.Drawing.Size(148, 1)
        Me.KryptonBorderEdge11.Text = "KryptonBorderEdge11"
        '
        'KryptonButton27
        '
        Me.KryptonButton27.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton27.Location = New System.Drawing.Point(251, 354)
        Me.KryptonButton27.Name = "KryptonButton27"
        Me.KryptonButton27.Size = New System.Drawing.Size(148, 25)
        Me.KryptonButton27.StateCommon.Border.DrawBorders = CType(CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton27.TabIndex = 52
        Me.KryptonButton27.TabStop = False
        Me.KryptonButton27.Values.Text = "Otevřít složku záloh"
        '
        'KryptonButton28
        '
        Me.KryptonButton28.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton28.Location = New System.Drawing.Point(251, 328)
        Me.KryptonButton28.Name = "KryptonButton28"
        Me.KryptonButton28.Size = New System.Drawing.Size(148, 25)
        Me.KryptonButton28.StateCommon.Border.DrawBorders = CType(CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton28.TabIndex = 51
        Me.KryptonButton28.TabStop = False
        Me.KryptonButton28.Values.Text = "Odstranit zálohu"
        '
        'KryptonBorderEdge5
        '
        Me.KryptonBorderEdge5.AutoSize = False
        Me.KryptonBorderEdge5.Location = New System.Drawing.Point(251, 105)
        Me.KryptonBorderEdge5.Name = "KryptonBorderEdge5"
        Me.KryptonBorderEdge5.Size = New System.Drawing.Size(148, 1)
        Me.KryptonBorderEdge5.Text = "KryptonBorderEdge5"
        '
        'KryptonButton10
        '
        Me.KryptonButton10.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton10.Location = New System.Drawing.Point(251, 106)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(148, 25)
        Me.KryptonButton10.StateCommon.Border.DrawBorders = CType(CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton10.TabIndex = 49
        Me.KryptonButton10.TabStop = False
        Me.KryptonButton10.Values.Text = "Obnovit zálohu"
        '
        'KryptonButton40
        '
        Me.KryptonButton40.Location = New System.Drawing.Point(251, 80)
        Me.KryptonButton40.Name = "KryptonButton40"
        Me.KryptonButton40.Size = New System.Drawing.Size(148, 25)
        Me.KryptonButton40.StateCommon.Border.DrawBorders = CType(CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton40.TabIndex = 48
        Me.KryptonButton40.TabStop = False
        Me.KryptonButton40.Values.Text = "Vytvořit zálohu nyní"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel48.Location = New System.Drawing.Point(12, 47)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLabel48.TabIndex = 37
        Me.KryptonLabel48.Values.Image = Global.Gold_PassCage.My.Resources.Resources._16_warring
        Me.KryptonLabel48.Values.Text = ""
        '
        'KryptonLinkLabel4
        '
        Me.KryptonLinkLabel4.Location = New System.Drawing.Point(12, 385)
        Me.KryptonLinkLabel4.Name = "KryptonLinkLabel4"
        Me.KryptonLinkLabel4.Size = New System.Drawing.Size(22, 18)
        Me.KryptonLinkLabel4.TabIndex = 35
        Me.KryptonLinkLabel4.TabStop = False
        Me.KryptonLinkLabel4.Values.Image = Global.Gold_PassCage.My.Resources.Resources._16_info
        Me.KryptonLinkLabel4.Values.Text = ""
        '
        'lblMnohoZáloh
        '
        Me.lblMnohoZáloh.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.lblMnohoZáloh.Location = New System.Drawing.Point(251, 302)
        Me.lblMnohoZáloh.Name = "lblMnohoZáloh"
        Me.lblMnohoZáloh.Size = New System.Drawing.Size(148, 20)
        Me.lblMnohoZáloh.TabIndex = 10
        Me.lblMnohoZáloh.Values.Image = Global.Gold_PassCage.My.Resources.Resources._16_warring
        Me.lblMnohoZáloh.Values.Text = "Odstraňte staré zálohy"
        Me.lblMnohoZáloh.Visible = False
        '
        'chbAutoBackUp
        '
        Me.chbAutoBackUp.Checked = True
        Me.chbAutoBackUp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbAutoBackUp.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbAutoBackUp.Location = New System.Drawing.Point(43, 385)
        Me.chbAutoBackUp.Name = "chbAutoBackUp"
        Me.chbAutoBackUp.Size = New System.Drawing.Size(202, 20)
        Me.chbAutoBackUp.TabIndex = 11
        Me.chbAutoBackUp.Text = "Zapnout automatické zálohování"
        Me.chbAutoBackUp.Values.Text = "Zapnout automatické zálohování"
        '
        'KryptonHeader16
        '
        Me.KryptonHeader16.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader16.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader16.Name = "KryptonHeader16"
        Me.KryptonHeader16.Size = New System.Drawing.Size(410, 30)
        Me.KryptonHeader16.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader16.TabIndex = 0
        Me.KryptonHeader16.Values.Description = ""
        Me.KryptonHeader16.Values.Heading = "Záložní kopie souboru hesel"
        Me.KryptonHeader16.Values.Image = Nothing
        '
        'lbListZáloh
        '
        Me.lbListZáloh.Location = New System.Drawing.Point(12, 80)
        Me.lbListZáloh.Name = "lbListZáloh"
        Me.lbListZáloh.Size = New System.Drawing.Size(233, 299)
        Me.lbListZáloh.TabIndex = 1
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.panVolbaPozadí)
        Me.XtraTabPage9.Controls.Add(Me.KryptonGroup5)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage9.Text = "Nastavení"
        '
        'panVolbaPozadí
        '
        Me.panVolbaPozadí.Location = New System.Drawing.Point(517, 11)
        Me.panVolbaPozadí.Name = "panVolbaPozadí"
        '
        'panVolbaPozadí.Panel
        '
        Me.panVolbaPozadí.Panel.Controls.Add(Me.LayoutCorY)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.LayoutCorX)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.PictureBox2)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP04)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP00)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP02)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP02)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonBorderEdge17)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP03)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.tbUrlLayout)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.cbLayouts)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.btnVP01)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.lblVP01)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonHeader20)
        Me.panVolbaPozadí.Panel.Controls.Add(Me.KryptonLabel64)
        Me.panVolbaPozadí.Size = New System.Drawing.Size(352, 286)
        Me.panVolbaPozadí.TabIndex = 8
        '
        'LayoutCorY
        '
        Me.LayoutCorY.Location = New System.Drawing.Point(177, 136)
        Me.LayoutCorY.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LayoutCorY.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.LayoutCorY.Name = "LayoutCorY"
        Me.LayoutCorY.Size = New System.Drawing.Size(40, 22)
        Me.LayoutCorY.TabIndex = 31
        '
        'LayoutCorX
        '
        Me.LayoutCorX.Location = New System.Drawing.Point(131, 136)
        Me.LayoutCorX.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.LayoutCorX.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.LayoutCorX.Name = "LayoutCorX"
        Me.LayoutCorX.Size = New System.Drawing.Size(40, 22)
        Me.LayoutCorX.TabIndex = 29
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(13, 65)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(325, 63)
        Me.PictureBox2.StateCommon.ImageStyle = CType(3, ComponentFactory.Krypton.Toolkit.PaletteImageStyle)
        Me.PictureBox2.TabIndex = 10
        '
        'lblVP04
        '
        Me.lblVP04.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.lblVP04.Location = New System.Drawing.Point(13, 253)
        Me.lblVP04.Name = "lblVP04"
        Me.lblVP04.Size = New System.Drawing.Size(231, 20)
        Me.lblVP04.TabIndex = 22
        Me.lblVP04.Values.Image = Global.Gold_PassCage.My.Resources.Resources._16_info
        Me.lblVP04.Values.Text = "Bližší informace naleznete v nápovědě"
        '
        'btnVP00
        '
        Me.btnVP00.Location = New System.Drawing.Point(223, 225)
        Me.btnVP00.Name = "btnVP00"
        Me.btnVP00.Size = New System.Drawing.Size(115, 25)
        Me.btnVP00.TabIndex = 21
        Me.btnVP00.TabStop = False
        Me.btnVP00.Values.Text = "Stáhnout"
        '
        'lblVP02
        '
        Me.lblVP02.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblVP02.Location = New System.Drawing.Point(13, 175)
        Me.lblVP02.Name = "lblVP02"
        Me.lblVP02.Size = New System.Drawing.Size(130, 20)
        Me.lblVP02.TabIndex = 20
        Me.lblVP02.Values.Text = "Přidání nového stylu"
        '
        'btnVP02
        '
        Me.btnVP02.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnVP02.Location = New System.Drawing.Point(223, 174)
        Me.btnVP02.Name = "btnVP02"
        Me.btnVP02.Size = New System.Drawing.Size(115, 25)
        Me.btnVP02.TabIndex = 18
        Me.btnVP02.TabStop = False
        Me.btnVP02.Values.Text = "Získat více stylů"
        '
        'KryptonBorderEdge17
        '
        Me.KryptonBorderEdge17.AutoSize = False
        Me.KryptonBorderEdge17.Location = New System.Drawing.Point(13, 166)
        Me.KryptonBorderEdge17.Name = "KryptonBorderEdge17"
        Me.KryptonBorderEdge17.Size = New System.Drawing.Size(325, 1)
        Me.KryptonBorderEdge17.Text = "KryptonBorderEdge17"
        '
        'lblVP03
        '
        Me.lblVP03.Location = New System.Drawing.Point(13, 201)
        Me.lblVP03.Name = "lblVP03"
        Me.lblVP03.Size = New System.Drawing.Size(121, 20)
        Me.lblVP03.TabIndex = 20
        Me.lblVP03.Values.Text = "Adresa nového stylu"
        '
        'tbUrlLayout
        '
        Me.tbUrlLayout.Location = New System.Drawing.Point(140, 202)
        Me.tbUrlLayout.Name = "tbUrlLayout"
        Me.tbUrlLayout.Size = New System.Drawing.Size(198, 20)
        Me.tbUrlLayout.TabIndex = 19
        '
        'cbLayouts
        '
        Me.cbLayouts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLayouts.DropDownWidth = 204
        Me.cbLayouts.Location = New System.Drawing.Point(140, 39)
        Me.cbLayouts.Name = "cbLayouts"
        Me.cbLayouts.Size = New System.Drawing.Size(198, 21)
        Me.cbLayouts.TabIndex = 9
        '
        'btnVP01
        '
        Me.btnVP01.Location = New System.Drawing.Point(223, 134)
        Me.btnVP01.Name = "btnVP01"
        Me.btnVP01.Size = New System.Drawing.Size(115, 25)
        Me.btnVP01.TabIndex = 17
        Me.btnVP01.TabStop = False
        Me.btnVP01.Values.Text = "Použít styl"
        '
        'lblVP01
        '
        Me.lblVP01.Location = New System.Drawing.Point(13, 39)
        Me.lblVP01.Name = "lblVP01"
        Me.lblVP01.Size = New System.Drawing.Size(115, 20)
        Me.lblVP01.TabIndex = 14
        Me.lblVP01.Values.Text = "Nainstalované styly"
        '
        'KryptonHeader20
        '
        Me.KryptonHeader20.Dock = System.Windows.Forms.DockStyle.Top
    End Sub

End Class
