Partial Class Form1
    'POZOR: Následující procedura je vyžadována programed návrháře
    'Může být upravována pomocí Windows Form Designer.  
    'Neupravovávejte tuto procedura v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.panZměnaHesla.Panel.Controls.Add(Me.KryptonBorderEdge13)
        Me.panZměnaHesla.Panel.Controls.Add(Me.KryptonButton14)
        Me.panZměnaHesla.Panel.Controls.Add(Me.KryptonLabel37)
        Me.panZměnaHesla.Panel.Controls.Add(Me.tbNewPass)
        Me.panZměnaHesla.Panel.Controls.Add(Me.KryptonButton13)
        Me.panZměnaHesla.Panel.Controls.Add(Me.tbNewPass2)
        Me.panZměnaHesla.Panel.Controls.Add(Me.tbOldPass)
        Me.panZměnaHesla.Panel.Controls.Add(Me.KryptonLabel36)
        Me.panZměnaHesla.Panel.Controls.Add(Me.ImageSlider7)
        Me.panZměnaHesla.Panel.Controls.Add(Me.KryptonHeader10)
        Me.panZměnaHesla.Size = New System.Drawing.Size(319, 210)
        Me.panZměnaHesla.TabIndex = 18
        Me.panZměnaHesla.Visible = False
        '
        'KryptonBorderEdge13
        '
        Me.KryptonBorderEdge13.AutoSize = False
        Me.KryptonBorderEdge13.Location = New System.Drawing.Point(194, 171)
        Me.KryptonBorderEdge13.Name = "KryptonBorderEdge13"
        Me.KryptonBorderEdge13.Size = New System.Drawing.Size(1, 25)
        Me.KryptonBorderEdge13.Text = "KryptonBorderEdge13"
        '
        'KryptonButton14
        '
        Me.KryptonButton14.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton14.Location = New System.Drawing.Point(129, 171)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(66, 25)
        Me.KryptonButton14.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton14.TabIndex = 13
        Me.KryptonButton14.TabStop = False
        Me.KryptonButton14.Values.Text = "Zrušit"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel37.Location = New System.Drawing.Point(129, 93)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel37.TabIndex = 12
        Me.KryptonLabel37.Values.Text = "2x nové heslo"
        '
        'tbNewPass
        '
        Me.tbNewPass.Location = New System.Drawing.Point(129, 119)
        Me.tbNewPass.Name = "tbNewPass"
        Me.tbNewPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbNewPass.Size = New System.Drawing.Size(176, 20)
        Me.tbNewPass.TabIndex = 1
        '
        'KryptonButton13
        '
        Me.KryptonButton13.Location = New System.Drawing.Point(195, 171)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(110, 25)
        Me.KryptonButton13.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton13.TabIndex = 3
        Me.KryptonButton13.Values.Text = "Změnit"
        '
        'tbNewPass2
        '
        Me.tbNewPass2.Location = New System.Drawing.Point(129, 145)
        Me.tbNewPass2.Name = "tbNewPass2"
        Me.tbNewPass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbNewPass2.Size = New System.Drawing.Size(176, 20)
        Me.tbNewPass2.TabIndex = 2
        '
        'tbOldPass
        '
        Me.tbOldPass.Location = New System.Drawing.Point(129, 67)
        Me.tbOldPass.Name = "tbOldPass"
        Me.tbOldPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbOldPass.Size = New System.Drawing.Size(176, 20)
        Me.tbOldPass.TabIndex = 0
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel36.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel36.TabIndex = 5
        Me.KryptonLabel36.Values.Text = "Staré heslo"
        '
        'ImageSlider7
        '
        Me.ImageSlider7.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider7.Enabled = False
        Me.ImageSlider7.Images.Add(CType(resources.GetObject("ImageSlider7.Images"), System.Drawing.Image))
        Me.ImageSlider7.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider7.Location = New System.Drawing.Point(12, 41)
        Me.ImageSlider7.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider7.Name = "ImageSlider7"
        Me.ImageSlider7.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider7.Size = New System.Drawing.Size(110, 155)
        Me.ImageSlider7.TabIndex = 4
        Me.ImageSlider7.Text = "ImageSlider1"
        '
        'KryptonHeader10
        '
        Me.KryptonHeader10.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader10.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader10.Name = "KryptonHeader10"
        Me.KryptonHeader10.Size = New System.Drawing.Size(317, 30)
        Me.KryptonHeader10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader10.TabIndex = 0
        Me.KryptonHeader10.Values.Description = ""
        Me.KryptonHeader10.Values.Heading = "Změna hlavního hesla"
        Me.KryptonHeader10.Values.Image = Nothing
        '
        'panHesloProUložení
        '
        Me.panHesloProUložení.Location = New System.Drawing.Point(12, 149)
        Me.panHesloProUložení.Name = "panHesloProUložení"
        Me.panHesloProUložení.Panel.Controls.Add(Me.tbPassSave)
        Me.panHesloProUložení.Panel.Controls.Add(Me.KryptonButton8)
        Me.panHesloProUložení.Panel.Controls.Add(Me.KryptonLabel20)
        Me.panHesloProUložení.Panel.Controls.Add(Me.ImageSlider6)
        Me.panHesloProUložení.Panel.Controls.Add(Me.KryptonHeader9)
        Me.panHesloProUložení.Size = New System.Drawing.Size(319, 132)
        Me.panHesloProUložení.TabIndex = 14
        Me.panHesloProUložení.Visible = False
        '
        'tbPassSave
        '
        Me.tbPassSave.Location = New System.Drawing.Point(131, 67)
        Me.tbPassSave.Name = "tbPassSave"
        Me.tbPassSave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbPassSave.Size = New System.Drawing.Size(171, 20)
        Me.tbPassSave.TabIndex = 0
        '
        'KryptonButton8
        '
        Me.KryptonButton8.Location = New System.Drawing.Point(131, 93)
        Me.KryptonButton8.Name = "KryptonButton8"
        Me.KryptonButton8.Size = New System.Drawing.Size(171, 25)
        Me.KryptonButton8.TabIndex = 1
        Me.KryptonButton8.Values.Text = "Pokračovat"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel20.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(157, 20)
        Me.KryptonLabel20.TabIndex = 5
        Me.KryptonLabel20.Values.Text = "Potvrďte hlavním heslem"
        '
        'ImageSlider6
        '
        Me.ImageSlider6.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider6.Enabled = False
        Me.ImageSlider6.Images.Add(CType(resources.GetObject("ImageSlider6.Images"), System.Drawing.Image))
        Me.ImageSlider6.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider6.Location = New System.Drawing.Point(12, 41)
        Me.ImageSlider6.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider6.Name = "ImageSlider6"
        Me.ImageSlider6.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider6.Size = New System.Drawing.Size(110, 77)
        Me.ImageSlider6.TabIndex = 4
        Me.ImageSlider6.Text = "ImageSlider1"
        '
        'KryptonHeader9
        '
        Me.KryptonHeader9.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader9.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader9.Name = "KryptonHeader9"
        Me.KryptonHeader9.Size = New System.Drawing.Size(317, 30)
        Me.KryptonHeader9.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader9.TabIndex = 0
        Me.KryptonHeader9.Values.Description = ""
        Me.KryptonHeader9.Values.Heading = "Provedení změn"
        Me.KryptonHeader9.Values.Image = Nothing
        '
        'panVytvořeníHesla
        '
        Me.panVytvořeníHesla.Location = New System.Drawing.Point(13, 287)
        Me.panVytvořeníHesla.Name = "panVytvořeníHesla"
        Me.panVytvořeníHesla.Panel.Controls.Add(Me.KryptonButton7)
        Me.panVytvořeníHesla.Panel.Controls.Add(Me.tbNewPassFile)
        Me.panVytvořeníHesla.Panel.Controls.Add(Me.KryptonLabel23)
        Me.panVytvořeníHesla.Panel.Controls.Add(Me.tbNewPass2File)
        Me.panVytvořeníHesla.Panel.Controls.Add(Me.ImageSlider5)
        Me.panVytvořeníHesla.Panel.Controls.Add(Me.KryptonHeader8)
        Me.panVytvořeníHesla.Size = New System.Drawing.Size(319, 158)
        Me.panVytvořeníHesla.TabIndex = 12
        Me.panVytvořeníHesla.Visible = False
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(131, 119)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(171, 25)
        Me.KryptonButton7.TabIndex = 2
        Me.KryptonButton7.Values.Text = "Vytvořit"
        '
        'tbNewPassFile
        '
        Me.tbNewPassFile.Location = New System.Drawing.Point(131, 67)
        Me.tbNewPassFile.Name = "tbNewPassFile"
        Me.tbNewPassFile.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbNewPassFile.Size = New System.Drawing.Size(171, 20)
        Me.tbNewPassFile.TabIndex = 0
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel23.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(176, 20)
        Me.KryptonLabel23.TabIndex = 5
        Me.KryptonLabel23.Values.Text = "Zadejte 2x nové hlavní heslo"
        '
        'tbNewPass2File
        '
        Me.tbNewPass2File.Location = New System.Drawing.Point(131, 93)
        Me.tbNewPass2File.Name = "tbNewPass2File"
        Me.tbNewPass2File.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbNewPass2File.Size = New System.Drawing.Size(171, 20)
        Me.tbNewPass2File.TabIndex = 1
        '
        'ImageSlider5
        '
        Me.ImageSlider5.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider5.Enabled = False
        Me.ImageSlider5.Images.Add(CType(resources.GetObject("ImageSlider5.Images"), System.Drawing.Image))
        Me.ImageSlider5.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider5.Location = New System.Drawing.Point(11, 42)
        Me.ImageSlider5.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider5.Name = "ImageSlider5"
        Me.ImageSlider5.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider5.Size = New System.Drawing.Size(110, 102)
        Me.ImageSlider5.TabIndex = 4
        Me.ImageSlider5.Text = "ImageSlider1"
        '
        'KryptonHeader8
        '
        Me.KryptonHeader8.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader8.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader8.Name = "KryptonHeader8"
        Me.KryptonHeader8.Size = New System.Drawing.Size(317, 30)
        Me.KryptonHeader8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader8.TabIndex = 0
        Me.KryptonHeader8.Values.Description = ""
        Me.KryptonHeader8.Values.Heading = "Vytvoření nového hlavního hesla"
        Me.KryptonHeader8.Values.Image = Nothing
        '
        'panHesloVstup
        '
        Me.panHesloVstup.Location = New System.Drawing.Point(11, 11)
        Me.panHesloVstup.Name = "panHesloVstup"
        Me.panHesloVstup.Panel.Controls.Add(Me.tbHesloProVstup)
        Me.panHesloVstup.Panel.Controls.Add(Me.KryptonButton5)
        Me.panHesloVstup.Panel.Controls.Add(Me.KryptonLabel21)
        Me.panHesloVstup.Panel.Controls.Add(Me.ImageSlider4)
        Me.panHesloVstup.Panel.Controls.Add(Me.khLogin)
        Me.panHesloVstup.Size = New System.Drawing.Size(319, 132)
        Me.panHesloVstup.TabIndex = 5
        Me.panHesloVstup.Visible = False
        '
        'tbHesloProVstup
        '
        Me.tbHesloProVstup.Location = New System.Drawing.Point(131, 67)
        Me.tbHesloProVstup.Name = "tbHesloProVstup"
        Me.tbHesloProVstup.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbHesloProVstup.Size = New System.Drawing.Size(171, 20)
        Me.tbHesloProVstup.TabIndex = 0
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(131, 93)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(171, 25)
        Me.KryptonButton5.TabIndex = 1
        Me.KryptonButton5.Values.Text = "Pokračovat"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel21.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(184, 20)
        Me.KryptonLabel21.TabIndex = 5
        Me.KryptonLabel21.Values.Text = "Pro vstup zadejte hlavní heslo"
        '
        'ImageSlider4
        '
        Me.ImageSlider4.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider4.Enabled = False
        Me.ImageSlider4.Images.Add(CType(resources.GetObject("ImageSlider4.Images"), System.Drawing.Image))
        Me.ImageSlider4.LayoutMode = CType(4, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider4.Location = New System.Drawing.Point(13, 42)
        Me.ImageSlider4.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.ImageSlider4.Name = "ImageSlider4"
        Me.ImageSlider4.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider4.Size = New System.Drawing.Size(110, 77)
        Me.ImageSlider4.TabIndex = 4
        Me.ImageSlider4.Text = "ImageSlider1"
        '
        'khLogin
        '
        Me.khLogin.Dock = System.Windows.Forms.DockStyle.Top
        Me.khLogin.Location = New System.Drawing.Point(0, 0)
        Me.khLogin.Name = "khLogin"
        Me.khLogin.Size = New System.Drawing.Size(317, 30)
        Me.khLogin.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.khLogin.TabIndex = 0
        Me.khLogin.Values.Description = ""
        Me.khLogin.Values.Heading = "Přihlášení"
        Me.khLogin.Values.Image = Nothing
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.KryptonGroup7)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.PageEnabled = False
        Me.XtraTabPage2.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage2.Text = "Správce hesel"
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Location = New System.Drawing.Point(11, 11)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        Me.KryptonGroup7.Panel.Controls.Add(Me.saveNowChanges)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton25)
        Me.KryptonGroup7.Panel.Controls.Add(Me.TabAutologinBrowser)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel65)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblNašeptČasy)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblNašepMasko)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton3)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton16)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge16)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel54)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbPassword2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton17)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel63)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton9)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge6)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnGenerovat)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge15)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton11)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel57)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel8)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton37)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton12)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton36)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel7)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblPočetZáloh)
        Me.KryptonGroup7.Panel.Controls.Add(Me.hbtnUložit)
        Me.KryptonGroup7.Panel.Controls.Add(Me.btnOdstraňteZálohy)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel6)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel56)
        Me.KryptonGroup7.Panel.Controls.Add(Me.HbtnZrušitUpravy)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel58)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLinkLabel5)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel59)
        Me.KryptonGroup7.Panel.Controls.Add(Me.pbSílaHesla)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge10)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel30)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel60)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel61)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbTitle)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel62)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblHesloZnovu)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton39)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbComment)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonButton38)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbPassword)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbUsername)
        Me.KryptonGroup7.Panel.Controls.Add(Me.tbUrl)
        Me.KryptonGroup7.Panel.Controls.Add(Me.lblKategorie)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel24)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel27)
        Me.KryptonGroup7.Panel.Controls.Add(Me.cbSection)
        Me.KryptonGroup7.Panel.Controls.Add(Me.XtraTabControl2)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonHeader25)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonBorderEdge12)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonGroup16)
        Me.KryptonGroup7.Size = New System.Drawing.Size(858, 416)
        Me.KryptonGroup7.TabIndex = 17
        '
        'saveNowChanges
        '
        Me.saveNowChanges.Location = New System.Drawing.Point(498, 93)
        Me.saveNowChanges.Name = "saveNowChanges"
        Me.saveNowChanges.Size = New System.Drawing.Size(17, 20)
        Me.saveNowChanges.TabIndex = 215
        Me.saveNowChanges.Values.Text = "0"
        Me.saveNowChanges.Visible = False
        '
        'KryptonButton25
        '
        Me.KryptonButton25.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton25.Location = New System.Drawing.Point(380, 367)
        Me.KryptonButton25.Name = "KryptonButton25"
        Me.KryptonButton25.Size = New System.Drawing.Size(66, 40)
        Me.KryptonButton25.TabIndex = 209
        Me.KryptonButton25.TabStop = False
        Me.KryptonButton25.Values.Image = CType(resources.GetObject("KryptonButton25.Values.Image"), System.Drawing.Image)
        Me.KryptonButton25.Values.Text = ""
        '
        'TabAutologinBrowser
        '
        Me.TabAutologinBrowser.Location = New System.Drawing.Point(529, 64)
        Me.TabAutologinBrowser.Name = "TabAutologinBrowser"
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.TopPanel)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.pbMyImage)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop1)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop4)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop9)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop3)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop7)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop5)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop8)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop2)
        Me.TabAutologinBrowser.Panel.Controls.Add(Me.btnTop6)
        Me.TabAutologinBrowser.Size = New System.Drawing.Size(319, 343)
        Me.TabAutologinBrowser.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabAutologinBrowser.TabIndex = 7
        '
        'TopPanel
        '
        Me.TopPanel.Location = New System.Drawing.Point(53, 118)
        Me.TopPanel.Name = "TopPanel"
        Me.TopPanel.Panel.Controls.Add(Me.KryptonLinkLabel13)
        Me.TopPanel.Panel.Controls.Add(Me.KryptonLinkLabel14)
        Me.TopPanel.Panel.Controls.Add(Me.KryptonLinkLabel12)
        Me.TopPanel.Panel.Controls.Add(Me.KryptonLinkLabel11)
        Me.TopPanel.Panel.Controls.Add(Me.KryptonLinkLabel15)
        Me.TopPanel.Panel.Controls.Add(Me.KryptonLinkLabel10)
        Me.TopPanel.Size = New System.Drawing.Size(96, 105)
        Me.TopPanel.TabIndex = 20
        Me.TopPanel.Visible = False
        '
        'KryptonLinkLabel13
        '
        Me.KryptonLinkLabel13.Location = New System.Drawing.Point(47, 76)
        Me.KryptonLinkLabel13.Name = "KryptonLinkLabel13"
        Me.KryptonLinkLabel13.Size = New System.Drawing.Size(42, 21)
        Me.KryptonLinkLabel13.TabIndex = 178
        Me.KryptonLinkLabel13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonLinkLabel13, "Zkopírovat heslo do schránky")
        Me.KryptonLinkLabel13.Values.Image = CType(resources.GetObject("KryptonLinkLabel13.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel13.Values.Text = ""
        '
        'KryptonLinkLabel14
        '
        Me.KryptonLinkLabel14.Location = New System.Drawing.Point(47, 5)
        Me.KryptonLinkLabel14.Name = "KryptonLinkLabel14"
        Me.KryptonLinkLabel14.Size = New System.Drawing.Size(42, 21)
        Me.KryptonLinkLabel14.TabIndex = 179
        Me.KryptonLinkLabel14.TabStop = False
        Me.KryptonLinkLabel14.Values.Image = CType(resources.GetObject("KryptonLinkLabel14.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel14.Values.Text = ""
        '
        'KryptonLinkLabel12
        '
        Me.KryptonLinkLabel12.Location = New System.Drawing.Point(6, 76)
        Me.KryptonLinkLabel12.Name = "KryptonLinkLabel12"
        Me.KryptonLinkLabel12.Size = New System.Drawing.Size(42, 21)
        Me.KryptonLinkLabel12.TabIndex = 177
        Me.KryptonLinkLabel12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonLinkLabel12, "Zkopírovat jméno do schránky")
        Me.KryptonLinkLabel12.Values.Image = CType(resources.GetObject("KryptonLinkLabel12.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel12.Values.Text = ""
        '
        'KryptonLinkLabel11
        '
        Me.KryptonLinkLabel11.Location = New System.Drawing.Point(6, 5)
        Me.KryptonLinkLabel11.Name = "KryptonLinkLabel11"
        Me.KryptonLinkLabel11.Size = New System.Drawing.Size(42, 21)
        Me.KryptonLinkLabel11.TabIndex = 172
        Me.KryptonLinkLabel11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonLinkLabel11, "Spustit našeptávání")
        Me.KryptonLinkLabel11.Values.Image = CType(resources.GetObject("KryptonLinkLabel11.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel11.Values.Text = ""
        '
        'KryptonLinkLabel15
        '
        Me.KryptonLinkLabel15.Location = New System.Drawing.Point(5, 30)
        Me.KryptonLinkLabel15.Name = "KryptonLinkLabel15"
        Me.KryptonLinkLabel15.Size = New System.Drawing.Size(43, 41)
        Me.KryptonLinkLabel15.TabIndex = 176
        Me.KryptonLinkLabel15.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonLinkLabel15, "Spustit automatické přihlášení")
        Me.KryptonLinkLabel15.Values.Image = CType(resources.GetObject("KryptonLinkLabel15.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel15.Values.Text = ""
        '
        'KryptonLinkLabel10
        '
        Me.KryptonLinkLabel10.Location = New System.Drawing.Point(47, 30)
        Me.KryptonLinkLabel10.Name = "KryptonLinkLabel10"
        Me.KryptonLinkLabel10.Size = New System.Drawing.Size(43, 41)
        Me.KryptonLinkLabel10.TabIndex = 171
        Me.KryptonLinkLabel10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.KryptonLinkLabel10, "Otevřít adresu")
        Me.KryptonLinkLabel10.Values.Image = CType(resources.GetObject("KryptonLinkLabel10.Values.Image"), System.Drawing.Image)
        Me.KryptonLinkLabel10.Values.Text = ""
        '
        'pbMyImage
        '
        Me.pbMyImage.BackColor = System.Drawing.Color.White
        Me.pbMyImage.Location = New System.Drawing.Point(279, 14)
        Me.pbMyImage.Name = "pbMyImage"
        Me.pbMyImage.Size = New System.Drawing.Size(17, 18)
        Me.pbMyImage.TabIndex = 122
        Me.pbMyImage.TabStop = False
        Me.pbMyImage.Visible = False
        '
        'btnTop1
        '
        Me.btnTop1.AllowDrop = True
        Me.btnTop1.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop1.Location = New System.Drawing.Point(8, 7)
        Me.btnTop1.Name = "btnTop1"
        Me.btnTop1.Size = New System.Drawing.Size(96, 105)
        Me.btnTop1.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop1.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop1.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop1.TabIndex = 18
        Me.btnTop1.TabStop = False
        Me.btnTop1.Values.Text = ""
        '
        'btnTop4
        '
        Me.btnTop4.AllowDrop = True
        Me.btnTop4.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop4.Location = New System.Drawing.Point(8, 118)
        Me.btnTop4.Name = "btnTop4"
        Me.btnTop4.Size = New System.Drawing.Size(96, 105)
        Me.btnTop4.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop4.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop4.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop4.TabIndex = 23
        Me.btnTop4.TabStop = False
        Me.btnTop4.Values.Text = ""
        '
        'btnTop9
        '
        Me.btnTop9.AllowDrop = True
        Me.btnTop9.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop9.Location = New System.Drawing.Point(212, 229)
        Me.btnTop9.Name = "btnTop9"
        Me.btnTop9.Size = New System.Drawing.Size(96, 105)
        Me.btnTop9.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop9.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop9.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop9.TabIndex = 28
        Me.btnTop9.TabStop = False
        Me.btnTop9.Values.Text = ""
        '
        'btnTop3
        '
        Me.btnTop3.AllowDrop = True
        Me.btnTop3.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop3.Location = New System.Drawing.Point(212, 7)
        Me.btnTop3.Name = "btnTop3"
        Me.btnTop3.Size = New System.Drawing.Size(96, 105)
        Me.btnTop3.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop3.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop3.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop3.TabIndex = 22
        Me.btnTop3.TabStop = False
        Me.btnTop3.Values.Text = ""
        '
        'btnTop7
        '
        Me.btnTop7.AllowDrop = True
        Me.btnTop7.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop7.Location = New System.Drawing.Point(8, 229)
        Me.btnTop7.Name = "btnTop7"
        Me.btnTop7.Size = New System.Drawing.Size(96, 105)
        Me.btnTop7.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop7.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop7.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop7.TabIndex = 26
        Me.btnTop7.TabStop = False
        Me.btnTop7.Values.Text = ""
        '
        'btnTop5
        '
        Me.btnTop5.AllowDrop = True
        Me.btnTop5.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop5.Location = New System.Drawing.Point(110, 118)
        Me.btnTop5.Name = "btnTop5"
        Me.btnTop5.Size = New System.Drawing.Size(96, 105)
        Me.btnTop5.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop5.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop5.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop5.TabIndex = 24
        Me.btnTop5.TabStop = False
        Me.btnTop5.Values.Text = ""
        '
        'btnTop8
        '
        Me.btnTop8.AllowDrop = True
        Me.btnTop8.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop8.Location = New System.Drawing.Point(110, 229)
        Me.btnTop8.Name = "btnTop8"
        Me.btnTop8.Size = New System.Drawing.Size(96, 105)
        Me.btnTop8.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop8.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop8.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop8.TabIndex = 27
        Me.btnTop8.TabStop = False
        Me.btnTop8.Values.Text = ""
        '
        'btnTop2
        '
        Me.btnTop2.AllowDrop = True
        Me.btnTop2.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop2.Location = New System.Drawing.Point(110, 7)
        Me.btnTop2.Name = "btnTop2"
        Me.btnTop2.Size = New System.Drawing.Size(96, 105)
        Me.btnTop2.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop2.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop2.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop2.TabIndex = 21
        Me.btnTop2.TabStop = False
        Me.btnTop2.Values.Text = ""
        '
        'btnTop6
        '
        Me.btnTop6.AllowDrop = True
        Me.btnTop6.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.btnTop6.Location = New System.Drawing.Point(212, 118)
        Me.btnTop6.Name = "btnTop6"
        Me.btnTop6.Size = New System.Drawing.Size(96, 105)
        Me.btnTop6.StateCommon.Back.ColorStyle = CType(53, ComponentFactory.Krypton.Toolkit.PaletteColorStyle)
        Me.btnTop6.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!)
        Me.btnTop6.StateCommon.Content.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Far
        Me.btnTop6.TabIndex = 25
        Me.btnTop6.TabStop = False
        Me.btnTop6.Values.Text = ""
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel65.Location = New System.Drawing.Point(529, 38)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel65.TabIndex = 200
        Me.KryptonLabel65.Values.Text = "Rychlý přístup"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonLabel42.Location = New System.Drawing.Point(540, 69)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel42.TabIndex = 113
        Me.KryptonLabel42.Values.Text = "Našeptávání"
        Me.KryptonLabel42.Visible = False
        '
        'lblNašeptČasy
        '
        Me.lblNašeptČasy.Location = New System.Drawing.Point(540, 93)
        Me.lblNašeptČasy.Name = "lblNašeptČasy"
        Me.lblNašeptČasy.Size = New System.Drawing.Size(161, 20)
        Me.lblNašeptČasy.TabIndex = 7
        Me.lblNašeptČasy.Values.Text = "Časy pro našeptávání: x; x; x"
        Me.lblNašeptČasy.Visible = False
        '
        'lblNašepMasko
        '
        Me.lblNašepMasko.Location = New System.Drawing.Point(540, 113)
        Me.lblNašepMasko.Name = "lblNašepMasko"
        Me.lblNašepMasko.Size = New System.Drawing.Size(197, 20)
        Me.lblNašepMasko.TabIndex = 8
        Me.lblNašepMasko.Values.Text = "Maskování jména a hesla: zapnuto"
        Me.lblNašepMasko.Visible = False
        '
        'KryptonButton2
        '
        Me.KryptonButton2.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton2.Location = New System.Drawing.Point(452, 367)
    End Sub

End Class
