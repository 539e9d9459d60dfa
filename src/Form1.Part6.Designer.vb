Partial Class Form1
    'POZOR: Následující procedura je vyžadována programem návrháře
    'Může být upravována pomocí Windows Form Designer.
    'Neupravujte tuto proceduru v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.KryptonHeader20.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader20.Name = "KryptonHeader20"
        Me.KryptonHeader20.Size = New System.Drawing.Size(350, 30)
        Me.KryptonHeader20.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader20.TabIndex = 0
        Me.KryptonHeader20.Values.Description = ""
        Me.KryptonHeader20.Values.Heading = "Styly"
        Me.KryptonHeader20.Values.Image = Nothing
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Location = New System.Drawing.Point(13, 137)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel64.TabIndex = 1
        Me.KryptonLabel64.Values.Text = "Posun pozadí X, Y"
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup5.Name = "KryptonGroup5"
        '
        'KryptonGroup5.Panel
        '
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonGroup5.Panel.Controls.Add(Me.ImageSlider3)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonHeader6)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel17)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbGrEff)
        Me.KryptonGroup5.Panel.Controls.Add(Me.tbPrůhlednost)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup5.Panel.Controls.Add(Me.chbOnTask)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroup5.Size = New System.Drawing.Size(500, 286)
        Me.KryptonGroup5.TabIndex = 0
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(13, 250)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(200, 20)
        Me.KryptonLinkLabel1.TabIndex = 0
        Me.KryptonLinkLabel1.Visible = False
        Me.KryptonLinkLabel1.Values.Text = "Nápověda k nastavení"
        '
        'ImageSlider3
        '
        Me.ImageSlider3.Images.Add(My.Resources.Resources._16_info_big)
        Me.ImageSlider3.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider3.Location = New System.Drawing.Point(13, 40)
        Me.ImageSlider3.Name = "ImageSlider3"
        Me.ImageSlider3.Size = New System.Drawing.Size(110, 77)
        Me.ImageSlider3.TabIndex = 1
        Me.ImageSlider3.Text = "ImageSlider3"
        '
        'KryptonHeader6
        '
        Me.KryptonHeader6.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader6.Name = "KryptonHeader6"
        Me.KryptonHeader6.Size = New System.Drawing.Size(498, 30)
        Me.KryptonHeader6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader6.TabIndex = 2
        Me.KryptonHeader6.Values.Description = ""
        Me.KryptonHeader6.Values.Heading = "Obecné"
        Me.KryptonHeader6.Values.Image = Nothing
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(135, 220)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(350, 20)
        Me.KryptonLabel17.TabIndex = 3
        Me.KryptonLabel17.Values.Text = "Změny se ukládají do souboru nastavení"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(135, 160)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(350, 20)
        Me.KryptonLabel14.TabIndex = 4
        Me.KryptonLabel14.Visible = False
        Me.KryptonLabel14.Values.Text = "Průhlednost okna"
        '
        'chbGrEff
        '
        Me.chbGrEff.Location = New System.Drawing.Point(135, 84)
        Me.chbGrEff.Name = "chbGrEff"
        Me.chbGrEff.Size = New System.Drawing.Size(200, 20)
        Me.chbGrEff.TabIndex = 5
        Me.chbGrEff.TabStop = False
        Me.chbGrEff.Text = "Grafické efekty"
        Me.chbGrEff.Values.Text = "Grafické efekty"
        '
        'tbPrůhlednost
        '
        Me.tbPrůhlednost.DrawBackground = True
        Me.tbPrůhlednost.Location = New System.Drawing.Point(135, 132)
        Me.tbPrůhlednost.Name = "tbPrůhlednost"
        Me.tbPrůhlednost.Maximum = 100
        Me.tbPrůhlednost.Minimum = 50
        Me.tbPrůhlednost.Size = New System.Drawing.Size(200, 27)
        Me.tbPrůhlednost.TabIndex = 6
        Me.tbPrůhlednost.TabStop = False
        Me.tbPrůhlednost.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.tbPrůhlednost.Value = 100
        '
        'chbOnTop
        '
        Me.chbOnTop.Location = New System.Drawing.Point(135, 40)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(200, 20)
        Me.chbOnTop.TabIndex = 7
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Text = "Vždy navrchu"
        Me.chbOnTop.Values.Text = "Vždy navrchu"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(135, 110)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(200, 20)
        Me.KryptonLabel13.TabIndex = 8
        Me.KryptonLabel13.Values.Text = "Průhlednost"
        '
        'chbOnTask
        '
        Me.chbOnTask.Location = New System.Drawing.Point(135, 62)
        Me.chbOnTask.Name = "chbOnTask"
        Me.chbOnTask.Size = New System.Drawing.Size(200, 20)
        Me.chbOnTask.TabIndex = 9
        Me.chbOnTask.TabStop = False
        Me.chbOnTask.Text = "Zobrazit na hlavním panelu"
        Me.chbOnTask.Values.Text = "Zobrazit na hlavním panelu"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(135, 190)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(350, 20)
        Me.KryptonLabel16.TabIndex = 10
        Me.KryptonLabel16.Visible = False
        Me.KryptonLabel16.Values.Text = "Vzhled programu"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.KryptonGroup15)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage4.Text = "Prohlížeč"
        '
        'KryptonGroup15
        '
        Me.KryptonGroup15.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        '
        'KryptonGroup15.Panel
        '
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonTextBox2)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonHeader15)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup17)
        Me.KryptonGroup15.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup15.TabIndex = 0
        '
        'KryptonTextBox2
        '
        Me.KryptonTextBox2.Location = New System.Drawing.Point(5, 36)
        Me.KryptonTextBox2.Name = "KryptonTextBox2"
        Me.KryptonTextBox2.Size = New System.Drawing.Size(846, 20)
        Me.KryptonTextBox2.TabIndex = 0
        '
        'KryptonHeader15
        '
        Me.KryptonHeader15.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpec() {Me.ButtonSpecAny4})
        Me.KryptonHeader15.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader15.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader15.Name = "KryptonHeader15"
        Me.KryptonHeader15.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader15.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader15.TabIndex = 1
        Me.KryptonHeader15.Values.Description = ""
        Me.KryptonHeader15.Values.Heading = "Prohlížeč"
        Me.KryptonHeader15.Values.Image = Nothing
        '
        'ButtonSpecAny4
        '
        Me.ButtonSpecAny4.Text = "Přejít"
        Me.ButtonSpecAny4.UniqueName = "6C3D4E5F60718293A4B5C6D7E8F90A1B"
        '
        'KryptonGroup17
        '
        Me.KryptonGroup17.Location = New System.Drawing.Point(5, 62)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        '
        'KryptonGroup17.Panel
        '
        Me.KryptonGroup17.Panel.Controls.Add(Me.WebBrowser2)
        Me.KryptonGroup17.Size = New System.Drawing.Size(846, 346)
        Me.KryptonGroup17.TabIndex = 2
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Size = New System.Drawing.Size(844, 344)
        Me.WebBrowser2.TabIndex = 0
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup4)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup3)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup2)
        Me.XtraTabPage10.Controls.Add(Me.KryptonGroup1)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage10.Text = "O programu"
        '
        'KryptonGroup4
        '
        Me.KryptonGroup4.Location = New System.Drawing.Point(11, 167)
        Me.KryptonGroup4.Name = "KryptonGroup4"
        '
        'KryptonGroup4.Panel
        '
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.ImageSlider1)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonHeader5)
        Me.KryptonGroup4.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup4.Size = New System.Drawing.Size(420, 120)
        Me.KryptonGroup4.TabIndex = 0
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(130, 84)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton1.TabIndex = 0
        Me.KryptonButton1.Values.Text = "Nápověda"
        '
        'ImageSlider1
        '
        Me.ImageSlider1.Images.Add(My.Resources.Resources._16_info_big)
        Me.ImageSlider1.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider1.Location = New System.Drawing.Point(10, 36)
        Me.ImageSlider1.Name = "ImageSlider1"
        Me.ImageSlider1.Size = New System.Drawing.Size(110, 77)
        Me.ImageSlider1.TabIndex = 1
        Me.ImageSlider1.Text = "ImageSlider1"
        '
        'KryptonHeader5
        '
        Me.KryptonHeader5.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader5.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader5.Name = "KryptonHeader5"
        Me.KryptonHeader5.Size = New System.Drawing.Size(418, 30)
        Me.KryptonHeader5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader5.TabIndex = 2
        Me.KryptonHeader5.Values.Description = ""
        Me.KryptonHeader5.Values.Heading = "Nápověda"
        Me.KryptonHeader5.Values.Image = Nothing
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(130, 38)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(280, 40)
        Me.KryptonLabel12.TabIndex = 3
        Me.KryptonLabel12.Text = "Nápověda k programu se otevře v prohlížeči."
        '
        'KryptonGroup3
        '
        Me.KryptonGroup3.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup3.Name = "KryptonGroup3"
        '
        'KryptonGroup3.Panel
        '
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroup3.Panel.Controls.Add(Me.PictureBox1)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel18)
        Me.KryptonGroup3.Panel.Controls.Add(Me.ImageSlider2)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonHeader4)
        Me.KryptonGroup3.Size = New System.Drawing.Size(420, 150)
        Me.KryptonGroup3.TabIndex = 1
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(130, 84)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(280, 50)
        Me.KryptonLabel19.TabIndex = 0
        Me.KryptonLabel19.Text = "Správce hesel s šifrovaným souborem dat."
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(390, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.Visible = False
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(130, 40)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(280, 20)
        Me.KryptonLabel15.TabIndex = 2
        Me.KryptonLabel15.Values.Text = "Gold! PassCage 3"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(130, 62)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(280, 20)
        Me.KryptonLabel18.TabIndex = 3
        Me.KryptonLabel18.Values.Text = "Verze programu"
        '
        'ImageSlider2
        '
        Me.ImageSlider2.Images.Add(My.Resources.Resources.Locked)
        Me.ImageSlider2.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider2.Location = New System.Drawing.Point(10, 36)
        Me.ImageSlider2.Name = "ImageSlider2"
        Me.ImageSlider2.Size = New System.Drawing.Size(110, 77)
        Me.ImageSlider2.TabIndex = 4
        Me.ImageSlider2.Text = "ImageSlider2"
        '
        'KryptonHeader4
        '
        Me.KryptonHeader4.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader4.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader4.Name = "KryptonHeader4"
        Me.KryptonHeader4.Size = New System.Drawing.Size(418, 30)
        Me.KryptonHeader4.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader4.TabIndex = 5
        Me.KryptonHeader4.Values.Description = ""
        Me.KryptonHeader4.Values.Heading = "O programu"
        Me.KryptonHeader4.Values.Image = Nothing
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Location = New System.Drawing.Point(437, 11)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel67)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroup2.Panel.Controls.Add(Me.nwebbrowser)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnUložitKlíč)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverMail)
        Me.KryptonGroup2.Panel.Controls.Add(Me.tbActOverKlic)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonBorderEdge1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.btnAktOnline)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonButton6)
        Me.KryptonGroup2.Panel.Controls.Add(Me.SlideAktiv_img)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonHeader3)
        Me.KryptonGroup2.Panel.Controls.Add(Me.lblOnlineAktivace)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroup2.Size = New System.Drawing.Size(432, 412)
        Me.KryptonGroup2.TabIndex = 2
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Location = New System.Drawing.Point(170, 354)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(250, 20)
        Me.KryptonLabel67.TabIndex = 0
        Me.KryptonLabel67.Values.Text = "Licenci zakoupíte v obchodě"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(10, 306)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(410, 40)
        Me.KryptonLabel5.TabIndex = 1
        Me.KryptonLabel5.Text = "Bez aktivace běží program v omezené verzi."
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 284)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(410, 20)
        Me.KryptonLabel8.TabIndex = 2
        Me.KryptonLabel8.Values.Text = "Aktivace ověří klíč na serveru"
        '
        'nwebbrowser
        '
        Me.nwebbrowser.Location = New System.Drawing.Point(400, 386)
        Me.nwebbrowser.Name = "nwebbrowser"
        Me.nwebbrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.nwebbrowser.Size = New System.Drawing.Size(20, 20)
        Me.nwebbrowser.TabIndex = 3
        Me.nwebbrowser.Visible = False
        '
        'btnUložitKlíč
        '
        Me.btnUložitKlíč.Location = New System.Drawing.Point(100, 176)
        Me.btnUložitKlíč.Name = "btnUložitKlíč"
        Me.btnUložitKlíč.Size = New System.Drawing.Size(150, 25)
        Me.btnUložitKlíč.TabIndex = 4
        Me.btnUložitKlíč.Values.Text = "Uložit klíč"
        '
        'tbActOverMail
        '
        Me.tbActOverMail.Location = New System.Drawing.Point(100, 123)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(320, 20)
        Me.tbActOverMail.TabIndex = 5
        '
        'tbActOverKlic
        '
        Me.tbActOverKlic.Location = New System.Drawing.Point(100, 149)
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(320, 20)
        Me.tbActOverKlic.TabIndex = 6
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 123)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel6.TabIndex = 7
        Me.KryptonLabel6.Values.Text = "E-mail"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(10, 149)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel7.TabIndex = 8
        Me.KryptonLabel7.Values.Text = "Klíč"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(100, 240)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(320, 20)
        Me.KryptonLabel10.TabIndex = 9
        Me.KryptonLabel10.Values.Text = "Neaktivováno"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(10, 240)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel9.TabIndex = 10
        Me.KryptonLabel9.Values.Text = "Stav"
        '
        'KryptonBorderEdge1
        '
        Me.KryptonBorderEdge1.AutoSize = False
        Me.KryptonBorderEdge1.Location = New System.Drawing.Point(10, 232)
        Me.KryptonBorderEdge1.Name = "KryptonBorderEdge1"
        Me.KryptonBorderEdge1.Size = New System.Drawing.Size(410, 1)
        '
        'btnAktOnline
        '
        Me.btnAktOnline.Location = New System.Drawing.Point(256, 176)
        Me.btnAktOnline.Name = "btnAktOnline"
        Me.btnAktOnline.Size = New System.Drawing.Size(164, 25)
        Me.btnAktOnline.TabIndex = 11
        Me.btnAktOnline.Values.Text = "Aktivovat online"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 262)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(410, 20)
        Me.KryptonLabel1.TabIndex = 12
        Me.KryptonLabel1.Values.Text = "Klíč a e-mail se uloží do nastavení"
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Location = New System.Drawing.Point(10, 350)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton6.TabIndex = 13
        Me.KryptonButton6.Values.Text = "Koupit licenci"
        '
        'SlideAktiv_img
        '
        Me.SlideAktiv_img.Images.Add(My.Resources.Resources._16_warring_big)
        Me.SlideAktiv_img.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.SlideAktiv_img.Location = New System.Drawing.Point(10, 36)
        Me.SlideAktiv_img.Name = "SlideAktiv_img"
        Me.SlideAktiv_img.Size = New System.Drawing.Size(110, 77)
        Me.SlideAktiv_img.TabIndex = 14
        Me.SlideAktiv_img.Text = "SlideAktiv_img"
        '
        'KryptonHeader3
        '
        Me.KryptonHeader3.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader3.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader3.Name = "KryptonHeader3"
        Me.KryptonHeader3.Size = New System.Drawing.Size(430, 30)
        Me.KryptonHeader3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader3.TabIndex = 15
        Me.KryptonHeader3.Values.Description = ""
        Me.KryptonHeader3.Values.Heading = "Aktivace"
        Me.KryptonHeader3.Values.Image = Nothing
        '
        'lblOnlineAktivace
        '
        Me.lblOnlineAktivace.Location = New System.Drawing.Point(10, 206)
        Me.lblOnlineAktivace.Name = "lblOnlineAktivace"
        Me.lblOnlineAktivace.Size = New System.Drawing.Size(410, 20)
        Me.lblOnlineAktivace.TabIndex = 16
        Me.lblOnlineAktivace.Values.Text = ""
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(130, 38)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(290, 75)
        Me.KryptonLabel4.TabIndex = 17
        Me.KryptonLabel4.Text = "Zadejte e-mail a klíč licence a aktivujte program online."
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Location = New System.Drawing.Point(11, 293)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.btnAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.lblAktualizovat)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup1.Panel.Controls.Add(Me.SlideAktual_img)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonHeader2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(420, 130)
        Me.KryptonGroup1.TabIndex = 3
        '
        'btnAktualizovat
        '
        Me.btnAktualizovat.Location = New System.Drawing.Point(130, 88)
        Me.btnAktualizovat.Name = "btnAktualizovat"
        Me.btnAktualizovat.Size = New System.Drawing.Size(200, 25)
        Me.btnAktualizovat.TabIndex = 0
        Me.btnAktualizovat.Values.Text = "Zkontrolovat aktualizace"
        '
        'lblAktualizovat
        '
        Me.lblAktualizovat.Location = New System.Drawing.Point(130, 62)
        Me.lblAktualizovat.Name = "lblAktualizovat"
        Me.lblAktualizovat.Size = New System.Drawing.Size(280, 20)
        Me.lblAktualizovat.TabIndex = 1
        Me.lblAktualizovat.Values.Text = ""
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(130, 40)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(280, 20)
        Me.KryptonLabel11.TabIndex = 2
        Me.KryptonLabel11.Values.Text = "Nainstalovaná verze"
        '
        'SlideAktual_img
        '
        Me.SlideAktual_img.Images.Add(My.Resources.Resources.web_refresh)
        Me.SlideAktual_img.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.SlideAktual_img.Location = New System.Drawing.Point(10, 36)
        Me.SlideAktual_img.Name = "SlideAktual_img"
        Me.SlideAktual_img.Size = New System.Drawing.Size(110, 77)
        Me.SlideAktual_img.TabIndex = 3
        Me.SlideAktual_img.Text = "SlideAktual_img"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(418, 30)
        Me.KryptonHeader2.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader2.TabIndex = 4
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "Aktualizace"
        Me.KryptonHeader2.Values.Image = Nothing
        '
        'panStavProgramu
        '
        Me.panStavProgramu.Location = New System.Drawing.Point(345, 150)
        Me.panStavProgramu.Name = "panStavProgramu"
        '
        'panStavProgramu.Panel
        '
        Me.panStavProgramu.Panel.Controls.Add(Me.btnVyřešit)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktivace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel2)
        Me.panStavProgramu.Panel.Controls.Add(Me.SlideAktualizace)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonLabel3)
        Me.panStavProgramu.Panel.Controls.Add(Me.KryptonHeader1)
        Me.panStavProgramu.Size = New System.Drawing.Size(380, 190)
        Me.panStavProgramu.TabIndex = 0
        Me.panStavProgramu.Visible = False
        '
        'btnVyřešit
        '
        Me.btnVyřešit.Location = New System.Drawing.Point(240, 150)
        Me.btnVyřešit.Name = "btnVyřešit"
        Me.btnVyřešit.Size = New System.Drawing.Size(126, 25)
        Me.btnVyřešit.TabIndex = 0
        Me.btnVyřešit.Values.Text = "Vyřešit"
        '
        'SlideAktivace
        '
        Me.SlideAktivace.Images.Add(My.Resources.Resources._16_warring_big)
        Me.SlideAktivace.Location = New System.Drawing.Point(10, 40)
        Me.SlideAktivace.Name = "SlideAktivace"
        Me.SlideAktivace.Size = New System.Drawing.Size(50, 50)
        Me.SlideAktivace.TabIndex = 1
        Me.SlideAktivace.Text = "SlideAktivace"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(70, 55)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(290, 20)
        Me.KryptonLabel2.TabIndex = 2
        Me.KryptonLabel2.Values.Text = "Program není aktivován"
        '
        'SlideAktualizace
        '
        Me.SlideAktualizace.Images.Add(My.Resources.Resources._16_info_big)
        Me.SlideAktualizace.Location = New System.Drawing.Point(10, 96)
        Me.SlideAktualizace.Name = "SlideAktualizace"
        Me.SlideAktualizace.Size = New System.Drawing.Size(50, 50)
        Me.SlideAktualizace.TabIndex = 3
        Me.SlideAktualizace.Text = "SlideAktualizace"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(70, 111)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(290, 20)
        Me.KryptonLabel3.TabIndex = 4
        Me.KryptonLabel3.Values.Text = "Aktivaci najdete na stránce O programu"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpec() {Me.ButtonSpecAny1})
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(378, 30)
    End Sub

End Class
