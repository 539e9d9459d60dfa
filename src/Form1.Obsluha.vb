Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.Text
Imports Ionic.Zip
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Form1

#Region "Promenne obsluhy"
    'Záznamy v paměti: název -> {jméno, heslo, adresa, poznámka, kategorie}
    Private záznamy As New SortedDictionary(Of String, String())
    'Klíč odvozený z hlavního hesla (po přihlášení)
    Private klíč As Byte()
    'Obrázek zvoleného stylu pozadí
    Private pozadí As Image
    'Kde pokračuje tisk poznámky
    Private tiskOd As Integer
    ''' <summary>
    ''' Section that holds the salt, the password check value and the private note. Every other
    ''' section in the data file is one record, which is why NačístZáznamy skips this name and
    ''' ZeptatSeNaNázev refuses it as a record name.
    ''' </summary>
    Private Const OddílSouboru As String = "GoldPassCage"
    ''' <summary>
    ''' File name that NastavitSložku and PřesunoutData join to either the application folder or the
    ''' chosen folder.
    ''' </summary>
    Private Const NázevSouboru As String = "Hesla.gpc"
#End Region

#Region "Šifrování a datový soubor"
    ''' <summary>64 bajtů z hlavního hesla a soli: prvních 32 je klíč AES, zbytek ověřuje heslo.</summary>
    Private Shared Function OdvoditKlíč(heslo As String, sůl As Byte()) As Byte()
        ' PBKDF2 through Rfc2898DeriveBytes with 20000 iterations. The same password and salt
        ' always give the same bytes, which is what lets OvěřitHeslo recompute and compare the
        ' stored tail.
        Using kdf As New Rfc2898DeriveBytes(heslo, sůl, 20000)
            ' 64 bytes are produced: bytes 0–31 become the AES-256 key in Zašifrovat and
            ' Dešifrovat, and bytes 32–63 are stored as "Ověření" in Base64.
            Return kdf.GetBytes(64)
        End Using
    End Function

    ''' <summary>
    ''' Encrypts one field with the Aes defaults (CBC, PKCS7) and stores Base64 of the IV followed
    ''' by the ciphertext. Example: a 5-byte UTF-8 value pads to one 16-byte block, so 16 IV bytes
    ''' plus 16 cipher bytes give 32 bytes, which is 44 Base64 characters. A Nothing text is
    ''' encrypted as "".
    ''' </summary>
    Private Shared Function Zašifrovat(text As String, klíč As Byte()) As String
        Using aes As Aes = Aes.Create()
            aes.Key = klíč.Take(32).ToArray()
            ' A fresh random IV on every call means the same value encrypted twice gives different
            ' text. The IV has to travel with the data because Dešifrovat takes it from the first
            ' 16 bytes.
            aes.GenerateIV()
            Dim data = Encoding.UTF8.GetBytes(If(text, ""))
            Dim šifra = aes.CreateEncryptor().TransformFinalBlock(data, 0, data.Length)
            Return Convert.ToBase64String(aes.IV.Concat(šifra).ToArray())
        End Using
    End Function

    ''' <summary>
    ''' Reverses Zašifrovat. An empty stored value returns "" at once, which also covers keys
    ''' missing from the INI, since they are read with "" as the default. Text that is not valid
    ''' Base64 throws FormatException from Convert.
    ''' </summary>
    Private Shared Function Dešifrovat(text As String, klíč As Byte()) As String
        If text = "" Then Return ""
        Dim data = Convert.FromBase64String(text)
        Using aes As Aes = Aes.Create()
            aes.Key = klíč.Take(32).ToArray()
            aes.IV = data.Take(16).ToArray()
            Return Encoding.UTF8.GetString(aes.CreateDecryptor().TransformFinalBlock(data, 16, data.Length - 16))
        End Using
    End Function

    ''' <summary>Klíč k souboru, když heslo sedí, jinak Nothing.</summary>
    Private Shared Function OvěřitHeslo(soubor As workIni.IniReader, heslo As String) As Byte()
        ' If there is no salt, the file is missing, empty or not in this format. Returning Nothing
        ' makes callers treat that case exactly like a wrong password.
        Dim sůl = soubor.ReadString(OddílSouboru, "Sůl", "")
        If sůl = "" Then Return Nothing
        ' Derives the key again with the stored salt; only the right password reproduces the
        ' stored check bytes.
        Dim k = OdvoditKlíč(heslo, Convert.FromBase64String(sůl))
        ' Compares the Base64 of bytes 32–63 with "Ověření". The first 32 bytes, which are the
        ' actual key, are never written to the file.
        If Convert.ToBase64String(k.Skip(32).ToArray()) <> soubor.ReadString(OddílSouboru, "Ověření", "") Then Return Nothing
        Return k
    End Function

    ''' <summary>
    ''' Builds one five-element array per section other than OddílSouboru. Positions 0–4 are name,
    ''' password, address, note and category, in the same key order UložitSoubor writes and the rest
    ''' of the form indexes.
    ''' </summary>
    Private Shared Function NačístZáznamy(soubor As workIni.IniReader, k As Byte()) As SortedDictionary(Of String, String())
        Dim výsledek As New SortedDictionary(Of String, String())
        For Each název In soubor.GetSectionNames().Where(Function(s) s <> OddílSouboru)
            ' A missing key reads as "" and decrypts to "", so even a section with missing keys
            ' still yields a full five-element array.
            výsledek(název) = {"Jméno", "Heslo", "Adresa", "Poznámka", "Kategorie"}.Select(Function(klíčZáznamu) Dešifrovat(soubor.ReadString(název, klíčZáznamu, ""), k)).ToArray()
        Next
        Return výsledek
    End Function

    ''' <summary>Zapíše celý datový soubor znovu: novou sůl, ověření hesla, poznámku a záznamy.</summary>
    Private Sub UložitSoubor(heslo As String, data As SortedDictionary(Of String, String()), poznámka As String)
        ' A new 16-byte random salt on every save means that even saving with the same password
        ' produces a new key and a new check value.
        Dim sůl(15) As Byte
        Using rng As New RNGCryptoServiceProvider
            rng.GetBytes(sůl)
        End Using
        ' The klíč field is replaced here. This lets KryptonButton7 log in with it afterwards, and
        ' keeps later writes such as KryptonButton24 using the key that matches the file just
        ' written.
        klíč = OdvoditKlíč(heslo, sůl)
        ' inipass and CestaKHeslům are set together in NastavitSložku and KryptonButton2. Deleting
        ' this path and then writing through inipass therefore rebuilds the file from scratch, so
        ' sections of records removed or renamed in memory are not carried over.
        File.Delete(CestaKHeslům)
        inipass.Write(OddílSouboru, "Sůl", Convert.ToBase64String(sůl))
        inipass.Write(OddílSouboru, "Ověření", Convert.ToBase64String(klíč.Skip(32).ToArray()))
        ' The note is encrypted again with the new key; callers pass it in already decrypted with
        ' the old key.
        inipass.Write(OddílSouboru, "Poznámka", Zašifrovat(poznámka, klíč))
        For Each z In data
            For i = 0 To 4
                ' Key names are picked by index i so that they line up with the array positions
                ' NačístZáznamy reads back.
                inipass.Write(z.Key, {"Jméno", "Heslo", "Adresa", "Poznámka", "Kategorie"}(i), Zašifrovat(z.Value(i), klíč))
            Next
        Next
    End Sub

    ''' <summary>Po přihlášení: záznamy a poznámka do oken, stránky 2, 3 a 5 odemčené, stránka 2 vybraná.</summary>
    Private Sub Přihlásit(k As Byte())
        ' klíč is set first so that saving the note (KryptonButton24) and the logged-in check in
        ' PřesunoutData both see a key.
        klíč = k
        záznamy = NačístZáznamy(inipass, k)
        ' The private note is kept in the OddílSouboru section, not as a record.
        rtbBox.Text = Dešifrovat(inipass.ReadString(OddílSouboru, "Poznámka", ""), k)
        OtevřenaSoukromáPoznámka = True
        ' Resets the pending-change counter that ZapočístZměnu increments.
        saveNowChanges.Values.Text = "0"
        panHesloVstup.Visible = False
        panVytvořeníHesla.Visible = False
        ' Must run after záznamy is replaced, because the tree, the category lists, the favourite
        ' pages and the quick-access captions are all rebuilt from current state.
        ObnovitSeznamy()
        ZamknoutStránky(False)
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    ''' <summary>
    ''' Pages 2, 3 and 5 are switched together. Locking also selects page 1, so a disabled page is
    ''' never left on screen.
    ''' </summary>
    Private Sub ZamknoutStránky(zamknout As Boolean)
        XtraTabPage2.PageEnabled = Not zamknout
        XtraTabPage3.PageEnabled = Not zamknout
        XtraTabPage5.PageEnabled = Not zamknout
        If zamknout Then XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub

    'Každá změna záznamů čeká na potvrzení hlavním heslem (stránka 1)
    Private Sub ZapočístZměnu()
        ' The counter is kept as label text; each edit adds one (for example "2" becomes "3").
        ' Only KryptonButton8 and Přihlásit reset it. Edits change záznamy in memory only; nothing
        ' reaches the file until the password on the panel shown here is confirmed.
        saveNowChanges.Values.Text = CStr(CInt(saveNowChanges.Values.Text) + 1)
        panHesloProUložení.Visible = True
        ObnovitSeznamy()
    End Sub
#End Region

#Region "Začátek a jazyk"
    ''' <summary>
    ''' The order matters: ini and Lang must exist before LoadLang and the language list are filled.
    ''' NastavitSložku then creates inipass and picks the login or create-password panel before
    ''' ZamknoutStránky locks the protected pages.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        apppath = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
        ini = New workIni.IniReader(Path.Combine(apppath, "GoldPassCage.ini"))
        Lang = New workIni.IniReader(Path.Combine(apppath, "Lang.ini"))
        LangNow = ini.ReadString("Nastavení", "Jazyk", "CZ")
        LoadLang()
        ' Every section name in Lang.ini becomes a selectable language.
        languague.Items.AddRange(Lang.GetSectionNames())
        languague.SelectedItem = LangNow
        pcverze = GetType(Form1).Assembly.GetName().Version.ToString()
        KryptonLabel18.Values.Text = pcverze
        NastavitSložku(ini.ReadString("Nastavení", "Složka", ""))
        ZamknoutStránky(True)
        ' Stored timings fall back to the designer values. CInt throws if the ini holds text that
        ' is not a number.
        pbJméno.Value = CInt(ini.ReadString("Našeptávání", "Jméno", CStr(pbJméno.Value)))
        pbHeslo.Value = CInt(ini.ReadString("Našeptávání", "Heslo", CStr(pbHeslo.Value)))
        pbExit.Value = CInt(ini.ReadString("Našeptávání", "Konec", CStr(pbExit.Value)))
        chbMaskovatNašeptávání.Checked = ini.ReadString("Našeptávání", "Maskovat", "0") = "1"
        ' Setting the three values above can fire pbNašeptávání_ValueChanged, which shows this
        ' button, so it is hidden again once they are loaded.
        KryptonButton15.Visible = False
        NačístStyly()
        tbActOverMail.Text = ini.ReadString("Aktivace", "Email", "")
        tbActOverKlic.Text = ini.ReadString("Aktivace", "Klíč", "")
        ' The program-status panel is shown only while aktivováno is 0.
        panStavProgramu.Visible = aktivováno = 0
        panStavProgramu.BringToFront()
    End Sub

    ''' <summary>
    ''' The choice is saved at once and the texts are reloaded. The favourite pages are refreshed
    ''' because the headings of empty slots come from Lang.ini in the current language.
    ''' </summary>
    Private Sub languague_SelectedIndexChanged(sender As Object, e As EventArgs) Handles languague.SelectedIndexChanged
        LangNow = CStr(languague.SelectedItem)
        ini.Write("Nastavení", "Jazyk", LangNow)
        LoadLang()
        For i = 1 To 7
            ZobrazitOblíbené(i)
        Next
    End Sub
#End Region

#Region "Stránka 1: hlavní heslo"
    ''' <summary>
    ''' Creates a new data file. Both entries must match and must not be empty. Records in memory
    ''' are cleared, the file is written with an empty note, and the klíč set by UložitSoubor is
    ''' used to log in.
    ''' </summary>
    Private Sub KryptonButton7_Click(sender As Object, e As EventArgs) Handles KryptonButton7.Click
        If tbNewPassFile.Text = "" OrElse tbNewPassFile.Text <> tbNewPass2File.Text Then
            MsgBox("Zadejte heslo dvakrát stejně.", MsgBoxStyle.Exclamation)
            Return
        End If
        záznamy.Clear()
        UložitSoubor(tbNewPassFile.Text, záznamy, "")
        tbNewPassFile.Text = "" : tbNewPass2File.Text = ""
        Přihlásit(klíč)
    End Sub

    ''' <summary>
    ''' Logs in. A Nothing result covers both a wrong password and a file that has no salt.
    ''' </summary>
    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs) Handles KryptonButton5.Click
        Dim k = OvěřitHeslo(inipass, tbHesloProVstup.Text)
        If k Is Nothing Then
            MsgBox("Nesprávné heslo.", MsgBoxStyle.Exclamation)
            Return
        End If
        tbHesloProVstup.Text = ""
        Přihlásit(k)
    End Sub

    ''' <summary>
    ''' Confirms pending edits. The password is checked against the file on disk, then the whole
    ''' file is rewritten from the records in memory plus the note already stored there. The text in
    ''' rtbBox is saved only by KryptonButton24.
    ''' </summary>
    Private Sub KryptonButton8_Click(sender As Object, e As EventArgs) Handles KryptonButton8.Click
        Dim k = OvěřitHeslo(inipass, tbPassSave.Text)
        If k Is Nothing Then
            MsgBox("Nesprávné heslo.", MsgBoxStyle.Exclamation)
            Return
        End If
        ' The note is decrypted with the old key k before UložitSoubor replaces the salt and the
        ' key.
        UložitSoubor(tbPassSave.Text, záznamy, Dešifrovat(inipass.ReadString(OddílSouboru, "Poznámka", ""), k))
        tbPassSave.Text = ""
        ' The backup is made after the write, so the zip holds the new state.
        If chbAutoBackUp.Checked Then VytvořitZálohu()
        saveNowChanges.Values.Text = "0"
        panHesloProUložení.Visible = False
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    ''' <summary>
    ''' Changes the master password after checking the old one, then requires the new one twice.
    ''' </summary>
    Private Sub KryptonButton13_Click(sender As Object, e As EventArgs) Handles KryptonButton13.Click
        Dim k = OvěřitHeslo(inipass, tbOldPass.Text)
        If k Is Nothing Then
            MsgBox("Původní heslo není správné.", MsgBoxStyle.Exclamation)
        ElseIf tbNewPass.Text = "" OrElse tbNewPass.Text <> tbNewPass2.Text Then
            MsgBox("Zadejte nové heslo dvakrát stejně.", MsgBoxStyle.Exclamation)
        Else
            ' Records are read again from the file with the old key rather than taken from memory,
            ' so unconfirmed edits in záznamy are not written under the new password. UložitSoubor
            ' also moves klíč to the new key.
            UložitSoubor(tbNewPass.Text, NačístZáznamy(inipass, k), Dešifrovat(inipass.ReadString(OddílSouboru, "Poznámka", ""), k))
            tbOldPass.Text = "" : tbNewPass.Text = "" : tbNewPass2.Text = ""
            panZměnaHesla.Visible = False
            MsgBox("Hlavní heslo bylo změněno.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub KryptonButton14_Click(sender As Object, e As EventArgs) Handles KryptonButton14.Click
        panZměnaHesla.Visible = False
    End Sub

    ''' <summary>
    ''' Unlocks after protected mode. It only checks the password; the records and key are still in
    ''' memory, because hbtnChráněnýRežim only locked the pages.
    ''' </summary>
    Private Sub KryptonButton35_Click(sender As Object, e As EventArgs) Handles KryptonButton35.Click
        If OvěřitHeslo(inipass, tbPassOdemknutí.Text) Is Nothing Then
            MsgBox("Nesprávné heslo.", MsgBoxStyle.Exclamation)
            Return
        End If
        tbPassOdemknutí.Text = ""
        panPassOdemknutí.Visible = False
        ZamknoutStránky(False)
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub
#End Region

#Region "Stránka 2: záznamy"
    ''' <summary>
    ''' The record in the editor is the one named in tbTitle. Nothing is returned when that name is
    ''' not a key, for example after a deletion or before anything has been chosen.
    ''' </summary>
    Private Function VybranýZáznam() As String
        Return If(záznamy.ContainsKey(tbTitle.Values.Text), tbTitle.Values.Text, Nothing)
    End Function

    ''' <summary>Strom podle kategorií, kategorie v editoru, oblíbené a rychlý přístup.</summary>
    Private Sub ObnovitSeznamy()
        ' The tree has one top node per category (field 4), sorted by category. Its child nodes
        ' carry the record name as Name, which Strom_AfterSelect passes on. Category nodes have an
        ' empty Name, and no record can be named "", so ZobrazitZáznam ignores them.
        lbZáznamy.Nodes.Clear()
        For Each skupina In záznamy.GroupBy(Function(z) z.Value(4)).OrderBy(Function(g) g.Key)
            Dim uzel = lbZáznamy.Nodes.Add(skupina.Key)
            For Each z In skupina
                uzel.Nodes.Add(z.Key, z.Key)
            Next
        Next
        lbZáznamy.ExpandAll()
        ' Distinct categories, sorted, feed both combo boxes. The text typed in cbSection is saved
        ' and restored across the refill.
        Dim kategorie = záznamy.Values.Select(Function(z) z(4)).Distinct().OrderBy(Function(k) k).ToArray()
        Dim text = cbSection.Text
        cbSection.Items.Clear() : cbSection.Items.AddRange(kategorie) : cbSection.Text = text
        cbKategorieFilter.Items.Clear() : cbKategorieFilter.Items.AddRange(kategorie)
        For i = 1 To 7
            ZobrazitOblíbené(i)
        Next
        ' Quick-access captions come from the settings ini, not from the data file, so they stay
        ' through logout and switching files.
        For i = 1 To 9
            RychláTlačítka(i).Values.Text = ini.ReadString("RychlýPřístup", "Top" & i, "")
        Next
    End Sub

    ''' <summary>
    ''' Nothing or an unknown name is ignored. Both password boxes get the stored password, so the
    ''' mismatch label starts out hidden.
    ''' </summary>
    Private Sub ZobrazitZáznam(název As String)
        If název Is Nothing OrElse Not záznamy.ContainsKey(název) Then Return
        Dim z = záznamy(název)
        tbTitle.Values.Text = název
        tbUsername.Text = z(0) : tbPassword.Text = z(1) : tbPassword2.Text = z(1)
        tbUrl.Text = z(2) : tbComment.Text = z(3) : cbSection.Text = z(4)
        lblHesloZnovu.Visible = False
    End Sub

    ''' <summary>
    ''' One handler serves the main tree and all seven favourite trees; every one of them names its
    ''' nodes by record name.
    ''' </summary>
    Private Sub Strom_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles lbZáznamy.AfterSelect, lbZáznamyFan01.AfterSelect, lbZáznamyFan02.AfterSelect, lbZáznamyFan03.AfterSelect, lbZáznamyFan04.AfterSelect, lbZáznamyFan05.AfterSelect, lbZáznamyFan06.AfterSelect, lbZáznamyFan07.AfterSelect
        ZobrazitZáznam(e.Node.Name)
    End Sub

    Private Sub lbSearch_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lbSearch.SelectedIndexChanged
        ZobrazitZáznam(CStr(lbSearch.SelectedItem))
    End Sub

    ''' <summary>
    ''' Case-insensitive substring match on record names in the current culture. An empty search
    ''' text matches every record, because IndexOf("") returns 0.
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        lbSearch.Items.Clear()
        lbSearch.Items.AddRange(záznamy.Keys.Where(Function(k) k.IndexOf(tbSearch.Text, StringComparison.CurrentCultureIgnoreCase) >= 0).ToArray())
        lbSearch.Visible = True
        lbZáznamy.Visible = False
    End Sub

    Private Sub btnSearchend_Click(sender As Object, e As EventArgs) Handles btnSearchend.Click
        tbSearch.Text = ""
        lbSearch.Visible = False
        lbZáznamy.Visible = True
    End Sub

    ''' <summary>
    ''' Trims the input and rejects an empty name (which is also what InputBox returns on Cancel), a
    ''' name already in use, and OddílSouboru. A record under that name would share the section that
    ''' holds the salt and check value. Nothing is returned on rejection.
    ''' </summary>
    Private Function ZeptatSeNaNázev(výzva As String, výchozí As String) As String
        Dim název = InputBox(výzva, Text, výchozí).Trim()
        If název = "" OrElse záznamy.ContainsKey(název) OrElse název = OddílSouboru Then
            MsgBox("Název je prázdný nebo už existuje.", MsgBoxStyle.Exclamation)
            Return Nothing
        End If
        Return název
    End Function

    ''' <summary>
    ''' A new record starts with empty fields and takes its category from cbSection, or "Obecné"
    ''' when that is empty.
    ''' </summary>
    Private Sub KryptonButton16_Click(sender As Object, e As EventArgs) Handles KryptonButton16.Click
        Dim název = ZeptatSeNaNázev("Název nového záznamu:", "")
        If název Is Nothing Then Return
        záznamy(název) = {"", "", "", "", If(cbSection.Text = "", "Obecné", cbSection.Text)}
        ZapočístZměnu()
        ZobrazitZáznam(název)
    End Sub

    ''' <summary>
    ''' Renaming copies the array under the new key before removing the old key. Quick-access slots
    ''' that held the old name are pointed at the new one.
    ''' </summary>
    Private Sub KryptonButton12_Click(sender As Object, e As EventArgs) Handles KryptonButton12.Click
        Dim starý = VybranýZáznam()
        If starý Is Nothing Then Return
        Dim název = ZeptatSeNaNázev("Nový název záznamu:", starý)
        If název Is Nothing Then Return
        záznamy(název) = záznamy(starý)
        záznamy.Remove(starý)
        PřejmenovatVRychlémPřístupu(starý, název)
        ZapočístZměnu()
        ZobrazitZáznam(název)
    End Sub

    ''' <summary>
    ''' Deletes after confirmation; quick-access slots holding the name are emptied.
    ''' </summary>
    Private Sub KryptonButton37_Click(sender As Object, e As EventArgs) Handles KryptonButton37.Click
        Dim název = VybranýZáznam()
        If název Is Nothing OrElse MsgBox("Odstranit záznam " & název & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Return
        záznamy.Remove(název)
        PřejmenovatVRychlémPřístupu(název, "")
        tbTitle.Values.Text = "" : tbUsername.Text = "" : tbPassword.Text = "" : tbPassword2.Text = "" : tbUrl.Text = "" : tbComment.Text = ""
        ZapočístZměnu()
    End Sub

    ''' <summary>
    ''' Writes into memory only when both password boxes match; a mismatch shows lblHesloZnovu
    ''' instead. An empty category becomes "Obecné", as in KryptonButton16.
    ''' </summary>
    Private Sub hbtnUložit_Click(sender As Object, e As EventArgs) Handles hbtnUložit.Click
        lblHesloZnovu.Visible = tbPassword.Text <> tbPassword2.Text
        Dim název = VybranýZáznam()
        If lblHesloZnovu.Visible OrElse název Is Nothing Then Return
        záznamy(název) = {tbUsername.Text, tbPassword.Text, tbUrl.Text, tbComment.Text, If(cbSection.Text = "", "Obecné", cbSection.Text)}
        ZapočístZměnu()
    End Sub

    ''' <summary>
    ''' Reloads the selected record from memory, which discards unsaved changes in the boxes.
    ''' </summary>
    Private Sub HbtnZrušitUpravy_Click(sender As Object, e As EventArgs) Handles HbtnZrušitUpravy.Click
        ZobrazitZáznam(VybranýZáznam())
    End Sub

    ''' <summary>
    ''' Clipboard.SetText throws on an empty string, so an empty value clears the clipboard instead.
    ''' </summary>
    Private Sub DoSchránky(text As String)
        If text = "" Then Clipboard.Clear() Else Clipboard.SetText(text)
    End Sub

    Private Sub KryptonButton38_Click(sender As Object, e As EventArgs) Handles KryptonButton38.Click
        DoSchránky(tbUsername.Text)
    End Sub

    Private Sub KryptonButton39_Click(sender As Object, e As EventArgs) Handles KryptonButton39.Click
        DoSchránky(tbPassword.Text)
    End Sub

    ''' <summary>
    ''' Process.Start hands the string to the shell, so web addresses, HTML files and folders all
    ''' open in their default handler. Failures are reported rather than thrown.
    ''' </summary>
    Private Sub OtevřítAdresu(adresa As String)
        If adresa = "" Then
            MsgBox("Adresa není zadána.", MsgBoxStyle.Exclamation)
            Return
        End If
        Try
            Process.Start(adresa)
        Catch ex As Exception
            MsgBox("Adresu nelze otevřít: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub KryptonButton11_Click(sender As Object, e As EventArgs) Handles KryptonButton11.Click
        OtevřítAdresu(tbUrl.Text)
    End Sub

    ''' <summary>
    ''' Toggles the mask. When tbPassword has no mask character (Nothing), both password boxes get
    ''' the bullet U+2022; otherwise both are cleared. Both follow the state of tbPassword.
    ''' </summary>
    Private Sub KryptonButton17_Click(sender As Object, e As EventArgs) Handles KryptonButton17.Click
        Dim znak = If(tbPassword.PasswordChar = Nothing, ChrW(8226), Nothing)
        tbPassword.PasswordChar = znak
        tbPassword2.PasswordChar = znak
    End Sub

    ''' <summary>
    ''' Same toggle, but driven by the state of tbUsername, and it also sets the two password boxes
    ''' to that same result.
    ''' </summary>
    Private Sub HbtnMaskovat_Click(sender As Object, e As EventArgs) Handles HbtnMaskovat.Click
        Dim znak = If(tbUsername.PasswordChar = Nothing, ChrW(8226), Nothing)
        tbUsername.PasswordChar = znak
        tbPassword.PasswordChar = znak
        tbPassword2.PasswordChar = znak
    End Sub

    Private Sub KryptonButton25_Click(sender As Object, e As EventArgs) Handles KryptonButton25.Click
        Dim heslo = GenerovatHeslo()
        If heslo Is Nothing Then Return
        tbPassword.Text = heslo
        tbPassword2.Text = heslo
    End Sub

    ''' <summary>
    ''' Strength is 4 points per character plus 15 for each class present (lower case, upper case,
    ''' digit, other), capped at 100. Example: "abc12" scores 5·4 = 20 plus 2·15 = 30, giving 50.
    ''' Twelve characters using all four classes give 48 + 60 = 108, which is capped to 100.
    ''' </summary>
    Private Sub tbPassword_TextChanged(sender As Object, e As EventArgs) Handles tbPassword.TextChanged
        Dim druhy = {tbPassword.Text.Any(AddressOf Char.IsLower), tbPassword.Text.Any(AddressOf Char.IsUpper), tbPassword.Text.Any(AddressOf Char.IsDigit), tbPassword.Text.Any(Function(c) Not Char.IsLetterOrDigit(c))}.Count(Function(b) b)
        pbSílaHesla.Position = Math.Min(100, tbPassword.Text.Length * 4 + If(tbPassword.Text = "", 0, druhy * 15))
    End Sub

    ''' <summary>Soubor .gpc z OpenFileDialog1 a jeho klíč po zadání hesla; zrušení nebo špatné heslo: Nothing.</summary>
    Private Function VybratSoubor(ByRef soubor As workIni.IniReader) As Byte()
        ' Cancel returns Nothing with no message. soubor is set before the password check, so
        ' callers must still test the key before using it.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return Nothing
        soubor = New workIni.IniReader(OpenFileDialog1.FileName)
        Dim k = OvěřitHeslo(soubor, InputBox("Heslo k souboru " & OpenFileDialog1.FileName & ":", Text))
        If k Is Nothing Then MsgBox("Nesprávné heslo.", MsgBoxStyle.Exclamation)
        Return k
    End Function

    ''' <summary>
    ''' Opens another data file. The password is checked first, then the current session is logged
    ''' out, path and reader are switched together, the backup list is reloaded for the new folder,
    ''' and the user is logged in.
    ''' </summary>
    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        Dim soubor As workIni.IniReader = Nothing
        Dim k = VybratSoubor(soubor)
        If k Is Nothing Then Return
        Odhlásit()
        CestaKHeslům = OpenFileDialog1.FileName
        inipass = soubor
        lblAktualPath.Values.Text = Path.GetDirectoryName(CestaKHeslům)
        NačístZálohy()
        Přihlásit(k)
    End Sub

    Private Sub KryptonButton3_Click(sender As Object, e As EventArgs) Handles KryptonButton3.Click
        Odhlásit()
    End Sub

    'Záznamy opustí paměť i okna, stránky se zamknou a ukáže se přihlášení
    Private Sub Odhlásit()
        ' Stops any running clipboard hint first, so the timer does not go on after the name and
        ' password have been dropped.
        UkončitNašeptávání()
        záznamy.Clear()
        ' PřesunoutData reads a Nothing klíč as "logged out".
        klíč = Nothing
        tbTitle.Values.Text = "" : tbUsername.Text = "" : tbPassword.Text = "" : tbPassword2.Text = "" : tbUrl.Text = "" : tbComment.Text = ""
        rtbBox.Clear()
        ' Calls the end-search handler directly to bring the tree back.
        TopPanel.Visible = False : lbSearch.Items.Clear() : btnSearchend_Click(Nothing, EventArgs.Empty)
        OtevřenaSoukromáPoznámka = False
        ' Rebuilding with the empty dictionary clears the tree and every favourite list.
        ObnovitSeznamy()
        panHesloProUložení.Visible = False
        panHesloVstup.Visible = True
        ZamknoutStránky(True)
    End Sub

    Private Sub ButtonSpecAny2_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny2.Click
        panZměnaHesla.Visible = True
        XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub

    ''' <summary>
    ''' Protected mode only locks the pages. Records and key stay in memory until KryptonButton35
    ''' checks the password again.
    ''' </summary>
    Private Sub hbtnChráněnýRežim_Click(sender As Object, e As EventArgs) Handles hbtnChráněnýRežim.Click
        panPassOdemknutí.Visible = True
        ZamknoutStránky(True)
    End Sub

    Private Sub KryptonGroup7_Paint(sender As Object, e As PaintEventArgs) Handles KryptonGroup7.Paint
        KreslitPozadí(e)
    End Sub
