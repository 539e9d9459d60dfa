Partial Class Form1
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.languague = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonGroup6 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rtbTemp = New System.Windows.Forms.RichTextBox()
        Me.panPassOdemknutí = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.tbPassOdemknutí = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton35 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel55 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageSlider8 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader19 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panZměnaHesla = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonBorderEdge13 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton14 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbNewPass = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton13 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbNewPass2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.tbOldPass = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageSlider7 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader10 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panHesloProUložení = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.tbPassSave = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageSlider6 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader9 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panVytvořeníHesla = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonButton7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbNewPassFile = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbNewPass2File = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.ImageSlider5 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader8 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panHesloVstup = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.tbHesloProVstup = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageSlider4 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.khLogin = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup7 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.saveNowChanges = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton25 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.TabAutologinBrowser = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.TopPanel = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLinkLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pbMyImage = New System.Windows.Forms.PictureBox()
        Me.btnTop1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop9 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop7 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop5 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop8 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTop6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel65 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel42 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNašeptČasy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNašepMasko = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton16 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge16 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel54 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbPassword2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton17 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel63 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton9 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge6 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnGenerovat = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonBorderEdge15 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton11 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel57 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonButton37 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton12 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton36 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLinkLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblPočetZáloh = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.hbtnUložit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnOdstraňteZálohy = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel56 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.HbtnZrušitUpravy = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel58 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel59 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pbSílaHesla = New DevExpress.XtraEditors.ProgressBarControl()
        Me.KryptonBorderEdge10 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel60 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel61 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbTitle = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel62 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblHesloZnovu = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton39 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbComment = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonButton38 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbPassword = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.tbUsername = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.tbUrl = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lblKategorie = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cbSection = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.tpTreeSearch = New DevExpress.XtraTab.XtraTabPage()
        Me.lbSearch = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.btnSearchend = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.tbSearch = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lbAll = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lbZáznamy = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.tpFan01 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan01 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge2 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.lblFav01 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.tpFan02 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan02 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.lblFav02 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.tpFan03 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan03 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.lblFav03 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.tpFan04 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan04 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.lblFav04 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.tpFan05 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan05 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.lblFav05 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.tpFan06 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan06 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.lblFav06 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.tpFan07 = New DevExpress.XtraTab.XtraTabPage()
        Me.lbZáznamyFan07 = New ComponentFactory.Krypton.Toolkit.KryptonTreeView()
        Me.lblFav07 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonHeader25 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.HbtnMaskovat = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.hbtnChráněnýRežim = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonBorderEdge12 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonGroup16 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup11 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonBorderEdge8 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton24 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rtbBox = New rtbPrint.RichTextBoxPrintCtrl.RichTextBoxPrintCtrl()
        Me.KryptonColorButton1 = New ComponentFactory.Krypton.Toolkit.KryptonColorButton()
        Me.KryptonButton20 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton22 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton23 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeader14 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonBorderEdge14 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonGroup10 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLinkLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbRV07 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.chbRV01 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.chbRV02 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonButton19 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chbRV03 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.KryptonLabel45 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbRV04 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.chbRV05 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.chbRV06 = New ComponentFactory.Krypton.Toolkit.KryptonCheckButton()
        Me.cdomObrázky = New ComponentFactory.Krypton.Toolkit.KryptonDomainUpDown()
        Me.pbtest = New System.Windows.Forms.PictureBox()
        Me.KryptonButton21 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cbKategorieFilter = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonHeader13 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonGroup9 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLinkLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblGenerovanéHeslo2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblGenerovanéHeslo1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblGenerovanéHeslo0 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel43 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPočetZnaků = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton18 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge7 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonHeader12 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.chbMalaPismena = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbSpecMalPis = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.tbDélkaHesla = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.chbZaklZnaky = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbVelkaPismena = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbBinarky = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbSpecZnaky = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbCisla = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chbSpecVelPis = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonGroup8 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonButton15 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblPbClose = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPbPassword = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPbUsername = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pbExit = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.pbHeslo = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pbJméno = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.chbMaskovatNašeptávání = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader11 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup14 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel53 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonLabel66 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge4 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton34 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton33 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge9 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton32 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton31 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonRadioButton2 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbVýchozí = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel52 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblAktualPath = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbNewPath = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonHeader18 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonGroup13 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonButton29 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton30 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeader17 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel49 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonGroup12 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel47 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonBorderEdge11 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton27 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton28 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge5 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.KryptonButton10 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton40 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel48 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblMnohoZáloh = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbAutoBackUp = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonHeader16 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lbListZáloh = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.panVolbaPozadí = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.LayoutCorY = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.LayoutCorX = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.PictureBox2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblVP04 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnVP00 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblVP02 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnVP02 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonBorderEdge17 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.lblVP03 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbUrlLayout = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.cbLayouts = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.btnVP01 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblVP01 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader20 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel64 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroup5 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.ImageSlider3 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader6 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbGrEff = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.tbPrůhlednost = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar()
        Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chbOnTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup15 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonTextBox2 = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonHeader15 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.KryptonGroup17 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.KryptonGroup4 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader5 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ImageSlider2 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader4 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel67 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.nwebbrowser = New System.Windows.Forms.WebBrowser()
        Me.btnUložitKlíč = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tbActOverMail = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.tbActOverKlic = New ComponentFactory.Krypton.Toolkit.KryptonMaskedTextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonBorderEdge1 = New ComponentFactory.Krypton.Toolkit.KryptonBorderEdge()
        Me.btnAktOnline = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton6 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SlideAktiv_img = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblOnlineAktivace = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonWrapLabel()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.btnAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblAktualizovat = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SlideAktual_img = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panStavProgramu = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.btnVyřešit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.SlideAktivace = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.SlideAktualizace = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.bgwAktualizace = New System.ComponentModel.BackgroundWorker()
        Me.timAktualizace = New System.Windows.Forms.Timer(Me.components)
        Me.timStavProgramu = New System.Windows.Forms.Timer(Me.components)
        Me.timOProgramu = New System.Windows.Forms.Timer(Me.components)
        Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
        Me.timNašeptávání = New System.Windows.Forms.Timer(Me.components)
        Me.niNotify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.KryptonCheckSet1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckSet(Me.components)
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel2.SuspendLayout
        CType(Me.XtraTabControl1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.XtraTabControl1.SuspendLayout
        Me.XtraTabPage1.SuspendLayout
        CType(Me.languague,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup6.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup6.Panel.SuspendLayout
        Me.KryptonGroup6.SuspendLayout
        CType(Me.panPassOdemknutí,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panPassOdemknutí.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panPassOdemknutí.Panel.SuspendLayout
        Me.panPassOdemknutí.SuspendLayout
        CType(Me.ImageSlider8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panZměnaHesla,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panZměnaHesla.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panZměnaHesla.Panel.SuspendLayout
        Me.panZměnaHesla.SuspendLayout
        CType(Me.ImageSlider7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panHesloProUložení,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panHesloProUložení.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panHesloProUložení.Panel.SuspendLayout
        Me.panHesloProUložení.SuspendLayout
        CType(Me.ImageSlider6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panVytvořeníHesla,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panVytvořeníHesla.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panVytvořeníHesla.Panel.SuspendLayout
        Me.panVytvořeníHesla.SuspendLayout
        CType(Me.ImageSlider5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panHesloVstup,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panHesloVstup.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panHesloVstup.Panel.SuspendLayout
        Me.panHesloVstup.SuspendLayout
        CType(Me.ImageSlider4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.XtraTabPage2.SuspendLayout
        CType(Me.KryptonGroup7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup7.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup7.Panel.SuspendLayout
        Me.KryptonGroup7.SuspendLayout
        CType(Me.TabAutologinBrowser,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TabAutologinBrowser.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabAutologinBrowser.Panel.SuspendLayout
        Me.TabAutologinBrowser.SuspendLayout
        CType(Me.TopPanel,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TopPanel.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TopPanel.Panel.SuspendLayout
        Me.TopPanel.SuspendLayout
        CType(Me.pbMyImage,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.pbSílaHesla.Properties,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cbSection,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.XtraTabControl2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.XtraTabControl2.SuspendLayout
        Me.tpTreeSearch.SuspendLayout
        Me.tpFan01.SuspendLayout
        Me.tpFan02.SuspendLayout
        Me.tpFan03.SuspendLayout
        Me.tpFan04.SuspendLayout
        Me.tpFan05.SuspendLayout
        Me.tpFan06.SuspendLayout
        Me.tpFan07.SuspendLayout
        CType(Me.KryptonGroup16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup16.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup16.SuspendLayout
        Me.XtraTabPage3.SuspendLayout
        CType(Me.KryptonGroup11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup11.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup11.Panel.SuspendLayout
        Me.KryptonGroup11.SuspendLayout
        CType(Me.KryptonGroup10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup10.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup10.Panel.SuspendLayout
        Me.KryptonGroup10.SuspendLayout
        CType(Me.pbtest,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cbKategorieFilter,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup9.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup9.Panel.SuspendLayout
        Me.KryptonGroup9.SuspendLayout
        CType(Me.KryptonGroup8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup8.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup8.Panel.SuspendLayout
        Me.KryptonGroup8.SuspendLayout
        Me.XtraTabPage5.SuspendLayout
        CType(Me.KryptonGroup14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup14.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup14.Panel.SuspendLayout
        Me.KryptonGroup14.SuspendLayout
        CType(Me.KryptonGroup13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup13.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup13.Panel.SuspendLayout
        Me.KryptonGroup13.SuspendLayout
        CType(Me.KryptonGroup12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup12.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup12.Panel.SuspendLayout
        Me.KryptonGroup12.SuspendLayout
        Me.XtraTabPage9.SuspendLayout
        CType(Me.panVolbaPozadí,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panVolbaPozadí.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panVolbaPozadí.Panel.SuspendLayout
        Me.panVolbaPozadí.SuspendLayout
        CType(Me.PictureBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cbLayouts,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup5.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup5.Panel.SuspendLayout
        Me.KryptonGroup5.SuspendLayout
        CType(Me.ImageSlider3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.XtraTabPage4.SuspendLayout
        CType(Me.KryptonGroup15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup15.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup15.Panel.SuspendLayout
        Me.KryptonGroup15.SuspendLayout
        CType(Me.KryptonGroup17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup17.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup17.Panel.SuspendLayout
        Me.KryptonGroup17.SuspendLayout
        Me.XtraTabPage10.SuspendLayout
        CType(Me.KryptonGroup4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup4.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup4.Panel.SuspendLayout
        Me.KryptonGroup4.SuspendLayout
        CType(Me.ImageSlider1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup3.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup3.Panel.SuspendLayout
        Me.KryptonGroup3.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ImageSlider2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup2.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup2.Panel.SuspendLayout
        Me.KryptonGroup2.SuspendLayout
        CType(Me.SlideAktiv_img,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonGroup1.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonGroup1.Panel.SuspendLayout
        Me.KryptonGroup1.SuspendLayout
        CType(Me.SlideAktual_img,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panStavProgramu,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.panStavProgramu.Panel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.panStavProgramu.Panel.SuspendLayout
        Me.panStavProgramu.SuspendLayout
        CType(Me.SlideAktivace,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.SlideAktualizace,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonCheckSet1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        Me.KryptonManager1.GlobalStrings.No = "Ne"
        Me.KryptonManager1.GlobalStrings.Yes = "Ano"
        '
        'KryptonPalette1
        '
        Me.KryptonPalette1.ButtonStyles.ButtonCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.ButtonStyles.ButtonCommon.StateCommon.Border.Rounding = 0
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideDefault.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideDefault.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideFocus.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.OverrideFocus.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedNormal.Border.Color1 = System.Drawing.Color.Gold
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedNormal.Border.Color2 = System.Drawing.Color.Gold
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedNormal.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCheckedTracking.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCommon.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateNormal.Back.Color1 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateNormal.Back.Color2 = System.Drawing.Color.White
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateTracking.Back.Color1 = System.Drawing.Color.LemonChiffon
        Me.KryptonPalette1.Common.StateCommon.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer),CType(CType(160,Byte),Integer),CType(CType(188,Byte),Integer))
        Me.KryptonPalette1.Common.StateCommon.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(139,Byte),Integer),CType(CType(160,Byte),Integer),CType(CType(188,Byte),Integer))
        Me.KryptonPalette1.Common.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.FormStyles.FormCommon.StateActive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.FormStyles.FormCommon.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(187,Byte),Integer),CType(CType(206,Byte),Integer),CType(CType(230,Byte),Integer))
        Me.KryptonPalette1.FormStyles.FormCommon.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.FormStyles.FormCommon.StateCommon.Border.Rounding = 0
        Me.KryptonPalette1.FormStyles.FormMain.StateCommon.Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipX
        Me.KryptonPalette1.FormStyles.FormMain.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        CType(Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer),CType(CType(207,Byte),Integer),CType(CType(231,Byte),Integer))
        CType(Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer),CType(CType(207,Byte),Integer),CType(CType(231,Byte),Integer))
        CType(Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Dashed
        CType(Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipX
        CType(Me.KryptonPalette1.HeaderStyles.HeaderCommon.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom
        CType(Me.KryptonPalette1.HeaderStyles.HeaderForm.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(187,Byte),Integer),CType(CType(206,Byte),Integer),CType(CType(230,Byte),Integer))
        CType(Me.KryptonPalette1.HeaderStyles.HeaderForm.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(187,Byte),Integer),CType(CType(206,Byte),Integer),CType(CType(230,Byte),Integer))
        CType(Me.KryptonPalette1.HeaderStyles.HeaderForm.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right),ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonPalette1.PanelStyles.PanelCommon.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipX
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.XtraTabControl1)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(884, 462)
        Me.KryptonPanel2.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipX
        Me.KryptonPanel2.TabIndex = 2
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = false
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PaintStyleName = "Skin"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(884, 462)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage9, Me.XtraTabPage4, Me.XtraTabPage10})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer),CType(CType(128,Byte),Integer),CType(CType(0,Byte),Integer))
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = true
        Me.XtraTabPage1.Controls.Add(Me.languague)
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup6)
        Me.XtraTabPage1.Controls.Add(Me.rtbTemp)
        Me.XtraTabPage1.Controls.Add(Me.panPassOdemknutí)
        Me.XtraTabPage1.Controls.Add(Me.panZměnaHesla)
        Me.XtraTabPage1.Controls.Add(Me.panHesloProUložení)
        Me.XtraTabPage1.Controls.Add(Me.panVytvořeníHesla)
        Me.XtraTabPage1.Controls.Add(Me.panHesloVstup)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(878, 434)
        Me.XtraTabPage1.Text = "Přihlášení"
        '
        'languague
        '
        Me.languague.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.languague.DropDownWidth = 20
        Me.languague.Location = New System.Drawing.Point(812, 12)
        Me.languague.Name = "languague"
        Me.languague.Size = New System.Drawing.Size(57, 21)
        Me.languague.TabIndex = 21
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Location = New System.Drawing.Point(630, 330)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonGroup6.Size = New System.Drawing.Size(245, 101)
        Me.KryptonGroup6.TabIndex = 16
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.AutoSize = false
        Me.KryptonLabel33.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Italic)
        Me.KryptonLabel33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30,Byte),Integer),CType(CType(57,Byte),Integer),CType(CType(91,Byte),Integer))
        Me.KryptonLabel33.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel33.Location = New System.Drawing.Point(16, 33)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(222, 59)
        Me.KryptonLabel33.Text = "-"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"-"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"-"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel32.Location = New System.Drawing.Point(14, 10)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(95, 20)
        Me.KryptonLabel32.TabIndex = 12
        Me.KryptonLabel32.Values.Image = My.Resources.Resources._16_warring
        Me.KryptonLabel32.Values.Text = "Upozornění"
        '
        'rtbTemp
        '
        Me.rtbTemp.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbTemp.ForeColor = System.Drawing.Color.Black
        Me.rtbTemp.Location = New System.Drawing.Point(769, 340)
        Me.rtbTemp.Name = "rtbTemp"
        Me.rtbTemp.Size = New System.Drawing.Size(100, 33)
        Me.rtbTemp.TabIndex = 7
        Me.rtbTemp.Text = ""
        '
        'panPassOdemknutí
        '
        Me.panPassOdemknutí.Location = New System.Drawing.Point(338, 287)
        Me.panPassOdemknutí.Name = "panPassOdemknutí"
        '
        'panPassOdemknutí.Panel
        '
        Me.panPassOdemknutí.Panel.Controls.Add(Me.tbPassOdemknutí)
        Me.panPassOdemknutí.Panel.Controls.Add(Me.KryptonButton35)
        Me.panPassOdemknutí.Panel.Controls.Add(Me.KryptonLabel55)
        Me.panPassOdemknutí.Panel.Controls.Add(Me.ImageSlider8)
        Me.panPassOdemknutí.Panel.Controls.Add(Me.KryptonHeader19)
        Me.panPassOdemknutí.Size = New System.Drawing.Size(319, 132)
        Me.panPassOdemknutí.TabIndex = 20
        Me.panPassOdemknutí.Visible = false
        '
        'tbPassOdemknutí
        '
        Me.tbPassOdemknutí.Location = New System.Drawing.Point(131, 67)
        Me.tbPassOdemknutí.Name = "tbPassOdemknutí"
        Me.tbPassOdemknutí.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbPassOdemknutí.Size = New System.Drawing.Size(171, 20)
        Me.tbPassOdemknutí.TabIndex = 0
        '
        'KryptonButton35
        '
        Me.KryptonButton35.Location = New System.Drawing.Point(131, 93)
        Me.KryptonButton35.Name = "KryptonButton35"
        Me.KryptonButton35.Size = New System.Drawing.Size(171, 25)
        Me.KryptonButton35.TabIndex = 1
        Me.KryptonButton35.Values.Text = "Pokračovat"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel55.Location = New System.Drawing.Point(129, 41)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(173, 20)
        Me.KryptonLabel55.TabIndex = 5
        Me.KryptonLabel55.Values.Text = "Odemkněte hlavním heslem"
        '
        'ImageSlider8
        '
        Me.ImageSlider8.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.ImageSlider8.Enabled = false
        Me.ImageSlider8.Images.Add(CType(resources.GetObject("ImageSlider8.Images"),System.Drawing.Image))
        Me.ImageSlider8.LayoutMode = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleCenter
        Me.ImageSlider8.Location = New System.Drawing.Point(13, 41)
        Me.ImageSlider8.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.ImageSlider8.LookAndFeel.UseDefaultLookAndFeel = false
        Me.ImageSlider8.Name = "ImageSlider8"
        Me.ImageSlider8.ScrollButtonFadeAnimationTime = 500000
        Me.ImageSlider8.Size = New System.Drawing.Size(110, 77)
        Me.ImageSlider8.TabIndex = 4
        Me.ImageSlider8.Text = "ImageSlider1"
        '
        'KryptonHeader19
        '
        Me.KryptonHeader19.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader19.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader19.Name = "KryptonHeader19"
        Me.KryptonHeader19.Size = New System.Drawing.Size(317, 30)
        CType(Me.KryptonHeader19.StateCommon,ComponentFactory.Krypton.Toolkit.PaletteTripleRedirect).Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188,Byte),Integer),CType(CType(207,Byte),Integer),CType(CType(231,Byte),Integer))
        Me.KryptonHeader19.TabIndex = 0
        Me.KryptonHeader19.Values.Description = ""
        Me.KryptonHeader19.Values.Heading = "Odemknutí chráněného režimu"
        Me.KryptonHeader19.Values.Image = Nothing
        '
        'panZměnaHesla
        '
        Me.panZměnaHesla.Location = New System.Drawing.Point(339, 12)
        Me.panZměnaHesla.Name = "panZměnaHesla"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
