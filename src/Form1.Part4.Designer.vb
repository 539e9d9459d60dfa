Partial Class Form1
    'POZOR: Následující procedura je vyžadována programem návrháře
    'Může být upravována pomocí Windows Form Designer.
    'Neupravujte tuto proceduru v editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup11)
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup10)
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup9)
        Me.XtraTabPage3.Controls.Add(Me.KryptonGroup8)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageEnabled = False
        Me.XtraTabPage3.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage3.Text = "Nástroje"
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.Location = New System.Drawing.Point(492, 11)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge8)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton24)
        Me.KryptonGroup11.Panel.Controls.Add(Me.rtbBox)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonColorButton1)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton20)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton22)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonButton23)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonHeader14)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonBorderEdge14)
        Me.KryptonGroup11.Size = New System.Drawing.Size(376, 250)
        Me.KryptonGroup11.TabIndex = 0
        '
        'KryptonBorderEdge8
        '
        Me.KryptonBorderEdge8.AutoSize = False
        Me.KryptonBorderEdge8.Location = New System.Drawing.Point(8, 212)
        Me.KryptonBorderEdge8.Name = "KryptonBorderEdge8"
        Me.KryptonBorderEdge8.Size = New System.Drawing.Size(358, 1)
        '
        'KryptonButton24
        '
        Me.KryptonButton24.Location = New System.Drawing.Point(8, 184)
        Me.KryptonButton24.Name = "KryptonButton24"
        Me.KryptonButton24.Size = New System.Drawing.Size(120, 25)
        Me.KryptonButton24.TabIndex = 0
        Me.KryptonButton24.Values.Text = "Uložit poznámku"
        '
        'rtbBox
        '
        Me.rtbBox.Location = New System.Drawing.Point(8, 36)
        Me.rtbBox.Name = "rtbBox"
        Me.rtbBox.Size = New System.Drawing.Size(358, 144)
        Me.rtbBox.TabIndex = 1
        Me.rtbBox.Text = ""
        '
        'KryptonColorButton1
        '
        Me.KryptonColorButton1.Location = New System.Drawing.Point(132, 184)
        Me.KryptonColorButton1.Name = "KryptonColorButton1"
        Me.KryptonColorButton1.Size = New System.Drawing.Size(80, 25)
        Me.KryptonColorButton1.TabIndex = 2
        Me.KryptonColorButton1.Values.Text = "Barva"
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Location = New System.Drawing.Point(8, 218)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(118, 25)
        Me.KryptonButton20.TabIndex = 3
        Me.KryptonButton20.Values.Text = "Vzhled stránky"
        '
        'KryptonButton22
        '
        Me.KryptonButton22.Location = New System.Drawing.Point(130, 218)
        Me.KryptonButton22.Name = "KryptonButton22"
        Me.KryptonButton22.Size = New System.Drawing.Size(118, 25)
        Me.KryptonButton22.TabIndex = 4
        Me.KryptonButton22.Values.Text = "Náhled tisku"
        '
        'KryptonButton23
        '
        Me.KryptonButton23.Location = New System.Drawing.Point(252, 218)
        Me.KryptonButton23.Name = "KryptonButton23"
        Me.KryptonButton23.Size = New System.Drawing.Size(114, 25)
        Me.KryptonButton23.TabIndex = 5
        Me.KryptonButton23.Values.Text = "Tisk"
        '
        'KryptonHeader14
        '
        Me.KryptonHeader14.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader14.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader14.Name = "KryptonHeader14"
        Me.KryptonHeader14.Size = New System.Drawing.Size(374, 30)
        Me.KryptonHeader14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader14.TabIndex = 6
        Me.KryptonHeader14.Values.Description = ""
        Me.KryptonHeader14.Values.Heading = "Soukromá poznámka"
        Me.KryptonHeader14.Values.Image = Nothing
        '
        'KryptonBorderEdge14
        '
        Me.KryptonBorderEdge14.AutoSize = False
        Me.KryptonBorderEdge14.Location = New System.Drawing.Point(216, 184)
        Me.KryptonBorderEdge14.Name = "KryptonBorderEdge14"
        Me.KryptonBorderEdge14.Size = New System.Drawing.Size(1, 25)
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.Location = New System.Drawing.Point(492, 267)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLinkLabel9)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLinkLabel3)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel44)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV07)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV01)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV02)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton19)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV03)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV04)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV05)
        Me.KryptonGroup10.Panel.Controls.Add(Me.chbRV06)
        Me.KryptonGroup10.Panel.Controls.Add(Me.cdomObrázky)
        Me.KryptonGroup10.Panel.Controls.Add(Me.pbtest)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonButton21)
        Me.KryptonGroup10.Panel.Controls.Add(Me.cbKategorieFilter)
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonHeader13)
        Me.KryptonGroup10.Size = New System.Drawing.Size(376, 160)
        Me.KryptonGroup10.TabIndex = 1
        '
        'KryptonLinkLabel9
        '
        Me.KryptonLinkLabel9.Location = New System.Drawing.Point(300, 130)
        Me.KryptonLinkLabel9.Name = "KryptonLinkLabel9"
        Me.KryptonLinkLabel9.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel9.TabIndex = 0
        Me.KryptonLinkLabel9.Visible = False
        Me.KryptonLinkLabel9.Values.Text = ""
        '
        'KryptonLinkLabel3
        '
        Me.KryptonLinkLabel3.Location = New System.Drawing.Point(300, 130)
        Me.KryptonLinkLabel3.Name = "KryptonLinkLabel3"
        Me.KryptonLinkLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel3.TabIndex = 1
        Me.KryptonLinkLabel3.Visible = False
        Me.KryptonLinkLabel3.Values.Text = ""
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(8, 128)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(358, 20)
        Me.KryptonLabel46.TabIndex = 2
        Me.KryptonLabel46.Values.Text = "Kategorie se ukážou na stránkách 1 až 7 záznamů"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(8, 38)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel44.TabIndex = 3
        Me.KryptonLabel44.Values.Text = "Místo"
        '
        'chbRV07
        '
        Me.chbRV07.Location = New System.Drawing.Point(322, 36)
        Me.chbRV07.Name = "chbRV07"
        Me.chbRV07.Size = New System.Drawing.Size(38, 24)
        Me.chbRV07.TabIndex = 4
        Me.chbRV07.Values.Text = "7"
        '
        'chbRV01
        '
        Me.chbRV01.Location = New System.Drawing.Point(70, 36)
        Me.chbRV01.Name = "chbRV01"
        Me.chbRV01.Size = New System.Drawing.Size(38, 24)
        Me.chbRV01.TabIndex = 5
        Me.chbRV01.Values.Text = "1"
        '
        'chbRV02
        '
        Me.chbRV02.Location = New System.Drawing.Point(112, 36)
        Me.chbRV02.Name = "chbRV02"
        Me.chbRV02.Size = New System.Drawing.Size(38, 24)
        Me.chbRV02.TabIndex = 6
        Me.chbRV02.Values.Text = "2"
        '
        'KryptonButton19
        '
        Me.KryptonButton19.Location = New System.Drawing.Point(70, 96)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.Size = New System.Drawing.Size(120, 25)
        Me.KryptonButton19.TabIndex = 7
        Me.KryptonButton19.Values.Text = "Uložit"
        '
        'chbRV03
        '
        Me.chbRV03.Location = New System.Drawing.Point(154, 36)
        Me.chbRV03.Name = "chbRV03"
        Me.chbRV03.Size = New System.Drawing.Size(38, 24)
        Me.chbRV03.TabIndex = 8
        Me.chbRV03.Values.Text = "3"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(8, 68)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel45.TabIndex = 9
        Me.KryptonLabel45.Values.Text = "Kategorie"
        '
        'chbRV04
        '
        Me.chbRV04.Location = New System.Drawing.Point(196, 36)
        Me.chbRV04.Name = "chbRV04"
        Me.chbRV04.Size = New System.Drawing.Size(38, 24)
        Me.chbRV04.TabIndex = 10
        Me.chbRV04.Values.Text = "4"
        '
        'chbRV05
        '
        Me.chbRV05.Location = New System.Drawing.Point(238, 36)
        Me.chbRV05.Name = "chbRV05"
        Me.chbRV05.Size = New System.Drawing.Size(38, 24)
        Me.chbRV05.TabIndex = 11
        Me.chbRV05.Values.Text = "5"
        '
        'chbRV06
        '
        Me.chbRV06.Location = New System.Drawing.Point(280, 36)
        Me.chbRV06.Name = "chbRV06"
        Me.chbRV06.Size = New System.Drawing.Size(38, 24)
        Me.chbRV06.TabIndex = 12
        Me.chbRV06.Values.Text = "6"
        '
        'cdomObrázky
        '
        Me.cdomObrázky.Location = New System.Drawing.Point(300, 130)
        Me.cdomObrázky.Name = "cdomObrázky"
        Me.cdomObrázky.Size = New System.Drawing.Size(60, 20)
        Me.cdomObrázky.TabIndex = 13
        Me.cdomObrázky.Visible = False
        '
        'pbtest
        '
        Me.pbtest.Location = New System.Drawing.Point(300, 130)
        Me.pbtest.Name = "pbtest"
        Me.pbtest.Size = New System.Drawing.Size(20, 20)
        Me.pbtest.TabIndex = 14
        Me.pbtest.Visible = False
        '
        'KryptonButton21
        '
        Me.KryptonButton21.Location = New System.Drawing.Point(196, 96)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.Size = New System.Drawing.Size(120, 25)
        Me.KryptonButton21.TabIndex = 15
        Me.KryptonButton21.Values.Text = "Odebrat"
        '
        'cbKategorieFilter
        '
        Me.cbKategorieFilter.Location = New System.Drawing.Point(70, 66)
        Me.cbKategorieFilter.Name = "cbKategorieFilter"
        Me.cbKategorieFilter.Size = New System.Drawing.Size(290, 21)
        Me.cbKategorieFilter.TabIndex = 16
        '
        'KryptonHeader13
        '
        Me.KryptonHeader13.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader13.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader13.Name = "KryptonHeader13"
        Me.KryptonHeader13.Size = New System.Drawing.Size(374, 30)
        Me.KryptonHeader13.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader13.TabIndex = 17
        Me.KryptonHeader13.Values.Description = ""
        Me.KryptonHeader13.Values.Heading = "Oblíbené kategorie"
        Me.KryptonHeader13.Values.Image = Nothing
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Location = New System.Drawing.Point(11, 215)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lblGenerovanéHeslo2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lblGenerovanéHeslo1)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lblGenerovanéHeslo0)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonGroup9.Panel.Controls.Add(Me.lblPočetZnaků)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonButton18)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonBorderEdge7)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonHeader12)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbMalaPismena)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbSpecMalPis)
        Me.KryptonGroup9.Panel.Controls.Add(Me.tbDélkaHesla)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbZaklZnaky)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbVelkaPismena)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbBinarky)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbSpecZnaky)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbCisla)
        Me.KryptonGroup9.Panel.Controls.Add(Me.chbSpecVelPis)
        Me.KryptonGroup9.Size = New System.Drawing.Size(475, 212)
        Me.KryptonGroup9.TabIndex = 2
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(330, 180)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLinkLabel2.TabIndex = 0
        Me.KryptonLinkLabel2.Visible = False
        Me.KryptonLinkLabel2.Values.Text = ""
        '
        'lblGenerovanéHeslo2
        '
        Me.lblGenerovanéHeslo2.Location = New System.Drawing.Point(330, 114)
        Me.lblGenerovanéHeslo2.Name = "lblGenerovanéHeslo2"
        Me.lblGenerovanéHeslo2.Size = New System.Drawing.Size(135, 20)
        Me.lblGenerovanéHeslo2.TabIndex = 1
        Me.lblGenerovanéHeslo2.Values.Text = "-"
        '
        'lblGenerovanéHeslo1
        '
        Me.lblGenerovanéHeslo1.Location = New System.Drawing.Point(330, 92)
        Me.lblGenerovanéHeslo1.Name = "lblGenerovanéHeslo1"
        Me.lblGenerovanéHeslo1.Size = New System.Drawing.Size(135, 20)
        Me.lblGenerovanéHeslo1.TabIndex = 2
        Me.lblGenerovanéHeslo1.Values.Text = "-"
        '
        'lblGenerovanéHeslo0
        '
        Me.lblGenerovanéHeslo0.Location = New System.Drawing.Point(330, 70)
        Me.lblGenerovanéHeslo0.Name = "lblGenerovanéHeslo0"
        Me.lblGenerovanéHeslo0.Size = New System.Drawing.Size(135, 20)
        Me.lblGenerovanéHeslo0.TabIndex = 3
        Me.lblGenerovanéHeslo0.Values.Text = "-"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(12, 160)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel43.TabIndex = 4
        Me.KryptonLabel43.Values.Text = "Délka hesla"
        '
        'lblPočetZnaků
        '
        Me.lblPočetZnaků.Location = New System.Drawing.Point(282, 160)
        Me.lblPočetZnaků.Name = "lblPočetZnaků"
        Me.lblPočetZnaků.Size = New System.Drawing.Size(30, 20)
        Me.lblPočetZnaků.TabIndex = 5
        Me.lblPočetZnaků.Values.Text = "12"
        '
        'KryptonButton18
        '
        Me.KryptonButton18.Location = New System.Drawing.Point(330, 38)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(135, 25)
        Me.KryptonButton18.TabIndex = 6
        Me.KryptonButton18.Values.Text = "Generovat"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel41.Location = New System.Drawing.Point(330, 140)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(135, 20)
        Me.KryptonLabel41.TabIndex = 7
        Me.KryptonLabel41.Values.Text = "Klepnutím zkopírujete"
        '
        'KryptonBorderEdge7
        '
        Me.KryptonBorderEdge7.AutoSize = False
        Me.KryptonBorderEdge7.Location = New System.Drawing.Point(320, 38)
        Me.KryptonBorderEdge7.Name = "KryptonBorderEdge7"
        Me.KryptonBorderEdge7.Size = New System.Drawing.Size(1, 160)
        '
        'KryptonHeader12
        '
        Me.KryptonHeader12.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader12.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader12.Name = "KryptonHeader12"
        Me.KryptonHeader12.Size = New System.Drawing.Size(473, 30)
        Me.KryptonHeader12.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.KryptonHeader12.TabIndex = 8
        Me.KryptonHeader12.Values.Description = ""
        Me.KryptonHeader12.Values.Heading = "Generátor hesel"
        Me.KryptonHeader12.Values.Image = Nothing
        '
        'chbMalaPismena
        '
        Me.chbMalaPismena.Checked = True
        Me.chbMalaPismena.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbMalaPismena.Location = New System.Drawing.Point(12, 38)
        Me.chbMalaPismena.Name = "chbMalaPismena"
        Me.chbMalaPismena.Size = New System.Drawing.Size(140, 20)
        Me.chbMalaPismena.TabIndex = 9
        Me.chbMalaPismena.TabStop = False
        Me.chbMalaPismena.Text = "Malá písmena"
        Me.chbMalaPismena.Values.Text = "Malá písmena"
        '
        'chbSpecMalPis
        '
        Me.chbSpecMalPis.Location = New System.Drawing.Point(12, 80)
        Me.chbSpecMalPis.Name = "chbSpecMalPis"
        Me.chbSpecMalPis.Size = New System.Drawing.Size(140, 20)
        Me.chbSpecMalPis.TabIndex = 10
        Me.chbSpecMalPis.TabStop = False
        Me.chbSpecMalPis.Text = "Speciální malá písmena"
        Me.chbSpecMalPis.Values.Text = "Speciální malá písmena"
        '
        'tbDélkaHesla
        '
        Me.tbDélkaHesla.DrawBackground = True
        Me.tbDélkaHesla.Location = New System.Drawing.Point(96, 156)
        Me.tbDélkaHesla.Name = "tbDélkaHesla"
        Me.tbDélkaHesla.Maximum = 64
        Me.tbDélkaHesla.Minimum = 4
        Me.tbDélkaHesla.Size = New System.Drawing.Size(180, 27)
        Me.tbDélkaHesla.TabIndex = 11
        Me.tbDélkaHesla.TabStop = False
        Me.tbDélkaHesla.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.tbDélkaHesla.Value = 12
        '
        'chbZaklZnaky
        '
        Me.chbZaklZnaky.Location = New System.Drawing.Point(170, 101)
        Me.chbZaklZnaky.Name = "chbZaklZnaky"
        Me.chbZaklZnaky.Size = New System.Drawing.Size(140, 20)
        Me.chbZaklZnaky.TabIndex = 12
        Me.chbZaklZnaky.TabStop = False
        Me.chbZaklZnaky.Text = "Základní znaky"
        Me.chbZaklZnaky.Values.Text = "Základní znaky"
        '
        'chbVelkaPismena
        '
        Me.chbVelkaPismena.Checked = True
        Me.chbVelkaPismena.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbVelkaPismena.Location = New System.Drawing.Point(12, 59)
        Me.chbVelkaPismena.Name = "chbVelkaPismena"
        Me.chbVelkaPismena.Size = New System.Drawing.Size(140, 20)
        Me.chbVelkaPismena.TabIndex = 13
        Me.chbVelkaPismena.TabStop = False
        Me.chbVelkaPismena.Text = "Velká písmena"
        Me.chbVelkaPismena.Values.Text = "Velká písmena"
        '
        'chbBinarky
        '
        Me.chbBinarky.Location = New System.Drawing.Point(170, 80)
        Me.chbBinarky.Name = "chbBinarky"
        Me.chbBinarky.Size = New System.Drawing.Size(140, 20)
        Me.chbBinarky.TabIndex = 14
        Me.chbBinarky.TabStop = False
        Me.chbBinarky.Text = "Binární (0/1)"
        Me.chbBinarky.Values.Text = "Binární (0/1)"
        '
        'chbSpecZnaky
        '
        Me.chbSpecZnaky.Location = New System.Drawing.Point(170, 59)
        Me.chbSpecZnaky.Name = "chbSpecZnaky"
        Me.chbSpecZnaky.Size = New System.Drawing.Size(140, 20)
        Me.chbSpecZnaky.TabIndex = 15
        Me.chbSpecZnaky.TabStop = False
        Me.chbSpecZnaky.Text = "Speciální znaky"
        Me.chbSpecZnaky.Values.Text = "Speciální znaky"
        '
        'chbCisla
        '
        Me.chbCisla.Location = New System.Drawing.Point(170, 38)
        Me.chbCisla.Name = "chbCisla"
    End Sub

End Class