#End Region

#Region "Stránka 2: rychlý přístup"
    ''' <summary>
    ''' Maps slot 1–9 to its button; any other i throws IndexOutOfRangeException.
    ''' </summary>
    Private Function RychláTlačítka(i As Integer) As KryptonButton
        Return {btnTop1, btnTop2, btnTop3, btnTop4, btnTop5, btnTop6, btnTop7, btnTop8, btnTop9}(i - 1)
    End Function

    ''' <summary>
    ''' The slot is stored under the button name without "btn" (for example btnTop4 becomes "Top4").
    ''' That is the same key ObnovitSeznamy reads as "Top" &amp; i.
    ''' </summary>
    Private Sub PřipnoutZáznam(název As String, tlačítko As KryptonButton)
        If název Is Nothing OrElse tlačítko Is Nothing Then Return
        ini.Write("RychlýPřístup", tlačítko.Name.Replace("btn", ""), název)
        tlačítko.Values.Text = název
    End Sub

    ''' <summary>
    ''' Pins the current record into the first empty slot. With no selection, or with all nine slots
    ''' taken, a Nothing is passed and nothing happens.
    ''' </summary>
    Private Sub KryptonButton9_Click(sender As Object, e As EventArgs) Handles KryptonButton9.Click
        PřipnoutZáznam(VybranýZáznam(), Enumerable.Range(1, 9).Select(AddressOf RychláTlačítka).FirstOrDefault(Function(b) b.Values.Text = ""))
    End Sub

    Private Sub KryptonButton36_Click(sender As Object, e As EventArgs) Handles KryptonButton36.Click
        PřejmenovatVRychlémPřístupu(VybranýZáznam(), "")
        TopPanel.Visible = False
    End Sub

    'Místa rychlého přístupu se záznamem starý dostanou název nový ("" je vyprázdní); TopPanel toho záznamu se skryje
    Private Sub PřejmenovatVRychlémPřístupu(starý As String, nový As String)
        ' The non-empty test matters because VB compares Nothing as equal to "". Without it, a
        ' Nothing starý from VybranýZáznam would match every empty slot.
        For Each b In Enumerable.Range(1, 9).Select(AddressOf RychláTlačítka).Where(Function(t) t.Values.Text <> "" AndAlso t.Values.Text = starý)
            ini.Write("RychlýPřístup", b.Name.Replace("btn", ""), nový)
            b.Values.Text = nový
        Next
        If RychlýVýběr = starý Then TopPanel.Visible = False
    End Sub

    ''' <summary>
    ''' Only record nodes start a drag; the record name is carried as text data.
    ''' </summary>
    Private Sub lbZáznamy_ItemDrag(sender As Object, e As ItemDragEventArgs) Handles lbZáznamy.ItemDrag
        If záznamy.ContainsKey(CType(e.Item, TreeNode).Name) Then lbZáznamy.DoDragDrop(CType(e.Item, TreeNode).Name, DragDropEffects.Copy)
    End Sub

    ''' <summary>
    ''' Only drags that carry text are accepted.
    ''' </summary>
    Private Sub btnTop_DragEnter(sender As Object, e As DragEventArgs) Handles btnTop1.DragEnter, btnTop2.DragEnter, btnTop3.DragEnter, btnTop4.DragEnter, btnTop5.DragEnter, btnTop6.DragEnter, btnTop7.DragEnter, btnTop8.DragEnter, btnTop9.DragEnter
        e.Effect = If(e.Data.GetDataPresent(DataFormats.Text), DragDropEffects.Copy, DragDropEffects.None)
    End Sub

    ''' <summary>
    ''' Dropped text is pinned without checking that it is a record; btnTop_Click checks this when
    ''' the slot is used.
    ''' </summary>
    Private Sub btnTop_DragDrop(sender As Object, e As DragEventArgs) Handles btnTop1.DragDrop, btnTop2.DragDrop, btnTop3.DragDrop, btnTop4.DragDrop, btnTop5.DragDrop, btnTop6.DragDrop, btnTop7.DragDrop, btnTop8.DragDrop, btnTop9.DragDrop
        PřipnoutZáznam(CStr(e.Data.GetData(DataFormats.Text)), CType(sender, KryptonButton))
    End Sub

    ''' <summary>
    ''' The caption is the record name, and a caption that is not in záznamy counts as an empty
    ''' slot. RychlýVýběr remembers the choice for the TopPanel links, and the panel is placed over
    ''' the clicked button.
    ''' </summary>
    Private Sub btnTop_Click(sender As Object, e As EventArgs) Handles btnTop1.Click, btnTop2.Click, btnTop3.Click, btnTop4.Click, btnTop5.Click, btnTop6.Click, btnTop7.Click, btnTop8.Click, btnTop9.Click
        Dim tlačítko = CType(sender, KryptonButton)
        If Not záznamy.ContainsKey(tlačítko.Values.Text) Then
            MsgBox("Toto místo rychlého přístupu je prázdné.", MsgBoxStyle.Information)
            Return
        End If
        RychlýVýběr = tlačítko.Values.Text
        TopPanel.Location = tlačítko.Location
        TopPanel.Visible = True
        TopPanel.BringToFront()
    End Sub

    ''' <summary>
    ''' The quick-access links use field 2 (address), field 0 (name) and field 1 (password) of
    ''' RychlýVýběr.
    ''' </summary>
    Private Sub KryptonLinkLabel10_Click(sender As Object, e As EventArgs) Handles KryptonLinkLabel10.Click
        OtevřítAdresu(záznamy(RychlýVýběr)(2))
    End Sub

    Private Sub KryptonLinkLabel12_Click(sender As Object, e As EventArgs) Handles KryptonLinkLabel12.Click
        DoSchránky(záznamy(RychlýVýběr)(0))
    End Sub

    Private Sub KryptonLinkLabel13_Click(sender As Object, e As EventArgs) Handles KryptonLinkLabel13.Click
        DoSchránky(záznamy(RychlýVýběr)(1))
    End Sub

    ''' <summary>
    ''' Starts the clipboard hint. It opens the address, stores the name and password, resets the
    ''' tick counter and shows the three timings; timNašeptávání_Tick moves the sequence forward.
    ''' </summary>
    Private Sub KryptonLinkLabel11_Click(sender As Object, e As EventArgs) Handles KryptonLinkLabel11.Click
        TopPanel.Visible = False
        OtevřítAdresu(záznamy(RychlýVýběr)(2))
        NotifyJmenoAHeslo = {záznamy(RychlýVýběr)(0), záznamy(RychlýVýběr)(1)}
        našeptávacíHodnota = 0
        lblNašeptČasy.Values.Text = String.Format("{0} s; {1} s; {2} s", pbJméno.Value, pbHeslo.Value, pbExit.Value)
        lblNašepMasko.Values.Text = If(chbMaskovatNašeptávání.Checked, "Maskování: zapnuto", "Maskování: vypnuto")
        KryptonLabel42.Values.Text = "Našeptávání: " & RychlýVýběr
        TabAutologinBrowser.Visible = False
        KryptonLabel42.Visible = True : lblNašeptČasy.Visible = True : lblNašepMasko.Visible = True
        timNašeptávání.Start()
    End Sub

    ''' <summary>
    ''' Opens the address in the built-in browser on page 4 by clicking its navigate button from
    ''' code.
    ''' </summary>
    Private Sub KryptonLinkLabel15_Click(sender As Object, e As EventArgs) Handles KryptonLinkLabel15.Click
        TopPanel.Visible = False
        AutoLoginAdress = záznamy(RychlýVýběr)(2)
        KryptonTextBox2.Text = AutoLoginAdress
        XtraTabControl1.SelectedTabPage = XtraTabPage4
        ButtonSpecAny4.PerformClick()
    End Sub

    Private Sub KryptonLinkLabel14_Click(sender As Object, e As EventArgs) Handles KryptonLinkLabel14.Click
        TopPanel.Visible = False
    End Sub
