Imports ComponentFactory.Krypton.Toolkit
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.Paint
Imports DevExpress.Utils

Partial Public Class Form1
    Inherits KryptonForm

    ''' <summary>
    ''' Sets each listed tooltip, caption, tab title and header from Lang.ReadString, passing
    ''' LangNow first. It writes control properties, so it must run on the form's UI thread. Call it
    ''' again after LangNow changes. Controls not listed here are never touched, so they keep
    ''' whatever text they had before the switch.
    ''' </summary>
    Public Sub LoadLang()
        ' Tooltips are set through ToolTip1, not a control property, so each call replaces the
        ' tooltip that button had before. This key and the one for KryptonButton2 are the bare
        ' control name, unlike the captions below, which add ".Values.text" or ".text".
        ToolTip1.SetToolTip(KryptonButton36, Lang.ReadString(LangNow, "KryptonButton36", "LangError_10334")) 'Obnovit zámek po zadané době
        ' This key and the next use the msgNNNNN form, and their number equals the LangError_
        ' marker (10318, 10319). The other two tooltip keys carry no number, and their markers are
        ' 10334 and 10337.
        ToolTip1.SetToolTip(KryptonButton17, Lang.ReadString(LangNow, "msg10318", "LangError_10318")) 'Nastavit velikost štítu aplikace (zobrazení skrývaní) - (Maskování)
        ToolTip1.SetToolTip(KryptonButton25, Lang.ReadString(LangNow, "msg10319", "LangError_10319")) 'Vyřešit problém s velikostí štítu aplikace (zobrazení skrývaní) - (Maskování)
        ToolTip1.SetToolTip(KryptonButton2, Lang.ReadString(LangNow, "KryptonButton2", "LangError_10337")) 'Otevřít soubor jako seznam

        ' Each call passes a key and a LangError_ marker. No marker appears twice in this method,
        ' so a marker seen on screen leads back to exactly one line. Keys end in ".Values.text"
        ' where Values.Text is assigned and ".text" where Text is assigned, always with a
        ' lowercase t. A language file entry has to use the key string exactly as written here,
        ' not the property name.
        Me.KryptonLabel37.Values.Text = Lang.ReadString(LangNow, "KryptonLabel37.Values.text", "LangError_10002") 'Sídlo -> Začátek - Vzhled aplikace
        Me.lblVP03.Values.Text = Lang.ReadString(LangNow, "lblVP03.Values.text", "LangError_10003") 'Prázdno
        Me.KryptonLabel26.Values.Text = Lang.ReadString(LangNow, "KryptonLabel26.Values.text", "LangError_10004") 'Počet dní: Sídlo -> Začátek - Verze aplikace
        Me.KryptonLabel2.Values.Text = Lang.ReadString(LangNow, "KryptonLabel2.Values.text", "LangError_10005") 'Platnost: Sídlo -> Začátek - Verze aplikace
        Me.KryptonLabel10.Values.Text = Lang.ReadString(LangNow, "KryptonLabel10.Values.text", "LangError_10006") 'Neomezeně: Sídlo -> Začátek - Verze aplikace
        Me.btnAktualizovat.Values.Text = Lang.ReadString(LangNow, "btnAktualizovat.Values.text", "LangError_10007") 'Aktivace verze apliace (Aktivovat - VP04)
        Me.KryptonLabel52.Values.Text = Lang.ReadString(LangNow, "KryptonLabel52.Values.text", "LangError_10008") 'Obnovit aplikaci vypršela ve tvaru DNÍ (Z důvodů jeli dat omezena - VP04)
        Me.KryptonLabel3.Values.Text = Lang.ReadString(LangNow, "KryptonLabel3.Values.text", "LangError_10009") 'Velikost aplikace: Sídlo -> Začátek - Vzhled aplikace - BARVA
        Me.KryptonColorButton1.Values.Text = Lang.ReadString(LangNow, "KryptonColorButton1.Values.text", "LangError_10010") 'Velikost aplikace: Sídlo -> Začátek - Vzhled aplikace
        ' Checkboxes get two keys. chbBinarky.text goes to Text, then chbBinarky.Values.text goes
        ' to Values.Text, in that order. If the control keeps Text and Values.Text as one value,
        ' the second assignment is the one left on screen. Give both entries the same wording, or
        ' the shown text depends on this order.
        Me.chbBinarky.Text = Lang.ReadString(LangNow, "chbBinarky.text", "LangError_10011") 'Binární (Sídlo -> Nastavení hesla - VP04)
        Me.chbBinarky.Values.Text = Lang.ReadString(LangNow, "chbBinarky.Values.text", "LangError_10012") 'Binární (Sídlo -> Nastavení hesla - VP04) př.0202222200200111000 
        Me.lblVP04.Values.Text = Lang.ReadString(LangNow, "lblVP04.Values.text", "LangError_10013") 'Prázdno
        ' This key has non-ASCII letters, and so do hbtnChráněnýRežim, btnOdstraňteZálohy,
        ' btnUložitKlíč, rbVýchozí, chbMaskovatNašeptávání and HbtnZrušitUpravy. A lookup can only
        ' match if the language file keeps these characters intact through its encoding.
        Me.lblNašeptČasy.Values.Text = Lang.ReadString(LangNow, "lblNašeptČasy.Values.text", "LangError_10014") '0000|0000|0000|0000|0000
        Me.chbCisla.Text = Lang.ReadString(LangNow, "chbCisla.text", "LangError_10015") 'Číselný systém
        Me.chbCisla.Values.Text = Lang.ReadString(LangNow, "chbCisla.Values.text", "LangError_10016") 'Číselný systém
        Me.KryptonLabel41.Values.Text = Lang.ReadString(LangNow, "KryptonLabel41.Values.text", "LangError_10017") 'Změnit heslo (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonLabel28.Values.Text = Lang.ReadString(LangNow, "KryptonLabel28.Values.text", "LangError_10018")
        Me.KryptonLabel15.Values.Text = Lang.ReadString(LangNow, "KryptonLabel15.Values.text", "LangError_10019") 'Heslo pro obnovení hesla je(bylo) (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonLabel9.Values.Text = Lang.ReadString(LangNow, "KryptonLabel9.Values.text", "LangError_10020") 'Heslo (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonLabel62.Values.Text = Lang.ReadString(LangNow, "KryptonLabel62.Values.text", "LangError_10021") 'Text pro nápovědu (Sídlo -> Začátek - Šifrování hesla)
        ' KryptonLabel49 is set through Text with key "KryptonLabel49.text", not Values.Text. Keep
        ' the key suffix in step with the property assigned. A ".Values.text" entry in the file is
        ' not read for this label.
        Me.KryptonLabel49.Text = Lang.ReadString(LangNow, "KryptonLabel49.text", "LangError_10022")
        Me.KryptonButton30.Values.Text = Lang.ReadString(LangNow, "KryptonButton30.Values.text", "LangError_10023") 'Uložit heslo do seznamu (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonButton18.Values.Text = Lang.ReadString(LangNow, "KryptonButton18.Values.text", "LangError_10024") 'Obnovit zámek po zadané době (VP02 - Sídlo -> Začátek - Akce pro hlavní zámek)
        Me.lblHesloZnovu.Values.Text = Lang.ReadString(LangNow, "lblHesloZnovu.Values.text", "LangError_10026") 'Zadaný text větší než platný a neplatný (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonLabel24.Values.Text = Lang.ReadString(LangNow, "KryptonLabel24.Values.text", "LangError_10027") 'Od (Sídlo -> Režimy)
        Me.KryptonLabel34.Values.Text = Lang.ReadString(LangNow, "KryptonLabel34.Values.text", "LangError_10028") 'Prázdno
        ' hbtnChráněnýRežim is cast to ButtonSpec and its Text is set through that type.
        ' HbtnMaskovat, ButtonSpecAny4 and ButtonSpecAny2 are set the same way. Their keys end in
        ' ".text" because no Values object is involved.
        CType(Me.hbtnChráněnýRežim, ButtonSpec).Text = Lang.ReadString(LangNow, "hbtnChráněnýRežim.text", "LangError_10029") 'Chráněný režim (Sídlo -> Režimy - VP01)
        Me.KryptonLabel50.Text = Lang.ReadString(LangNow, "KryptonLabel50.text", "LangError_10030") 'Smazat zálohy
        Me.KryptonButton29.Values.Text = Lang.ReadString(LangNow, "KryptonButton29.Values.text", "LangError_10031") 'Odstraňte zálohy na plochu (Složka: Gold!PassC./PassCage/Backup/smazat)
        Me.KryptonLabel25.Values.Text = Lang.ReadString(LangNow, "KryptonLabel25.Values.text", "LangError_10032") 'Do (Sídlo -> Režimy)
        Me.lblKategorie.Values.Text = Lang.ReadString(LangNow, "lblKategorie.Values.text", "LangError_10033") 'Kategorie (Sídlo -> Oblíbené (kategorie))
        Me.KryptonLabel22.Values.Text = Lang.ReadString(LangNow, "KryptonLabel22.Values.text", "LangError_10034") '(Sídlo -> Režimy)
        Me.KryptonLabel11.Values.Text = Lang.ReadString(LangNow, "KryptonLabel11.Values.text", "LangError_10035") 'vložit malé písmena (Sídlo -> Začátek - Šifrování hesla)
        Me.chbMalaPismena.Text = Lang.ReadString(LangNow, "chbMalaPismena.text", "LangError_10036") 'Číselný systém (Sídlo -> Začátek - Šifrování hesla)
        Me.chbMalaPismena.Values.Text = Lang.ReadString(LangNow, "chbMalaPismena.Values.text", "LangError_10037") 'Číselný systém
        Me.lblNašepMasko.Values.Text = Lang.ReadString(LangNow, "lblNašepMasko.Values.text", "LangError_10038") '0000|0000|0000|0000|0000
        CType(Me.HbtnMaskovat, ButtonSpec).Text = Lang.ReadString(LangNow, "HbtnMaskovat.text", "LangError_10039") 'Maskovat - Povolit (Sídlo -> Režimy - VP00)
        Me.KryptonLabel39.Values.Text = Lang.ReadString(LangNow, "KryptonLabel39.Values.text", "LangError_10040") 'Prázdno
        ' Tab pages are set through Text without Me., with keys of the form "XtraTabPageN.text".
        ' Tab pages 1 to 5, 9 and 10 are the only ones set here.
        XtraTabPage3.Text = Lang.ReadString(LangNow, "XtraTabPage3.text", "LangError_10041") 'Chráněný režim (Sídlo -> Režimy)
        Me.KryptonButton23.Values.Text = Lang.ReadString(LangNow, "KryptonButton23.Values.text", "LangError_10042") 'btnPomočVP01 (Režimy - Režimy - VP01 Sídlo -> Režimy)
        Me.KryptonButton33.Values.Text = Lang.ReadString(LangNow, "KryptonButton33.Values.text", "LangError_10043") 'btnPomočVP03 (Režimy - Režimy - VP01 Sídlo -> Režimy)
        Me.lblVP01.Values.Text = Lang.ReadString(LangNow, "lblVP01.Values.text", "LangError_10044") 'Prázdno
        Me.KryptonButton34.Values.Text = Lang.ReadString(LangNow, "KryptonButton34.Values.text", "LangError_10045") 'btnPomočVP04 (Režimy - Režimy - VP01 Sídlo -> Režimy)
        Me.KryptonButton3.Values.Text = Lang.ReadString(LangNow, "KryptonButton3.Values.text", "LangError_10046") 'btnPomočVP02 (Režimy - Režimy - VP01 Sídlo -> Režimy)
        XtraTabPage4.Text = Lang.ReadString(LangNow, "XtraTabPage4.text", "LangError_10047") 'Kategorie modů (Sídlo -> Režimy)
        Me.KryptonButton16.Values.Text = Lang.ReadString(LangNow, "KryptonButton16.Values.text", "LangError_10048") 'btnNápověda (Sídlo -> Kategorie modů)
        Me.KryptonButton37.Values.Text = Lang.ReadString(LangNow, "KryptonButton37.Values.text", "LangError_10049") 'doplnit (Sídlo -> Kategorie modů)
        Me.KryptonButton22.Values.Text = Lang.ReadString(LangNow, "KryptonButton22.Values.text", "LangError_10050") 'Vyberte/Nahrajte soubor... (Sídlo -> Nastavit logo)
        XtraTabPage9.Text = Lang.ReadString(LangNow, "XtraTabPage9.text", "LangError_10051") 'Správa zámku (Sídlo -> Nastavit logo)
        Me.KryptonLabel42.Values.Text = Lang.ReadString(LangNow, "KryptonLabel42.Values.text", "LangError_10052") 'Disk:(Místní, Vyměnitelný datový nosič, Pevný disk, síťová jednotka, ...) (Sídlo -> Správa zámku)
        Me.KryptonLabel19.Text = Lang.ReadString(LangNow, "KryptonLabel19.text", "LangError_10053")
        Me.KryptonLabel17.Values.Text = Lang.ReadString(LangNow, "KryptonLabel17.Values.text", "LangError_10054") 'Název modu: (Sídlo -> Správa zámku)
        Me.KryptonLabel51.Values.Text = Lang.ReadString(LangNow, "KryptonLabel51.Values.text", "LangError_10055") 'Automaticky ukladat zámky u kterých jsou změny (Sídlo -> Správa zámku)
        XtraTabPage10.Text = Lang.ReadString(LangNow, "XtraTabPage10.text", "LangError_10056") 'Odložit (Sídlo -> Správa zámku)
        Me.KryptonButton10.Values.Text = Lang.ReadString(LangNow, "KryptonButton10.Values.text", "LangError_10057") 'Zobrazit chybějící uložené zámky (Sídlo -> Nastavit logo)
        Me.KryptonLabel55.Values.Text = Lang.ReadString(LangNow, "KryptonLabel55.Values.text", "LangError_10058") 'Prázdno
        Me.KryptonButton28.Values.Text = Lang.ReadString(LangNow, "KryptonButton28.Values.text", "LangError_10059") 'btnUkázatExplorer (Sídlo -> Nastavit logo)
        ' The existing comment gives this button the same wording as KryptonButton29, but the two
        ' read separate keys (markers 10031 and 10060). Changing one entry in the file leaves the
        ' other unchanged.
        Me.btnOdstraňteZálohy.Values.Text = Lang.ReadString(LangNow, "btnOdstraňteZálohy.Values.text", "LangError_10060") 'Odstraňte zálohy na plochu (Složka: Gold!PassC./PassCage/Backup/smazat) (Zámky -> Smazat zálohu)
        Me.lblMnohoZáloh.Values.Text = Lang.ReadString(LangNow, "lblMnohoZáloh.Values.text", "LangError_10061") 'Back00006 (Zámky -> Smazat zálohu)
        Me.KryptonLabel7.Values.Text = Lang.ReadString(LangNow, "KryptonLabel7.Values.text", "LangError_10062") 'Jeho cílem je pomoc uživatelům při vytvoření těchto budoucích hesel.
        Me.KryptonLabel16.Values.Text = Lang.ReadString(LangNow, "KryptonLabel16.Values.text", "LangError_10063") 'Vytvoření velmi slabých a silných hesel
        Me.KryptonLabel5.Text = Lang.ReadString(LangNow, "KryptonLabel5.text", "LangError_10064") 'Používejte jednoduchá hesla na zamknuté zámky (Sídlo Gold!PassCage 3 - System) (Sídlo Gold!PassCage 3)
        Me.btnAktOnline.Values.Text = Lang.ReadString(LangNow, "btnAktOnline.Values.text", "LangError_10065") 'Aktivovat kód (Nastavení Gold!PassCage 3 - Online aktivace)
        Me.KryptonLabel1.Values.Text = Lang.ReadString(LangNow, "KryptonLabel1.Values.text", "LangError_10066") 'Prázdno (Nastavení Gold!PassCage 3 - Online aktivace)
        Me.KryptonButton6.Values.Text = Lang.ReadString(LangNow, "KryptonButton6.Values.text", "LangError_10067") 'Reset hesla Gold!PassCage 3 (Nastavení Gold!PassCage 3)
        Me.KryptonButton27.Values.Text = Lang.ReadString(LangNow, "KryptonButton27.Values.text", "LangError_10068") 'Otevřít výchozí zámek (Nastavení Gold!PassCage 3)
        CType(Me.ButtonSpecAny4, ButtonSpec).Text = Lang.ReadString(LangNow, "ButtonSpecAny4.text", "LangError_10069") 'Aktivovat (Nastavení Gold!PassCage 3 - Online aktivace)
        Me.lblOnlineAktivace.Values.Text = Lang.ReadString(LangNow, "lblOnlineAktivace.Values.text", "LangError_10071") 'Zadejte kód (Nastavení Gold!PassCage 3 - Online aktivace)
        Me.KryptonLabel40.Text = Lang.ReadString(LangNow, "KryptonLabel40.text", "LangError_10072") 'Online aktivace (Nastavení Gold!PassCage 3)
        Me.KryptonLabel58.Values.Text = Lang.ReadString(LangNow, "KryptonLabel58.Values.text", "LangError_10073") 'Prázdno Gold!PassCage 3 (Nastavení Gold!PassCage 3 - Hlavní heslo aplikace) 
        Me.KryptonLabel54.Values.Text = Lang.ReadString(LangNow, "KryptonLabel54.Values.text", "LangError_10074") 'Prázdno Gold!PassCage 3 (Nastavení Gold!PassCage 3 - Bezpečnostní otázka) 
        Me.KryptonButton35.Values.Text = Lang.ReadString(LangNow, "KryptonButton35.Values.text", "LangError_10075") 'Otevřít ke čtení (Nastavení Gold!PassCage 3 - Zálohování a obnovení archivu)
        Me.KryptonButton8.Values.Text = Lang.ReadString(LangNow, "KryptonButton8.Values.text", "LangError_10076") 'Vytvořit zálohu (Nastavení Gold!PassCage 3 - Zálohování a obnovení archivu)
        Me.KryptonButton5.Values.Text = Lang.ReadString(LangNow, "KryptonButton5.Values.text", "LangError_10077") 'Obnovit zálohu (Nastavení Gold!PassCage 3 - Zálohování a obnovení archivu)
        Me.KryptonLabel20.Values.Text = Lang.ReadString(LangNow, "KryptonLabel20.Values.text", "LangError_10078") 'Nápověda (Nápověda - Pro začátečníky)
        Me.btnVP01.Values.Text = Lang.ReadString(LangNow, "btnVP01.Values.text", "LangError_10079") 'VP01 - Prázdno (Nastavení Gold!PassCage 3)
        Me.KryptonLabel29.Values.Text = Lang.ReadString(LangNow, "KryptonLabel29.Values.text", "LangError_10080") 'Prázdno (Nápověda - Pro začátečníky)
        Me.KryptonLabel21.Values.Text = Lang.ReadString(LangNow, "KryptonLabel21.Values.text", "LangError_10081") 'Obnovit Gold!PassCage 3 můžete i online.
        Me.lblAktualizovat.Values.Text = Lang.ReadString(LangNow, "lblAktualizovat.Values.text", "LangError_10082") 'Zadejte/vyplňte povinná pole
        Me.KryptonButton39.Values.Text = Lang.ReadString(LangNow, "KryptonButton39.Values.text", "LangError_10083") 'Import jazyka (Nastavení Gold!PassCage 3 - Nastavení jazyka)
        Me.KryptonButton38.Values.Text = Lang.ReadString(LangNow, "KryptonButton38.Values.text", "LangError_10084") 'Export jazyka (Nastavení Gold!PassCage 3 - Nastavení jazyka)
        Me.KryptonLabel4.Text = Lang.ReadString(LangNow, "KryptonLabel4.text", "LangError_10085") 'Automaticky se uloží a uvede do platnosti (Sídlo -> Začátek - Vzhled aplikace)
        Me.KryptonButton1.Values.Text = Lang.ReadString(LangNow, "KryptonButton1.Values.text", "LangError_10086") 'Zapnout klip (Sídlo -> Začátek)
        Me.lblVP02.Values.Text = Lang.ReadString(LangNow, "lblVP02.Values.text", "LangError_10087") 'Prázdno
        Me.KryptonButton19.Values.Text = Lang.ReadString(LangNow, "KryptonButton19.Values.text", "LangError_10088") 'btnObnovitHlavníZámek (Sídlo -> Začátek)
        Me.KryptonLabel45.Values.Text = Lang.ReadString(LangNow, "KryptonLabel45.Values.text", "LangError_10089") 'Vaše heslo bylo prolomeno do 10 sekund (Nápověda - Bezpečné hesla)
        XtraTabPage1.Text = Lang.ReadString(LangNow, "XtraTabPage1.text", "LangError_10090") 'Začátek
        Me.KryptonLabel30.Values.Text = Lang.ReadString(LangNow, "KryptonLabel30.Values.text", "LangError_10092") 'Vytvoření chráněného režimu bez jakékoliv záruky.
        Me.KryptonButton9.Values.Text = Lang.ReadString(LangNow, "KryptonButton9.Values.text", "LangError_10093") 'Dočasné heslo (Sídlo -> Režimy - VP01)
        Me.KryptonLabel53.Text = Lang.ReadString(LangNow, "KryptonLabel53.text", "LangError_10094") 'Přiřazená hesla. Po uložení modu s heslem nelze tato dát odstranit. (Sídlo -> Režimy)
        Me.chbSpecMalPis.Text = Lang.ReadString(LangNow, "chbSpecMalPis.text", "LangError_10096") 'Přidat speciální znaky do malých písmen ( (9: ) (Sídlo -> Začátek - Šifrování hesla)
        Me.chbSpecMalPis.Values.Text = Lang.ReadString(LangNow, "chbSpecMalPis.Values.text", "LangError_10097") 'Malá písmena: Přidat speciální znaky do malých písmen ( 
        Me.chbSpecVelPis.Text = Lang.ReadString(LangNow, "chbSpecVelPis.text", "LangError_10098") 'Přidat speciální znaky do velkých písmen (Sídlo -> Začátek - Šifrování hesla) Př.xXbdfdfdsrTTrte:
        Me.chbSpecVelPis.Values.Text = Lang.ReadString(LangNow, "chbSpecVelPis.Values.text", "LangError_10099") 'Velká písmena: Přidat speciální znaky do velkých písmen (:
        Me.chbSpecZnaky.Text = Lang.ReadString(LangNow, "chbSpecZnaky.text", "LangError_10100") 'Přidat menší znaky (Sídlo -> Začátek - Šifrování hesla)
        Me.chbSpecZnaky.Values.Text = Lang.ReadString(LangNow, "chbSpecZnaky.Values.text", "LangError_10101") 'Přidat menší znaky
        XtraTabPage2.Text = Lang.ReadString(LangNow, "XtraTabPage2.text", "LangError_10102") 'Slabé heslo (Šifrování - Hesla - Sídlo -> Začátek)
        Me.btnVP00.Values.Text = Lang.ReadString(LangNow, "btnVP00.Values.text", "LangError_10104") 'VP00 - Prázdno
        Me.KryptonLabel36.Values.Text = Lang.ReadString(LangNow, "KryptonLabel36.Values.text", "LangError_10105") 'Prázdno
        Me.KryptonLabel63.Values.Text = Lang.ReadString(LangNow, "KryptonLabel63.Values.text", "LangError_10106") 'Prázdno
        Me.KryptonButton24.Values.Text = Lang.ReadString(LangNow, "KryptonButton24.Values.text", "LangError_10107") 'Maskovat kategorie
        Me.KryptonLabel44.Values.Text = Lang.ReadString(LangNow, "KryptonLabel44.Values.text", "LangError_10108") 'Neomezeně
        Me.KryptonLabel31.Values.Text = Lang.ReadString(LangNow, "KryptonLabel31.Values.text", "LangError_10110")
        Me.KryptonButton21.Values.Text = Lang.ReadString(LangNow, "KryptonButton21.Values.text", "LangError_10111") 'Obnovit soubor (Nastavení Gold!PassCage 3 - Úklid)
        Me.btnUložitKlíč.Values.Text = Lang.ReadString(LangNow, "btnUložitKlíč.Values.text", "LangError_10112") 'Uložit klíč (VP03 - Sídlo -> Začátek - Akce pro hlavní zámek)
        ' hbtnUložit is assigned through Values.Text with no ButtonSpec cast, unlike
        ' hbtnChráněnýRežim and HbtnMaskovat. Its key ends in ".Values.text", so a ".text" entry
        ' would not be read.
        Me.hbtnUložit.Values.Text = Lang.ReadString(LangNow, "hbtnUložit.Values.text", "LangError_10113") 'Uložit změny do záznamu (Sídlo -> Začátek - Akce pro hlavní zámek)
        Me.KryptonButton15.Values.Text = Lang.ReadString(LangNow, "KryptonButton15.Values.text", "LangError_10114") 'Tento PDF soubor není možné otevřít (PDF)
        Me.KryptonButton32.Values.Text = Lang.ReadString(LangNow, "KryptonButton32.Values.text", "LangError_10115") 'Rozbalit soubor (.zip)
        Me.KryptonLabel32.Values.Text = Lang.ReadString(LangNow, "KryptonLabel32.Values.text", "LangError_10116") 'Komprimace : ZIP archivy používají ke zmenšení velikosti souborů Deflationové kombinace
        Me.KryptonButton11.Values.Text = Lang.ReadString(LangNow, "KryptonButton11.Values.text", "LangError_10117") 'Pokúsiť sa obnoviť (Nastavení Gold!PassCage 3)
        Me.KryptonLabel35.Values.Text = Lang.ReadString(LangNow, "KryptonLabel35.Values.text", "LangError_10118") 'Prázdno
        Me.KryptonLabel12.Text = Lang.ReadString(LangNow, "KryptonLabel12.text", "LangError_10119") 'Velká písmena (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonLabel33.Text = Lang.ReadString(LangNow, "KryptonLabel33.text", "LangError_10120")
        Me.chbVelkaPismena.Text = Lang.ReadString(LangNow, "chbVelkaPismena.text", "LangError_10121") 'Vložit velkých písmen neující s menším VP03 (Sídlo -> Začátek)
        Me.chbVelkaPismena.Values.Text = Lang.ReadString(LangNow, "chbVelkaPismena.Values.text", "LangError_10122") 'Vložit velkých písmen neující s menším VP03
        Me.KryptonLabel38.Values.Text = Lang.ReadString(LangNow, "KryptonLabel38.Values.text", "LangError_10123") 'Prázdno
        Me.KryptonRadioButton2.Values.Text = Lang.ReadString(LangNow, "KryptonRadioButton2.Values.text", "LangError_10124") 'a oddělovačem (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonLabel46.Values.Text = Lang.ReadString(LangNow, "KryptonLabel46.Values.text", "LangError_10125") 'Dočasné heslo zámku nelze po restartu aplikace obnovit. (Sídlo -> Režimy - VP01)
        Me.KryptonLabel61.Values.Text = Lang.ReadString(LangNow, "KryptonLabel61.Values.text", "LangError_10126") 'Prázdno
        Me.KryptonButton31.Values.Text = Lang.ReadString(LangNow, "KryptonButton31.Values.text", "LangError_10127") 'Smazat zálohu (Nastavení Gold!PassCage 3 - Úklid)
        Me.KryptonLabel43.Values.Text = Lang.ReadString(LangNow, "KryptonLabel43.Values.text", "LangError_10128") 'Název modu: (Sídlo -> Správa zámku)
        Me.KryptonButton20.Values.Text = Lang.ReadString(LangNow, "KryptonButton20.Values.text", "LangError_10129") 'Historie (Nastavení Gold!PassCage 3 - Úklid)
        ' rbVýchozí and KryptonRadioButton2 are radio buttons set only through Values.Text, so
        ' each needs just one entry. Checkboxes need two.
        Me.rbVýchozí.Values.Text = Lang.ReadString(LangNow, "rbVýchozí.Values.text", "LangError_10130") 'Výchozí (Sídlo -> Začátek - Šifrování hesla)
        Me.btnVyřešit.Values.Text = Lang.ReadString(LangNow, "btnVyřešit.Values.text", "LangError_10131") 'Prázdno (Sídlo -> Začátek - Šifrování hesla)
        Me.KryptonButton40.Values.Text = Lang.ReadString(LangNow, "KryptonButton40.Values.text", "LangError_10132") 'Odstranit mód (Zámky -> mód -> Odstranit mód)
        Me.KryptonButton7.Values.Text = Lang.ReadString(LangNow, "KryptonButton7.Values.text", "LangError_10134") 'Extrahovat soubory (Nástroje Gold!PassCage 3)
        Me.KryptonButton12.Values.Text = Lang.ReadString(LangNow, "KryptonButton12.Values.text", "LangError_10135") 'Přejmenovat soubory (Nástroje Gold!PassCage 3)
        Me.KryptonLabel59.Values.Text = Lang.ReadString(LangNow, "KryptonLabel59.Values.text", "LangError_10136") 'Prázdno
        Me.KryptonLabel60.Values.Text = Lang.ReadString(LangNow, "KryptonLabel60.Values.text", "LangError_10137") 'Nastavení maskovat stáhnout maskovací nástroje
        XtraTabPage5.Text = Lang.ReadString(LangNow, "XtraTabPage5.text", "LangError_10138") 'Nastavení (Nastavení Gold!PassCage 3)
        Me.KryptonLabel56.Values.Text = Lang.ReadString(LangNow, "KryptonLabel56.Values.text", "LangError_10139") 'Nastavit Gold!PassCage 3 jako výchozí program, který se otevře při spuštění Windows (Nastavení Gold!PassCage 3)
        Me.KryptonLabel23.Values.Text = Lang.ReadString(LangNow, "KryptonLabel23.Values.text", "LangError_10140") 'Nastavení oddělovače (Nastavení Gold!PassCage 3)
        Me.KryptonLabel8.Values.Text = Lang.ReadString(LangNow, "KryptonLabel8.Values.text", "LangError_10141") 'Automaticky generovat zvláštní znaky (Nastavení Gold!PassCage 3)
        ' As with the other checkboxes, chbZaklZnaky reads two keys (10142, 10143). A language
        ' file that has only one of them leaves the other property with whatever ReadString
        ' returns for a missing key.
        Me.chbZaklZnaky.Text = Lang.ReadString(LangNow, "chbZaklZnaky.text", "LangError_10142") 'Zobrazit základní znaky (Nastavení Gold!PassCage 3)
        Me.chbZaklZnaky.Values.Text = Lang.ReadString(LangNow, "chbZaklZnaky.Values.text", "LangError_10143") 'Zobrazit základní znaky (Nastavení Gold!PassCage 3)
        Me.KryptonLabel47.Text = Lang.ReadString(LangNow, "KryptonLabel47.text", "LangError_10144") 'Odstranit nepotřebné soubory
        Me.KryptonLabel57.Values.Text = Lang.ReadString(LangNow, "KryptonLabel57.Values.text", "LangError_10145") 'Prázdno
        Me.chbAutoBackUp.Text = Lang.ReadString(LangNow, "chbAutoBackUp.text", "LangError_10146") 'Automaticky zálohovat zámky (Nastavení Gold!PassCage 3)
        Me.chbAutoBackUp.Values.Text = Lang.ReadString(LangNow, "chbAutoBackUp.Values.text", "LangError_10147") 'Automaticky zálohovat zámky (Nastavení Gold!PassCage 3)
        Me.KryptonLabel14.Values.Text = Lang.ReadString(LangNow, "KryptonLabel14.Values.text", "LangError_10148") 'Automaticky načíst a to do 5. minuty stisknutim ČAS note (Sídlo - Začátek - Šifrování hesla)
        Me.chbMaskovatNašeptávání.Text = Lang.ReadString(LangNow, "chbMaskovatNašeptávání.text", "LangError_10149") 'Maskovat nápovědu hesla (Nastavení Gold!PassCage 3)
        Me.chbMaskovatNašeptávání.Values.Text = Lang.ReadString(LangNow, "chbMaskovatNašeptávání.Values.text", "LangError_10150") 'Maskovat nápovědu hesla (Nastavení Gold!PassCage 3)
        Me.chbGrEff.Text = Lang.ReadString(LangNow, "chbGrEff.text", "LangError_10151") 'Zobrazit grafické efekty (Nastavení Gold!PassCage 3)
        Me.chbGrEff.Values.Text = Lang.ReadString(LangNow, "chbGrEff.Values.text", "LangError_10152") 'Zobrazit grafické efekty (Nastavení Gold!PassCage 3)
        Me.chbOnTop.Text = Lang.ReadString(LangNow, "chbOnTop.text", "LangError_10153") 'Zobrazit v popředí (Sídlo - Začátek)
        Me.chbOnTop.Values.Text = Lang.ReadString(LangNow, "chbOnTop.Values.text", "LangError_10154") 'Zobrazit v popředí (Sídlo - Začátek)
        Me.chbOnTask.Text = Lang.ReadString(LangNow, "chbOnTask.text", "LangError_10155") 'Načíst uloženou pozici (Sídlo - Začátek)
        Me.chbOnTask.Values.Text = Lang.ReadString(LangNow, "chbOnTask.Values.text", "LangError_10156") 'Načíst uloženou pozici (Sídlo - Začátek)
        Me.KryptonLabel27.Values.Text = Lang.ReadString(LangNow, "KryptonLabel27.Values.text", "LangError_10157") 'Prázdno
        Me.btnVP02.Values.Text = Lang.ReadString(LangNow, "btnVP02.Values.text", "LangError_10158") 'VP02 - Prázdno
        ' ButtonSpecAny2 takes the same ButtonSpec cast as ButtonSpecAny4 above. Its key uses
        ' ".text" even though other Krypton controls in this method use ".Values.text".
        CType(Me.ButtonSpecAny2, ButtonSpec).Text = Lang.ReadString(LangNow, "ButtonSpecAny2.text", "LangError_10159") 'Odstranit dočasný zámek (Sídlo - Začátek - Akce pro dočasný zámek)
        Me.KryptonButton13.Values.Text = Lang.ReadString(LangNow, "KryptonButton13.Values.text", "LangError_10160") 'Nastavit výchozí pozici (Sídlo - Začátek)
        Me.KryptonLabel13.Values.Text = Lang.ReadString(LangNow, "KryptonLabel13.Values.text", "LangError_10161") 'Prázdno
        ' HbtnZrušitUpravy is set through Values.Text like hbtnUložit. Its key has non-ASCII
        ' letters, so the encoding note above applies.
        Me.HbtnZrušitUpravy.Values.Text = Lang.ReadString(LangNow, "HbtnZrušitUpravy.Values.text", "LangError_10162") 'Zrušit úpravy (Sídlo - Začátek - Akce pro dočasný zámek)
        Me.KryptonButton14.Values.Text = Lang.ReadString(LangNow, "KryptonButton14.Values.text", "LangError_10163") 'Nastavit automaticky (Sídlo - Začátek)
        Me.KryptonButton4.Values.Text = Lang.ReadString(LangNow, "KryptonButton4.Values.text", "LangError_10164") 'Prázdno
        ' Headers get their main text through Text from "KryptonHeaderN.text". KryptonHeader3 and
        ' KryptonHeader4 also get a Description further down from separate keys, so each of those
        ' two needs two entries.
        Me.KryptonHeader3.Text = Lang.ReadString(LangNow, "KryptonHeader3.text", "LangError_10165") 'Vaše oblíbené (Sídlo - Oblíbené)
        Me.KryptonHeader2.Text = Lang.ReadString(LangNow, "KryptonHeader2.text", "LangError_10166") 'Základní (Sídlo -> Kategorie modů)
        Me.KryptonHeader17.Text = Lang.ReadString(LangNow, "KryptonHeader17.text", "LangError_10167") 'Základní (Sídlo - Ikony nástrojů Sídlo a stránka)
        Me.KryptonHeader12.Text = Lang.ReadString(LangNow, "KryptonHeader12.text", "LangError_10168") 'Nároky (Sídlo - Správa zámků)
        Me.KryptonHeader5.Text = Lang.ReadString(LangNow, "KryptonHeader5.text", "LangError_10169") '(Sídlo - Šifrování hesla)
        Me.KryptonHeader6.Text = Lang.ReadString(LangNow, "KryptonHeader6.text", "LangError_10170") 'Zvláštní znaky
        Me.KryptonHeader11.Text = Lang.ReadString(LangNow, "KryptonHeader11.text", "LangError_10171") '(Sídlo - Správa zámků)
        ' lblFav01 to lblFav07 show the same wording in the existing comments, but each reads its
        ' own key and marker (10172 to 10178). A translation therefore needs seven entries, and
        ' editing one label's entry changes only that label.
        Me.lblFav01.Text = Lang.ReadString(LangNow, "lblFav01.text", "LangError_10172") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.lblFav02.Text = Lang.ReadString(LangNow, "lblFav02.text", "LangError_10173") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.lblFav03.Text = Lang.ReadString(LangNow, "lblFav03.text", "LangError_10174") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.lblFav04.Text = Lang.ReadString(LangNow, "lblFav04.text", "LangError_10175") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.lblFav05.Text = Lang.ReadString(LangNow, "lblFav05.text", "LangError_10176") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.lblFav06.Text = Lang.ReadString(LangNow, "lblFav06.text", "LangError_10177") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.lblFav07.Text = Lang.ReadString(LangNow, "lblFav07.text", "LangError_10178") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie)
        Me.KryptonHeader4.Text = Lang.ReadString(LangNow, "KryptonHeader4.text", "LangError_10179") 'Kategorie (Sídlo - Oblíbené)
        Me.KryptonHeader19.Text = Lang.ReadString(LangNow, "KryptonHeader19.text", "LangError_10180") 'Seznam modů (Zámky - Mody)
        Me.KryptonHeader15.Text = Lang.ReadString(LangNow, "KryptonHeader15.text", "LangError_10181") 'Nastavení hesla (Sídlo - Správa zámků)
        Me.KryptonHeader9.Text = Lang.ReadString(LangNow, "KryptonHeader9.text", "LangError_10182") 'Smazat zálohu (Zámky)
        ' khLogin is a header set through Text. Its existing comment gives the same wording as
        ' XtraTabPage3 and hbtnChráněnýRežim, but it reads its own key (marker 10183).
        Me.khLogin.Text = Lang.ReadString(LangNow, "khLogin.text", "LangError_10183") 'Chráněný režim (Sídlo -> Režimy)
        Me.KryptonHeader25.Text = Lang.ReadString(LangNow, "KryptonHeader25.text", "LangError_10184") 'Archiv (Archiv)
        Me.KryptonHeader1.Text = Lang.ReadString(LangNow, "KryptonHeader1.text", "LangError_10185") 'Jednodušší režimy (Režimy (model modu))
        ' lbAll, KryptonLabel65 and KryptonLabel67 share wording in the existing comments but read
        ' three separate keys (10186, 10194, 10195).
        Me.lbAll.Text = Lang.ReadString(LangNow, "lbAll.text", "LangError_10186") 'Kategorie vyberete ve verzi
        Me.KryptonHeader18.Text = Lang.ReadString(LangNow, "KryptonHeader18.text", "LangError_10187") 'Sídlo v PassCage 3 (Ikony nástrojů Sídlo a stránka)
        Me.KryptonHeader13.Text = Lang.ReadString(LangNow, "KryptonHeader13.text", "LangError_10188") 'Správa zámku (Sídlo - Správa zámků)
        Me.KryptonHeader20.Text = Lang.ReadString(LangNow, "KryptonHeader20.text", "LangError_10189") 'Složky (Režimy)
        Me.KryptonHeader14.Text = Lang.ReadString(LangNow, "KryptonHeader14.text", "LangError_10190") 'Akce pro hlavní zámek (Sídlo)
        Me.KryptonHeader8.Text = Lang.ReadString(LangNow, "KryptonHeader8.text", "LangError_10191") 'Spuštění a dočasný zámek (Sídlo)
        Me.KryptonHeader16.Text = Lang.ReadString(LangNow, "KryptonHeader16.text", "LangError_10192") 'Vzhled aplikace, verze aplikace (Sídlo)
        Me.KryptonHeader10.Text = Lang.ReadString(LangNow, "KryptonHeader10.text", "LangError_10193") 'Obnovení hlavního hesla (Sídlo)
        Me.KryptonLabel65.Text = Lang.ReadString(LangNow, "KryptonLabel65.text", "LangError_10194") 'Kategorie vyberete ve verzi
        Me.KryptonLabel67.Text = Lang.ReadString(LangNow, "KryptonLabel67.text", "LangError_10195") 'Kategorie vyberete ve verzi
        ' Values is cast to HeaderValuesBase to reach Description, which is separate from the
        ' header's Text set earlier from "KryptonHeader3.text". The Description key ends in
        ' ".Values.Description", so both header entries must be present for the header to be fully
        ' translated.
        CType(Me.KryptonHeader3.Values, HeaderValuesBase).Description = Lang.ReadString(LangNow, "KryptonHeader3.Values.Description", "LangError_10196") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie) (Sídlo - Oblíbené)
        CType(Me.KryptonHeader4.Values, HeaderValuesBase).Description = Lang.ReadString(LangNow, "KryptonHeader4.Values.Description", "LangError_10197") 'Kategorie vyberete ve verzi: Sídlo -> Oblíbené (kategorie) (Sídlo - Oblíbené)

        ' Marker 10344 lies outside the 10002–10197 run used above, as do the tooltip markers
        ' 10318–10337. A new entry should take a number not already used in this method, so every
        ' marker still maps to one line.
        Me.KryptonLabel64.Text = Lang.ReadString(LangNow, "KryptonLabel64.text", "LangError_10344") 'Nepoužívejte'.'ve složce SendTo - verze pro EXE (Uvítání)

    End Sub
End Class
