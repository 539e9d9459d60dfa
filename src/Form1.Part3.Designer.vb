Partial Class Form1
    'POZOR: Následující procedura je vyžadována programem návrháře
    'Může být upravována pomocí Windows Form Designer.
    'Neupravujte tuto proceduru v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(66, 40)
        Me.KryptonButton2.TabIndex = 0
        Me.KryptonButton2.TabStop = False
        Me.KryptonButton2.Values.Image = My.Resources.Resources.PageLog
        Me.KryptonButton2.Values.Text = ""
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(366, 338)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton3.TabIndex = 1
        Me.KryptonButton3.Values.Text = "Odhlásit"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.Location = New System.Drawing.Point(5, 330)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(192, 24)
        Me.KryptonButton16.TabIndex = 2
        Me.KryptonButton16.Values.Text = "Nový záznam"
        '
        'KryptonBorderEdge16
        '
        Me.KryptonBorderEdge16.AutoSize = False
        Me.KryptonBorderEdge16.Location = New System.Drawing.Point(5, 326)
        Me.KryptonBorderEdge16.Name = "KryptonBorderEdge16"
        Me.KryptonBorderEdge16.Size = New System.Drawing.Size(192, 1)
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel54.TabIndex = 3
        Me.KryptonLabel54.Visible = False
        Me.KryptonLabel54.Values.Text = ""
        '
        'tbPassword2
        '
        Me.tbPassword2.Location = New System.Drawing.Point(286, 120)
        Me.tbPassword2.Name = "tbPassword2"
        Me.tbPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbPassword2.Size = New System.Drawing.Size(204, 20)
        Me.tbPassword2.TabIndex = 4
        '
        'KryptonButton17
        '
        Me.KryptonButton17.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton17.Location = New System.Drawing.Point(494, 93)
        Me.KryptonButton17.Name = "KryptonButton17"
        Me.KryptonButton17.Size = New System.Drawing.Size(22, 22)
        Me.KryptonButton17.TabIndex = 5
        Me.KryptonButton17.TabStop = False
        Me.KryptonButton17.Values.Image = My.Resources.Resources.magnifying_glass
        Me.KryptonButton17.Values.Text = ""
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel29.TabIndex = 6
        Me.KryptonLabel29.Visible = False
        Me.KryptonLabel29.Values.Text = ""
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel63.TabIndex = 7
        Me.KryptonLabel63.Visible = False
        Me.KryptonLabel63.Values.Text = ""
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(640, 35)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(170, 25)
        Me.KryptonButton9.TabIndex = 8
        Me.KryptonButton9.Values.Text = "Do rychlého přístupu"
        '
        'KryptonBorderEdge6
        '
        Me.KryptonBorderEdge6.AutoSize = False
        Me.KryptonBorderEdge6.Location = New System.Drawing.Point(203, 30)
        Me.KryptonBorderEdge6.Name = "KryptonBorderEdge6"
        Me.KryptonBorderEdge6.Size = New System.Drawing.Size(1, 2)
        Me.KryptonBorderEdge6.Visible = False
        '
        'btnGenerovat
        '
        Me.btnGenerovat.Location = New System.Drawing.Point(212, 390)
        Me.btnGenerovat.Name = "btnGenerovat"
        Me.btnGenerovat.Size = New System.Drawing.Size(60, 20)
        Me.btnGenerovat.TabIndex = 9
        Me.btnGenerovat.Visible = False
        Me.btnGenerovat.Values.Text = ""
        '
        'KryptonBorderEdge15
        '
        Me.KryptonBorderEdge15.AutoSize = False
        Me.KryptonBorderEdge15.Location = New System.Drawing.Point(203, 30)
        Me.KryptonBorderEdge15.Name = "KryptonBorderEdge15"
        Me.KryptonBorderEdge15.Size = New System.Drawing.Size(1, 2)
        Me.KryptonBorderEdge15.Visible = False
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(212, 338)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton11.TabIndex = 10
        Me.KryptonButton11.Values.Text = "Otevřít adresu"
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel57.TabIndex = 11
        Me.KryptonLabel57.Visible = False
        Me.KryptonLabel57.Values.Text = ""
        '
        'KryptonLinkLabel8
        '
        Me.KryptonLinkLabel8.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLinkLabel8.Name = "KryptonLinkLabel8"
        Me.KryptonLinkLabel8.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel8.TabIndex = 12
        Me.KryptonLinkLabel8.Visible = False
        Me.KryptonLinkLabel8.Values.Text = ""
        '
        'KryptonButton37
        '
        Me.KryptonButton37.Location = New System.Drawing.Point(5, 382)
        Me.KryptonButton37.Name = "KryptonButton37"
        Me.KryptonButton37.Size = New System.Drawing.Size(192, 24)
        Me.KryptonButton37.TabIndex = 13
        Me.KryptonButton37.Values.Text = "Odstranit záznam"
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(5, 356)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(192, 24)
        Me.KryptonButton12.TabIndex = 14
        Me.KryptonButton12.Values.Text = "Přejmenovat záznam"
        '
        'KryptonButton36
        '
        Me.KryptonButton36.ButtonStyle = CType(16, ComponentFactory.Krypton.Toolkit.ButtonStyle)
        Me.KryptonButton36.Location = New System.Drawing.Point(814, 35)
        Me.KryptonButton36.Name = "KryptonButton36"
        Me.KryptonButton36.Size = New System.Drawing.Size(34, 25)
        Me.KryptonButton36.TabIndex = 15
        Me.KryptonButton36.Values.Image = My.Resources.Resources.wer_stop
        Me.KryptonButton36.Values.Text = ""
        '
        'KryptonLinkLabel7
        '
        Me.KryptonLinkLabel7.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLinkLabel7.Name = "KryptonLinkLabel7"
        Me.KryptonLinkLabel7.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel7.TabIndex = 16
        Me.KryptonLinkLabel7.Visible = False
        Me.KryptonLinkLabel7.Values.Text = ""
        '
        'lblPočetZáloh
        '
        Me.lblPočetZáloh.Location = New System.Drawing.Point(212, 390)
        Me.lblPočetZáloh.Name = "lblPočetZáloh"
        Me.lblPočetZáloh.Size = New System.Drawing.Size(60, 20)
        Me.lblPočetZáloh.TabIndex = 17
        Me.lblPočetZáloh.Visible = False
        Me.lblPočetZáloh.Values.Text = ""
        '
        'hbtnUložit
        '
        Me.hbtnUložit.Location = New System.Drawing.Point(212, 282)
        Me.hbtnUložit.Name = "hbtnUložit"
        Me.hbtnUložit.Size = New System.Drawing.Size(150, 25)
        Me.hbtnUložit.TabIndex = 18
        Me.hbtnUložit.Values.Text = "Uložit změny"
        '
        'btnOdstraňteZálohy
        '
        Me.btnOdstraňteZálohy.Location = New System.Drawing.Point(212, 390)
        Me.btnOdstraňteZálohy.Name = "btnOdstraňteZálohy"
        Me.btnOdstraňteZálohy.Size = New System.Drawing.Size(60, 20)
        Me.btnOdstraňteZálohy.TabIndex = 19
        Me.btnOdstraňteZálohy.Visible = False
        Me.btnOdstraňteZálohy.Values.Text = ""
        '
        'KryptonLinkLabel6
        '
        Me.KryptonLinkLabel6.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLinkLabel6.Name = "KryptonLinkLabel6"
        Me.KryptonLinkLabel6.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel6.TabIndex = 20
        Me.KryptonLinkLabel6.Visible = False
        Me.KryptonLinkLabel6.Values.Text = ""
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel56.TabIndex = 21
        Me.KryptonLabel56.Visible = False
        Me.KryptonLabel56.Values.Text = ""
        '
        'HbtnZrušitUpravy
        '
        Me.HbtnZrušitUpravy.Location = New System.Drawing.Point(366, 282)
        Me.HbtnZrušitUpravy.Name = "HbtnZrušitUpravy"
        Me.HbtnZrušitUpravy.Size = New System.Drawing.Size(150, 25)
        Me.HbtnZrušitUpravy.TabIndex = 22
        Me.HbtnZrušitUpravy.Values.Text = "Zrušit úpravy"
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel58.TabIndex = 23
        Me.KryptonLabel58.Visible = False
        Me.KryptonLabel58.Values.Text = ""
        '
        'KryptonLinkLabel5
        '
        Me.KryptonLinkLabel5.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLinkLabel5.Name = "KryptonLinkLabel5"
        Me.KryptonLinkLabel5.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel5.TabIndex = 24
        Me.KryptonLinkLabel5.Visible = False
        Me.KryptonLinkLabel5.Values.Text = ""
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel59.TabIndex = 25
        Me.KryptonLabel59.Visible = False
        Me.KryptonLabel59.Values.Text = ""
        '
        'pbSílaHesla
        '
        Me.pbSílaHesla.Location = New System.Drawing.Point(286, 165)
        Me.pbSílaHesla.Name = "pbSílaHesla"
        Me.pbSílaHesla.Size = New System.Drawing.Size(230, 12)
        Me.pbSílaHesla.TabIndex = 26
        '
        'KryptonBorderEdge10
        '
        Me.KryptonBorderEdge10.AutoSize = False
        Me.KryptonBorderEdge10.Location = New System.Drawing.Point(212, 64)
        Me.KryptonBorderEdge10.Name = "KryptonBorderEdge10"
        Me.KryptonBorderEdge10.Size = New System.Drawing.Size(304, 1)
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel30.TabIndex = 27
        Me.KryptonLabel30.Visible = False
        Me.KryptonLabel30.Values.Text = ""
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel60.TabIndex = 28
        Me.KryptonLabel60.Visible = False
        Me.KryptonLabel60.Values.Text = ""
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(212, 160)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel28.TabIndex = 29
        Me.KryptonLabel28.Values.Text = "Síla hesla"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel61.TabIndex = 30
        Me.KryptonLabel61.Visible = False
        Me.KryptonLabel61.Values.Text = ""
        '
        'tbTitle
        '
        Me.tbTitle.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.tbTitle.Location = New System.Drawing.Point(212, 40)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.Size = New System.Drawing.Size(304, 20)
        Me.tbTitle.TabIndex = 31
        Me.tbTitle.Values.Text = ""
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Location = New System.Drawing.Point(212, 390)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel62.TabIndex = 32
        Me.KryptonLabel62.Visible = False
        Me.KryptonLabel62.Values.Text = ""
        '
        'lblHesloZnovu
        '
        Me.lblHesloZnovu.Location = New System.Drawing.Point(286, 141)
        Me.lblHesloZnovu.Name = "lblHesloZnovu"
        Me.lblHesloZnovu.Size = New System.Drawing.Size(230, 20)
        Me.lblHesloZnovu.TabIndex = 33
        Me.lblHesloZnovu.Visible = False
        Me.lblHesloZnovu.Values.Text = "Hesla se neshodují"
        '
        'KryptonButton39
        '
        Me.KryptonButton39.Location = New System.Drawing.Point(366, 310)
        Me.KryptonButton39.Name = "KryptonButton39"
        Me.KryptonButton39.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton39.TabIndex = 34
        Me.KryptonButton39.Values.Text = "Kopírovat heslo"
        '
        'tbComment
        '
        Me.tbComment.Location = New System.Drawing.Point(286, 236)
        Me.tbComment.Name = "tbComment"
        Me.tbComment.Multiline = True
        Me.tbComment.Size = New System.Drawing.Size(230, 40)
        Me.tbComment.TabIndex = 35
        '
        'KryptonButton38
        '
        Me.KryptonButton38.Location = New System.Drawing.Point(212, 310)
        Me.KryptonButton38.Name = "KryptonButton38"
        Me.KryptonButton38.Size = New System.Drawing.Size(150, 25)
        Me.KryptonButton38.TabIndex = 36
        Me.KryptonButton38.Values.Text = "Kopírovat jméno"
        '
        'tbPassword
        '
        Me.tbPassword.Location = New System.Drawing.Point(286, 94)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbPassword.Size = New System.Drawing.Size(204, 20)
        Me.tbPassword.TabIndex = 37
        '
        'tbUsername
        '
        Me.tbUsername.Location = New System.Drawing.Point(286, 68)
        Me.tbUsername.Name = "tbUsername"
        Me.tbUsername.Size = New System.Drawing.Size(230, 20)
        Me.tbUsername.TabIndex = 38
        '
        'tbUrl
        '
        Me.tbUrl.Location = New System.Drawing.Point(286, 184)
        Me.tbUrl.Name = "tbUrl"
        Me.tbUrl.Size = New System.Drawing.Size(230, 20)
        Me.tbUrl.TabIndex = 39
        '
        'lblKategorie
        '
        Me.lblKategorie.Location = New System.Drawing.Point(212, 210)
        Me.lblKategorie.Name = "lblKategorie"
        Me.lblKategorie.Size = New System.Drawing.Size(70, 20)
        Me.lblKategorie.TabIndex = 40
        Me.lblKategorie.Values.Text = "Kategorie"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(212, 68)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel22.TabIndex = 41
        Me.KryptonLabel22.Values.Text = "Jméno"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(212, 94)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel24.TabIndex = 42
        Me.KryptonLabel24.Values.Text = "Heslo"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(212, 120)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel25.TabIndex = 43
        Me.KryptonLabel25.Values.Text = "Heslo znovu"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(212, 184)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel26.TabIndex = 44
        Me.KryptonLabel26.Values.Text = "Adresa"
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(212, 236)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel27.TabIndex = 45
        Me.KryptonLabel27.Values.Text = "Poznámka"
        '
        'cbSection
        '
        Me.cbSection.Location = New System.Drawing.Point(286, 210)
        Me.cbSection.Name = "cbSection"
        Me.cbSection.Size = New System.Drawing.Size(230, 21)
        Me.cbSection.TabIndex = 46
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Location = New System.Drawing.Point(5, 36)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.tpTreeSearch
        Me.XtraTabControl2.Size = New System.Drawing.Size(192, 286)
        Me.XtraTabControl2.TabIndex = 47
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpTreeSearch, Me.tpFan01, Me.tpFan02, Me.tpFan03, Me.tpFan04, Me.tpFan05, Me.tpFan06, Me.tpFan07})
        '
        'tpTreeSearch
        '
        Me.tpTreeSearch.Controls.Add(Me.lbSearch)
        Me.tpTreeSearch.Controls.Add(Me.btnSearchend)
        Me.tpTreeSearch.Controls.Add(Me.btnSearch)
        Me.tpTreeSearch.Controls.Add(Me.tbSearch)
        Me.tpTreeSearch.Controls.Add(Me.lbAll)
        Me.tpTreeSearch.Controls.Add(Me.lbZáznamy)
        Me.tpTreeSearch.Name = "tpTreeSearch"
        Me.tpTreeSearch.Size = New System.Drawing.Size(186, 260)
        Me.tpTreeSearch.Text = "Vše"
        '
        'lbSearch
        '
        Me.lbSearch.Location = New System.Drawing.Point(3, 56)
        Me.lbSearch.Name = "lbSearch"
        Me.lbSearch.Size = New System.Drawing.Size(180, 200)
        Me.lbSearch.TabIndex = 0
        Me.lbSearch.Visible = False
        '
        'btnSearchend
        '
        Me.btnSearchend.Location = New System.Drawing.Point(160, 33)
        Me.btnSearchend.Name = "btnSearchend"
        Me.btnSearchend.Size = New System.Drawing.Size(24, 20)
        Me.btnSearchend.TabIndex = 1
        Me.btnSearchend.Values.Text = "✕"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(112, 33)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(48, 20)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Values.Text = "Hledat"
        '
        'tbSearch
        '
        Me.tbSearch.Location = New System.Drawing.Point(3, 33)
        Me.tbSearch.Name = "tbSearch"
        Me.tbSearch.Size = New System.Drawing.Size(107, 20)
        Me.tbSearch.TabIndex = 3
        '
        'lbAll
        '
        Me.lbAll.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbAll.Location = New System.Drawing.Point(0, 0)
        Me.lbAll.Name = "lbAll"
        Me.lbAll.Size = New System.Drawing.Size(186, 28)
        Me.lbAll.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lbAll.TabIndex = 4
        Me.lbAll.Values.Description = ""
        Me.lbAll.Values.Heading = "Všechny záznamy"
        Me.lbAll.Values.Image = Nothing
        '
        'lbZáznamy
        '
        Me.lbZáznamy.Location = New System.Drawing.Point(3, 56)
        Me.lbZáznamy.Name = "lbZáznamy"
        Me.lbZáznamy.Size = New System.Drawing.Size(180, 200)
        Me.lbZáznamy.TabIndex = 5
        '
        'tpFan01
        '
        Me.tpFan01.Controls.Add(Me.lbZáznamyFan01)
        Me.tpFan01.Controls.Add(Me.KryptonButton4)
        Me.tpFan01.Controls.Add(Me.KryptonBorderEdge2)
        Me.tpFan01.Controls.Add(Me.lblFav01)
        Me.tpFan01.Name = "tpFan01"
        Me.tpFan01.Size = New System.Drawing.Size(186, 260)
        Me.tpFan01.Text = "1"
        '
        'lbZáznamyFan01
        '
        Me.lbZáznamyFan01.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan01.Name = "lbZáznamyFan01"
        Me.lbZáznamyFan01.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan01.TabIndex = 0
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(3, 236)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(60, 20)
        Me.KryptonButton4.TabIndex = 1
        Me.KryptonButton4.Visible = False
        Me.KryptonButton4.Values.Text = ""
        '
        'KryptonBorderEdge2
        '
        Me.KryptonBorderEdge2.AutoSize = False
        Me.KryptonBorderEdge2.Location = New System.Drawing.Point(3, 232)
        Me.KryptonBorderEdge2.Name = "KryptonBorderEdge2"
        Me.KryptonBorderEdge2.Size = New System.Drawing.Size(180, 1)
        Me.KryptonBorderEdge2.Visible = False
        '
        'lblFav01
        '
        Me.lblFav01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav01.Location = New System.Drawing.Point(0, 0)
        Me.lblFav01.Name = "lblFav01"
        Me.lblFav01.Size = New System.Drawing.Size(186, 28)
        Me.lblFav01.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav01.TabIndex = 2
        Me.lblFav01.Values.Description = ""
        Me.lblFav01.Values.Heading = "Oblíbené 1"
        Me.lblFav01.Values.Image = Nothing
        '
        'tpFan02
        '
        Me.tpFan02.Controls.Add(Me.lbZáznamyFan02)
        Me.tpFan02.Controls.Add(Me.lblFav02)
        Me.tpFan02.Name = "tpFan02"
        Me.tpFan02.Size = New System.Drawing.Size(186, 260)
        Me.tpFan02.Text = "2"
        '
        'lbZáznamyFan02
        '
        Me.lbZáznamyFan02.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan02.Name = "lbZáznamyFan02"
        Me.lbZáznamyFan02.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan02.TabIndex = 0
        '
        'lblFav02
        '
        Me.lblFav02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav02.Location = New System.Drawing.Point(0, 0)
        Me.lblFav02.Name = "lblFav02"
        Me.lblFav02.Size = New System.Drawing.Size(186, 28)
        Me.lblFav02.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav02.TabIndex = 1
        Me.lblFav02.Values.Description = ""
        Me.lblFav02.Values.Heading = "Oblíbené 2"
        Me.lblFav02.Values.Image = Nothing
        '
        'tpFan03
        '
        Me.tpFan03.Controls.Add(Me.lbZáznamyFan03)
        Me.tpFan03.Controls.Add(Me.lblFav03)
        Me.tpFan03.Name = "tpFan03"
        Me.tpFan03.Size = New System.Drawing.Size(186, 260)
        Me.tpFan03.Text = "3"
        '
        'lbZáznamyFan03
        '
        Me.lbZáznamyFan03.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan03.Name = "lbZáznamyFan03"
        Me.lbZáznamyFan03.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan03.TabIndex = 0
        '
        'lblFav03
        '
        Me.lblFav03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav03.Location = New System.Drawing.Point(0, 0)
        Me.lblFav03.Name = "lblFav03"
        Me.lblFav03.Size = New System.Drawing.Size(186, 28)
        Me.lblFav03.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav03.TabIndex = 1
        Me.lblFav03.Values.Description = ""
        Me.lblFav03.Values.Heading = "Oblíbené 3"
        Me.lblFav03.Values.Image = Nothing
        '
        'tpFan04
        '
        Me.tpFan04.Controls.Add(Me.lbZáznamyFan04)
        Me.tpFan04.Controls.Add(Me.lblFav04)
        Me.tpFan04.Name = "tpFan04"
        Me.tpFan04.Size = New System.Drawing.Size(186, 260)
        Me.tpFan04.Text = "4"
        '
        'lbZáznamyFan04
        '
        Me.lbZáznamyFan04.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan04.Name = "lbZáznamyFan04"
        Me.lbZáznamyFan04.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan04.TabIndex = 0
        '
        'lblFav04
        '
        Me.lblFav04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav04.Location = New System.Drawing.Point(0, 0)
        Me.lblFav04.Name = "lblFav04"
        Me.lblFav04.Size = New System.Drawing.Size(186, 28)
        Me.lblFav04.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav04.TabIndex = 1
        Me.lblFav04.Values.Description = ""
        Me.lblFav04.Values.Heading = "Oblíbené 4"
        Me.lblFav04.Values.Image = Nothing
        '
        'tpFan05
        '
        Me.tpFan05.Controls.Add(Me.lbZáznamyFan05)
        Me.tpFan05.Controls.Add(Me.lblFav05)
        Me.tpFan05.Name = "tpFan05"
        Me.tpFan05.Size = New System.Drawing.Size(186, 260)
        Me.tpFan05.Text = "5"
        '
        'lbZáznamyFan05
        '
        Me.lbZáznamyFan05.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan05.Name = "lbZáznamyFan05"
        Me.lbZáznamyFan05.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan05.TabIndex = 0
        '
        'lblFav05
        '
        Me.lblFav05.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav05.Location = New System.Drawing.Point(0, 0)
        Me.lblFav05.Name = "lblFav05"
        Me.lblFav05.Size = New System.Drawing.Size(186, 28)
        Me.lblFav05.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav05.TabIndex = 1
        Me.lblFav05.Values.Description = ""
        Me.lblFav05.Values.Heading = "Oblíbené 5"
        Me.lblFav05.Values.Image = Nothing
        '
        'tpFan06
        '
        Me.tpFan06.Controls.Add(Me.lbZáznamyFan06)
        Me.tpFan06.Controls.Add(Me.lblFav06)
        Me.tpFan06.Name = "tpFan06"
        Me.tpFan06.Size = New System.Drawing.Size(186, 260)
        Me.tpFan06.Text = "6"
        '
        'lbZáznamyFan06
        '
        Me.lbZáznamyFan06.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan06.Name = "lbZáznamyFan06"
        Me.lbZáznamyFan06.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan06.TabIndex = 0
        '
        'lblFav06
        '
        Me.lblFav06.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav06.Location = New System.Drawing.Point(0, 0)
        Me.lblFav06.Name = "lblFav06"
        Me.lblFav06.Size = New System.Drawing.Size(186, 28)
        Me.lblFav06.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav06.TabIndex = 1
        Me.lblFav06.Values.Description = ""
        Me.lblFav06.Values.Heading = "Oblíbené 6"
        Me.lblFav06.Values.Image = Nothing
        '
        'tpFan07
        '
        Me.tpFan07.Controls.Add(Me.lbZáznamyFan07)
        Me.tpFan07.Controls.Add(Me.lblFav07)
        Me.tpFan07.Name = "tpFan07"
        Me.tpFan07.Size = New System.Drawing.Size(186, 260)
        Me.tpFan07.Text = "7"
        '
        'lbZáznamyFan07
        '
        Me.lbZáznamyFan07.Location = New System.Drawing.Point(3, 33)
        Me.lbZáznamyFan07.Name = "lbZáznamyFan07"
        Me.lbZáznamyFan07.Size = New System.Drawing.Size(180, 223)
        Me.lbZáznamyFan07.TabIndex = 0
        '
        'lblFav07
        '
        Me.lblFav07.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFav07.Location = New System.Drawing.Point(0, 0)
        Me.lblFav07.Name = "lblFav07"
        Me.lblFav07.Size = New System.Drawing.Size(186, 28)
        Me.lblFav07.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.lblFav07.TabIndex = 1
        Me.lblFav07.Values.Description = ""
        Me.lblFav07.Values.Heading = "Oblíbené 7"
        Me.lblFav07.Values.Image = Nothing
        '
        'KryptonHeader25
        '
        Me.KryptonHeader25.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpec() {Me.ButtonSpecAny2, Me.HbtnMaskovat, Me.hbtnChráněnýRežim})
        Me.KryptonHeader25.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader25.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader25.Name = "KryptonHeader25"
        Me.KryptonHeader25.Size = New System.Drawing.Size(856, 30)
        Me.KryptonHeader25.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader25.TabIndex = 48
        Me.KryptonHeader25.Values.Description = ""
        Me.KryptonHeader25.Values.Heading = "Správce hesel"
        Me.KryptonHeader25.Values.Image = Nothing
        '
        'ButtonSpecAny2
        '
        Me.ButtonSpecAny2.Text = "Změnit hlavní heslo"
        Me.ButtonSpecAny2.UniqueName = "3F0A1C2B4D5E6F708192A3B4C5D6E7F8"
        '
        'HbtnMaskovat
        '
        Me.HbtnMaskovat.Text = "Maskovat"
        Me.HbtnMaskovat.UniqueName = "4A1B2C3D4E5F60718293A4B5C6D7E8F9"
        '
        'hbtnChráněnýRežim
        '
        Me.hbtnChráněnýRežim.Text = "Chráněný režim"
        Me.hbtnChráněnýRežim.UniqueName = "5B2C3D4E5F60718293A4B5C6D7E8F90A"
        '
        'KryptonBorderEdge12
        '
        Me.KryptonBorderEdge12.AutoSize = False
        Me.KryptonBorderEdge12.Location = New System.Drawing.Point(523, 36)
        Me.KryptonBorderEdge12.Name = "KryptonBorderEdge12"
        Me.KryptonBorderEdge12.Size = New System.Drawing.Size(1, 371)
        '
        'KryptonGroup16
        '
        Me.KryptonGroup16.Location = New System.Drawing.Point(212, 367)
        Me.KryptonGroup16.Name = "KryptonGroup16"
        Me.KryptonGroup16.Size = New System.Drawing.Size(160, 40)
        Me.KryptonGroup16.TabIndex = 49
    End Sub

End Class