#End Region

#Region "Stránka 3: nástroje"
    ''' <summary>
    ''' Saves only the private note, encrypted with the current klíč, straight into the file;
    ''' records are not rewritten. rtbBox.Text is plain text, so colours set with
    ''' KryptonColorButton1 are not saved.
    ''' </summary>
    Private Sub KryptonButton24_Click(sender As Object, e As EventArgs) Handles KryptonButton24.Click
        inipass.Write(OddílSouboru, "Poznámka", Zašifrovat(rtbBox.Text, klíč))
    End Sub

    Private Sub KryptonColorButton1_SelectedColorChanged(sender As Object, e As EventArgs) Handles KryptonColorButton1.SelectedColorChanged
        rtbBox.SelectionColor = KryptonColorButton1.SelectedColor
    End Sub

    Private Sub KryptonButton20_Click(sender As Object, e As EventArgs) Handles KryptonButton20.Click
        PageSetupDialog1.Document = PrintDocument1
        Try
            PageSetupDialog1.ShowDialog()
        Catch ex As Printing.InvalidPrinterException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub KryptonButton22_Click(sender As Object, e As EventArgs) Handles KryptonButton22.Click
        Try
            PrintPreviewDialog1.ShowDialog()
        Catch ex As Printing.InvalidPrinterException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub KryptonButton23_Click(sender As Object, e As EventArgs) Handles KryptonButton23.Click
        Try
            If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
        Catch ex As Printing.InvalidPrinterException
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the position so every print or preview starts at the first character.
    ''' </summary>
    Private Sub PrintDocument1_BeginPrint(sender As Object, e As Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        tiskOd = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' rtbBox.Print gets the start index for this page, and its result becomes the start of the
        ' next page; more pages follow while that index is below TextLength.
        tiskOd = rtbBox.Print(tiskOd, rtbBox.TextLength, e)
        e.HasMorePages = tiskOd < rtbBox.TextLength
    End Sub

    ''' <summary>
    ''' The slot number is read from the checked button's name after five characters, so chbRV03
    ''' gives "03", which is 3. With no button checked, slot 1 is used.
    ''' </summary>
    Private Function VybranéMísto() As Integer
        Return If(KryptonCheckSet1.CheckedButton Is Nothing, 1, CInt(KryptonCheckSet1.CheckedButton.Name.Substring(5)))
    End Function

    ''' <summary>Stránka oblíbených N: název kategorie a její záznamy.</summary>
    Private Sub ZobrazitOblíbené(i As Integer)
        Dim kategorie = ini.ReadString("Oblíbené", "Fav0" & i, "")
        Dim stránka = CType(XtraTabControl2.TabPages("tpFan0" & i), DevExpress.XtraTab.XtraTabPage)
        Dim seznam = CType(stránka.Controls("lbZáznamyFan0" & i), KryptonTreeView)
        stránka.Text = If(kategorie = "", CStr(i), kategorie)
        CType(stránka.Controls("lblFav0" & i), KryptonHeader).Values.Heading = If(kategorie = "", Lang.ReadString(LangNow, "lblFav0" & i & ".text", ""), kategorie)
        seznam.Nodes.Clear()
        For Each z In záznamy.Where(Function(x) kategorie <> "" AndAlso x.Value(4) = kategorie)
            seznam.Nodes.Add(z.Key, z.Key)
        Next
    End Sub

    ''' <summary>
    ''' Choosing a slot loads its stored category into the filter box so it can be edited.
    ''' </summary>
    Private Sub chbRV_Click(sender As Object, e As EventArgs) Handles chbRV01.Click, chbRV02.Click, chbRV03.Click, chbRV04.Click, chbRV05.Click, chbRV06.Click, chbRV07.Click
        KryptonCheckSet1.CheckedButton = CType(sender, KryptonCheckButton)
        cbKategorieFilter.Text = ini.ReadString("Oblíbené", "Fav0" & VybranéMísto(), "")
    End Sub

    ''' <summary>
    ''' Assigns the category in cbKategorieFilter to the slot. It need not exist yet; an unknown
    ''' category simply shows an empty list.
    ''' </summary>
    Private Sub KryptonButton19_Click(sender As Object, e As EventArgs) Handles KryptonButton19.Click
        ini.Write("Oblíbené", "Fav0" & VybranéMísto(), cbKategorieFilter.Text)
        ZobrazitOblíbené(VybranéMísto())
    End Sub

    Private Sub KryptonButton21_Click(sender As Object, e As EventArgs) Handles KryptonButton21.Click
        ini.Write("Oblíbené", "Fav0" & VybranéMísto(), "")
        cbKategorieFilter.Text = ""
        ZobrazitOblíbené(VybranéMísto())
    End Sub

    ''' <summary>Heslo délky tbDélkaHesla ze zaškrtnutých sad znaků; žádná sada: zpráva a Nothing.</summary>
    Private Function GenerovatHeslo() As String
        Dim sady = {chbMalaPismena, chbVelkaPismena, chbCisla, chbSpecZnaky, chbBinarky, chbZaklZnaky, chbSpecMalPis, chbSpecVelPis}
        ' Sets are matched to the checkboxes by index. Set 5 repeats the characters of sets 0–2,
        ' so checking it together with them makes those characters more frequent in the alphabet.
        Dim znaky = {"abcdefghijklmnopqrstuvwxyz", "ABCDEFGHIJKLMNOPQRSTUVWXYZ", "0123456789", "!@#$%&*()-_=+[]{};:,.?/", "01",
                     "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789", "áčďéěíňóřšťúůýž", "ÁČĎÉĚÍŇÓŘŠŤÚŮÝŽ"}
        ' Checked sets are joined in checkbox order into one alphabet; a character that appears in
        ' several sets appears that many times.
        Dim abeceda = String.Concat(Enumerable.Range(0, sady.Length).Where(Function(i) sady(i).Checked).Select(Function(i) znaky(i)))
        If abeceda = "" Then
            MsgBox("Zaškrtněte alespoň jednu sadu znaků.", MsgBoxStyle.Exclamation)
            Return Nothing
        End If
        ' Four random bytes are taken per character. Each UInt32 is reduced modulo the alphabet
        ' length: with the ten digits alone, a value of 1234567 gives index 7, which is '7'.
        Dim náhoda(tbDélkaHesla.Value * 4 - 1) As Byte
        Using rng As New RNGCryptoServiceProvider
            rng.GetBytes(náhoda)
        End Using
        Return New String(Enumerable.Range(0, tbDélkaHesla.Value).Select(Function(i) abeceda(CInt(BitConverter.ToUInt32(náhoda, i * 4) Mod CUInt(abeceda.Length)))).ToArray())
    End Function

    ''' <summary>
    ''' Fills three labels with fresh passwords. With no set checked, the first call shows the
    ''' message and the loop stops, leaving all labels unchanged.
    ''' </summary>
    Private Sub KryptonButton18_Click(sender As Object, e As EventArgs) Handles KryptonButton18.Click
        For Each štítek In {lblGenerovanéHeslo0, lblGenerovanéHeslo1, lblGenerovanéHeslo2}
            Dim heslo = GenerovatHeslo()
            If heslo Is Nothing Then Return
            štítek.Values.Text = heslo
        Next
    End Sub

    Private Sub lblGenerovanéHeslo_Click(sender As Object, e As EventArgs) Handles lblGenerovanéHeslo0.Click, lblGenerovanéHeslo1.Click, lblGenerovanéHeslo2.Click
        DoSchránky(CType(sender, KryptonLabel).Values.Text)
    End Sub

    Private Sub tbDélkaHesla_ValueChanged(sender As Object, e As EventArgs) Handles tbDélkaHesla.ValueChanged
        lblPočetZnaků.Values.Text = CStr(tbDélkaHesla.Value)
    End Sub

    ''' <summary>
    ''' Any change to the timings or the mask option refreshes the captions and shows
    ''' KryptonButton15 so the settings can be saved.
    ''' </summary>
    Private Sub pbNašeptávání_ValueChanged(sender As Object, e As EventArgs) Handles pbJméno.ValueChanged, pbHeslo.ValueChanged, pbExit.ValueChanged, chbMaskovatNašeptávání.CheckedChanged
        lblPbUsername.Values.Text = pbJméno.Value & " s"
        lblPbPassword.Values.Text = pbHeslo.Value & " s"
        lblPbClose.Values.Text = pbExit.Value & " s"
        KryptonButton15.Visible = True
    End Sub

    Private Sub KryptonButton15_Click(sender As Object, e As EventArgs) Handles KryptonButton15.Click
        ini.Write("Našeptávání", "Jméno", CStr(pbJméno.Value))
        ini.Write("Našeptávání", "Heslo", CStr(pbHeslo.Value))
        ini.Write("Našeptávání", "Konec", CStr(pbExit.Value))
        ini.Write("Našeptávání", "Maskovat", If(chbMaskovatNašeptávání.Checked, "1", "0"))
        KryptonButton15.Visible = False
    End Sub

    'Po sobě: jméno po pbJméno s, heslo po dalších pbHeslo s, vyprázdnění po dalších pbExit s
    Private Sub timNašeptávání_Tick(sender As Object, e As EventArgs) Handles timNašeptávání.Tick
        ' One step per tick. At tick pbJméno the name is copied, at pbJméno + pbHeslo the
        ' password, and at pbJméno + pbHeslo + pbExit or later the clipboard is cleared and the
        ' hint stops. With 5, 10 and 15 that means the name at 5, the password at 15 and the clear
        ' at 30.
        našeptávacíHodnota += 1
        ' Masking affects only the label; the clipboard always gets the real value.
        Dim maska = Function(s As String) If(chbMaskovatNašeptávání.Checked, New String("*"c, s.Length), s)
        If našeptávacíHodnota = pbJméno.Value Then
            DoSchránky(NotifyJmenoAHeslo(0))
            KryptonLabel42.Values.Text = "Jméno ve schránce: " & maska(NotifyJmenoAHeslo(0))
        ElseIf našeptávacíHodnota = pbJméno.Value + pbHeslo.Value Then
            DoSchránky(NotifyJmenoAHeslo(1))
            KryptonLabel42.Values.Text = "Heslo ve schránce: " & maska(NotifyJmenoAHeslo(1))
        ElseIf našeptávacíHodnota >= pbJméno.Value + pbHeslo.Value + pbExit.Value Then
            Clipboard.Clear()
            UkončitNašeptávání()
        End If
    End Sub

    ''' <summary>
    ''' Stops the timer, drops the stored name and password, hides the hint labels and brings back
    ''' the browser tab.
    ''' </summary>
    Private Sub UkončitNašeptávání()
        timNašeptávání.Stop()
        NotifyJmenoAHeslo = Nothing
        KryptonLabel42.Visible = False : lblNašeptČasy.Visible = False : lblNašepMasko.Visible = False
        TabAutologinBrowser.Visible = True
    End Sub
#End Region

#Region "Stránka 5: zabezpečení"
    ''' <summary>
    ''' Points CestaKHeslům and inipass at Hesla.gpc in the given folder, or in the application
    ''' folder for "". The login panel is shown when that file exists and the create-password panel
    ''' when it does not; the radio buttons show which folder is in use.
    ''' </summary>
    Private Sub NastavitSložku(složka As String)
        rbVýchozí.Checked = složka = ""
        KryptonRadioButton2.Checked = složka <> ""
        tbNewPath.Text = složka
        CestaKHeslům = Path.Combine(If(složka = "", apppath, složka), NázevSouboru)
        inipass = New workIni.IniReader(CestaKHeslům)
        lblAktualPath.Values.Text = Path.GetDirectoryName(CestaKHeslům)
        panHesloVstup.Visible = File.Exists(CestaKHeslům)
        panVytvořeníHesla.Visible = Not File.Exists(CestaKHeslům)
        NačístZálohy()
    End Sub

    Private Sub KryptonRadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles KryptonRadioButton2.CheckedChanged
        KryptonButton31.Enabled = KryptonRadioButton2.Checked
    End Sub

    Private Sub KryptonButton31_Click(sender As Object, e As EventArgs) Handles KryptonButton31.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then tbNewPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Function NováSložka() As String
        Return If(rbVýchozí.Checked, "", tbNewPath.Text)
    End Function

    ''' <summary>
    ''' Shows or hides the overwrite question that appears when the target folder already has a data
    ''' file.
    ''' </summary>
    Private Sub UkázatVarováníSložky(ukázat As Boolean)
        KryptonLabel53.Visible = ukázat : KryptonLabel66.Visible = ukázat
        KryptonButton33.Visible = ukázat : KryptonButton34.Visible = ukázat
    End Sub

    ''' <summary>
    ''' Copies the file and then deletes the source; both steps are skipped when the target is the
    ''' current path. nahradit goes to File.Copy, and with False the copy throws IOException if the
    ''' target exists. The folder is then saved and the reader is moved to the new path.
    ''' </summary>
    Private Sub PřesunoutData(nahradit As Boolean)
        Dim cíl = Path.Combine(If(NováSložka() = "", apppath, NováSložka()), NázevSouboru)
        If cíl <> CestaKHeslům Then
            File.Copy(CestaKHeslům, cíl, nahradit)
            File.Delete(CestaKHeslům)
        End If
        ini.Write("Nastavení", "Složka", NováSložka())
        Dim přihlášen = klíč IsNot Nothing
        NastavitSložku(NováSložka())
        ' NastavitSložku shows the login panel whenever the file exists; a user who was logged in
        ' before the move keeps working without it.
        panHesloVstup.Visible = Not přihlášen
        UkázatVarováníSložky(False)
    End Sub

    ''' <summary>
    ''' A custom folder must exist. If a different Hesla.gpc is already there, the overwrite
    ''' question is shown (KryptonButton33 overwrites, KryptonButton34 uses the existing file);
    ''' otherwise the data is moved.
    ''' </summary>
    Private Sub KryptonButton32_Click(sender As Object, e As EventArgs) Handles KryptonButton32.Click
        Dim cíl = Path.Combine(If(NováSložka() = "", apppath, NováSložka()), NázevSouboru)
        If KryptonRadioButton2.Checked AndAlso Not Directory.Exists(NováSložka()) Then
            MsgBox("Vyberte existující složku.", MsgBoxStyle.Exclamation)
        ElseIf cíl <> CestaKHeslům AndAlso File.Exists(cíl) Then
            UkázatVarováníSložky(True)
        Else
            PřesunoutData(False)
        End If
    End Sub

    Private Sub KryptonButton33_Click(sender As Object, e As EventArgs) Handles KryptonButton33.Click
        PřesunoutData(True)
    End Sub

    ''' <summary>
    ''' Uses the file already in the target folder. Nothing is copied, and the user is logged out
    ''' and must log in to that file.
    ''' </summary>
    Private Sub KryptonButton34_Click(sender As Object, e As EventArgs) Handles KryptonButton34.Click
        ini.Write("Nastavení", "Složka", NováSložka())
        UkázatVarováníSložky(False)
        Odhlásit()
        NastavitSložku(NováSložka())
    End Sub

    Private Sub KryptonButton30_Click(sender As Object, e As EventArgs) Handles KryptonButton30.Click
        ' Exports a copy of the encrypted file, overwriting the chosen target.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then File.Copy(CestaKHeslům, SaveFileDialog1.FileName, True)
    End Sub

    ''' <summary>
    ''' Merges records from another file. Only names not yet present are added, and existing records
    ''' stay as they are. The values are decrypted plaintext and are encrypted with this file's key
    ''' when the change is confirmed through ZapočístZměnu.
    ''' </summary>
    Private Sub KryptonButton29_Click(sender As Object, e As EventArgs) Handles KryptonButton29.Click
        Dim soubor As workIni.IniReader = Nothing
        Dim k = VybratSoubor(soubor)
        If k Is Nothing Then Return
        Dim nové = NačístZáznamy(soubor, k).Where(Function(z) Not záznamy.ContainsKey(z.Key)).ToList()
        For Each z In nové
            záznamy(z.Key) = z.Value
        Next
        If nové.Count > 0 Then ZapočístZměnu()
        MsgBox("Přidáno záznamů: " & nové.Count, MsgBoxStyle.Information)
    End Sub

    Private Function SložkaZáloh() As String
        ' Backups sit in a Backup subfolder beside the current data file, so switching folders or
        ' files changes the list.
        Return Path.Combine(Path.GetDirectoryName(CestaKHeslům), "Backup")
    End Function

    Private Sub NačístZálohy()
        lbListZáloh.Items.Clear()
        ' The file names carry a timestamp in a fixed-width year-to-fraction format, so sorting by
        ' name puts the backups in time order. The warning label shows when there are more than
        ' 10.
        If Directory.Exists(SložkaZáloh()) Then lbListZáloh.Items.AddRange(Directory.GetFiles(SložkaZáloh(), "*.zip").Select(AddressOf Path.GetFileName).OrderBy(Function(n) n).ToArray())
        lblMnohoZáloh.Visible = lbListZáloh.Items.Count > 10
    End Sub

    Private Sub VytvořitZálohu()
        Directory.CreateDirectory(SložkaZáloh())
        Using zip As New ZipFile
            ' The data file is stored at the root of the archive; the timestamp in the name goes
            ' down to ten-millionths of a second, so quick repeated backups do not collide.
            zip.AddFile(CestaKHeslům, "")
            zip.Save(Path.Combine(SložkaZáloh(), "Záloha_" & DateTime.Now.ToString("yyyyMMdd_HHmmss_fffffff") & ".zip"))
        End Using
        NačístZálohy()
    End Sub

    Private Sub KryptonButton40_Click(sender As Object, e As EventArgs) Handles KryptonButton40.Click
        VytvořitZálohu()
    End Sub

    ''' <summary>
    ''' Restore: the first zip entry overwrites the data file (File.Create truncates it). Logging
    ''' out then forces a new login, because the restored file has its own salt, and so its own key.
    ''' </summary>
    Private Sub KryptonButton10_Click(sender As Object, e As EventArgs) Handles KryptonButton10.Click
        If lbListZáloh.SelectedItem Is Nothing Then Return
        Using zip = ZipFile.Read(Path.Combine(SložkaZáloh(), CStr(lbListZáloh.SelectedItem))), soubor = File.Create(CestaKHeslům)
            zip.Entries.First().Extract(soubor)
        End Using
        Odhlásit()
    End Sub

    Private Sub KryptonButton28_Click(sender As Object, e As EventArgs) Handles KryptonButton28.Click
        ' Deletes the chosen backup after confirmation and refreshes the list.
        If lbListZáloh.SelectedItem Is Nothing OrElse MsgBox("Odstranit zálohu " & CStr(lbListZáloh.SelectedItem) & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) <> MsgBoxResult.Yes Then Return
        File.Delete(Path.Combine(SložkaZáloh(), CStr(lbListZáloh.SelectedItem)))
        NačístZálohy()
    End Sub

    Private Sub KryptonButton27_Click(sender As Object, e As EventArgs) Handles KryptonButton27.Click
        ' The folder is created first so the shell can open it even before the first backup
        ' exists.
        Directory.CreateDirectory(SložkaZáloh())
        OtevřítAdresu(SložkaZáloh())
    End Sub
#End Region

#Region "Stránka 9: styly"
    Private Function SložkaStylů() As String
        Return Path.Combine(apppath, "Styles")
    End Function

    Private Sub NačístStyly()
        Directory.CreateDirectory(SložkaStylů())
        cbLayouts.Items.Clear()
        cbLayouts.Items.AddRange(Directory.GetFiles(SložkaStylů(), "*.png").Select(AddressOf Path.GetFileName).OrderBy(Function(n) n).ToArray())
        ' With no stored style, Path.Combine returns the folder itself, which File.Exists reports
        ' as false, so no image is loaded and any earlier background stays.
        Dim styl = Path.Combine(SložkaStylů(), ini.ReadString("Nastavení", "Styl", ""))
        If File.Exists(styl) Then
            cbLayouts.SelectedItem = Path.GetFileName(styl)
            ' Loading from the file's bytes in memory keeps the PNG unlocked, so btnVP02 can
            ' overwrite it later.
            pozadí = Image.FromStream(New MemoryStream(File.ReadAllBytes(styl)))
        End If
        Překreslit()
    End Sub

    Private Sub KreslitPozadí(e As PaintEventArgs)
        ' Draws the background at the offset set by LayoutCorX and LayoutCorY.
        If pozadí IsNot Nothing Then e.Graphics.DrawImage(pozadí, CInt(LayoutCorX.Value), CInt(LayoutCorY.Value))
    End Sub

    ''' <summary>
    ''' Also runs when the offsets change, repainting all three surfaces that draw the background.
    ''' </summary>
    Private Sub Překreslit() Handles LayoutCorX.ValueChanged, LayoutCorY.ValueChanged
        KryptonGroup7.Panel.Invalidate()
        panVolbaPozadí.Panel.Invalidate()
        XtraTabPage9.Invalidate()
    End Sub

    Private Sub btnVP01_Click(sender As Object, e As EventArgs) Handles btnVP01.Click
        If cbLayouts.Text = "" Then Return
        ' Stores the chosen style and reloads it, which also redraws.
        ini.Write("Nastavení", "Styl", cbLayouts.Text)
        NačístStyly()
    End Sub

    Private Sub btnVP00_Click(sender As Object, e As EventArgs) Handles btnVP00.Click
        Try
            ' The saved file name is the last segment of the URL path. An invalid URI or a network
            ' error ends up in the message.
            Dim adresa As New Uri(tbUrlLayout.Text)
            Using web As New WebClient
                web.DownloadFile(adresa, Path.Combine(SložkaStylů(), Path.GetFileName(adresa.LocalPath)))
            End Using
            NačístStyly()
        Catch ex As Exception
            MsgBox("Styl nelze stáhnout: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnVP02_Click(sender As Object, e As EventArgs) Handles btnVP02.Click
        OpenFileDialog2.Multiselect = True
        If OpenFileDialog2.ShowDialog() <> DialogResult.OK Then Return
        For Each soubor In OpenFileDialog2.FileNames
            ' Copies the chosen images into the styles folder, replacing files with the same name.
            File.Copy(soubor, Path.Combine(SložkaStylů(), Path.GetFileName(soubor)), True)
        Next
        NačístStyly()
    End Sub

    Private Sub panVolbaPozadí_Paint(sender As Object, e As PaintEventArgs) Handles panVolbaPozadí.Paint, XtraTabPage9.Paint
        KreslitPozadí(e)
    End Sub
#End Region

#Region "Stránky 4 a 10: prohlížeč, nápověda, aktivace, aktualizace"
    Private Sub ButtonSpecAny4_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny4.Click
        If KryptonTextBox2.Text = "" Then
            MsgBox("Zadejte adresu.", MsgBoxStyle.Exclamation)
            Return
        End If
        WebBrowser2.Navigate(KryptonTextBox2.Text)
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        OtevřítAdresu(Path.Combine(apppath, "Napoveda.html"))
    End Sub

    Private Sub btnUložitKlíč_Click(sender As Object, e As EventArgs) Handles btnUložitKlíč.Click
        Try
            ' The text must parse as a MailAddress and the parsed address must equal it exactly,
            ' which rejects forms with a display name such as "Name <a@b>". The key is only
            ' checked for not being blank.
            If New MailAddress(tbActOverMail.Text).Address <> tbActOverMail.Text Then Throw New FormatException()
        Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is ArgumentException
            lblOnlineAktivace.Values.Text = "Zadejte platný e-mail."
            Return
        End Try
        If tbActOverKlic.Text.Trim() = "" Then
            lblOnlineAktivace.Values.Text = "Zadejte klíč."
            Return
        End If
        ini.Write("Aktivace", "Email", tbActOverMail.Text)
        ini.Write("Aktivace", "Klíč", tbActOverKlic.Text)
        lblOnlineAktivace.Values.Text = "Klíč je uložen."
    End Sub

    Private Sub btnAktOnline_Click(sender As Object, e As EventArgs) Handles btnAktOnline.Click
        Try
            Using web As New WebClient
                Dim údaje As New Specialized.NameValueCollection From {{"email", ini.ReadString("Aktivace", "Email", "")}, {"klic", ini.ReadString("Aktivace", "Klíč", "")}}
                ' Posts the stored email and key to the address in Adresy/Aktivace. Only a trimmed
                ' reply of "ANO" sets aktivováno to 1. Any exception, including an empty address,
                ' keeps the current state and reports the server as unavailable.
                Dim odpověď = Encoding.UTF8.GetString(web.UploadValues(ini.ReadString("Adresy", "Aktivace", ""), údaje)).Trim()
                If odpověď = "ANO" Then aktivováno = 1
                lblOnlineAktivace.Values.Text = If(aktivováno = 1, "Program je aktivován.", "Aktivace byla odmítnuta: " & odpověď)
            End Using
        Catch ex As Exception
            lblOnlineAktivace.Values.Text = "Server aktivace není dostupný."
        End Try
        panStavProgramu.Visible = aktivováno = 0
    End Sub

    Private Sub KryptonButton6_Click(sender As Object, e As EventArgs) Handles KryptonButton6.Click
        OtevřítAdresu(ini.ReadString("Adresy", "Obchod", ""))
    End Sub

    Private Sub btnAktualizovat_Click(sender As Object, e As EventArgs) Handles btnAktualizovat.Click
        Try
            Using web As New WebClient
                netverze = web.DownloadString(ini.ReadString("Adresy", "Aktualizace", "")).Trim()
            End Using
            ' Comparing System.Version values orders the parts as numbers, so 1.10 counts as newer
            ' than 1.9. Text that cannot be parsed as a version also ends up in the catch.
            Dim síť = New Version(netverze), pc = New Version(pcverze)
            lblAktualizovat.Values.Text = If(síť > pc, "K dispozici je nová verze " & netverze, "Máte nejnovější verzi " & pcverze)
        Catch ex As Exception
            lblAktualizovat.Values.Text = "Adresa aktualizací není dostupná."
        End Try
    End Sub

    Private Sub btnVyřešit_Click(sender As Object, e As EventArgs) Handles btnVyřešit.Click
        ' Opens page 10 and closes the status panel.
        XtraTabControl1.SelectedTabPage = XtraTabPage10
        panStavProgramu.Visible = False
    End Sub

    Private Sub ButtonSpecAny1_Click(sender As Object, e As EventArgs) Handles ButtonSpecAny1.Click
        panStavProgramu.Visible = False
    End Sub
#End Region

End Class
