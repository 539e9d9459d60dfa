<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Promenne"
    Public netverze As String
    Public pcverze As String
    Private apppath As String
    'Pomocná pro app.path -> v ní bude uložena cesta k programu
    'ini
    Public ini As workIni.IniReader          'název je "ini" -> definuje oddíl a všechny jejich položky v obecném ini
    Public Lang As workIni.IniReader         'název je "Lang" -> definuje oddíl a všechny jejich položky v obecném ini
    Private LangNow As String                'definuje, jakou řeč chceme používat v prog.
    Private LangPack As String               'definuje, která řeč je obsažena v programu
    Private langUpToDate As Boolean          'definuje, zda je řeč aktuální

    Public oznaceniprogramu As String

    'aktivace
    Public aktivováno As SByte
    Public Aktualizovat As SByte
    'OProgramu
    Public actPointPage As String
    Public timOProgramu_ID_mess As Integer

    Private setGraphicsEffects As Boolean

    Private vyvoláníNeaktivace As Boolean

    'Resources
    Private inipass As workIni.IniReader 'definuje, všechna ini ostatní

    Public InternCommand As String

    'Promměnná pro chvilkový záznam mezivýsledku
    Private lbTempZáznamy As ListBox

    'nastavení náš.
    Private našeptávacíHodnota As Integer
    Private NotifyJmenoAHeslo() As String
    'searchBox -> quicvlaunc
    Private RychlýVýběr As String
    'Pomocná proměnná slouží k definici, která klávesa byla stisknutá 1=Escape 2= Enter
    Private checkPrint As Integer

    'Cesta k heslům
    Private CestaKHeslům As String

    'Pomocná proměnná, zachyceni adresy webu pro autologin
    Public AutoLoginAdress As String

    Private GMM_Process As System.Diagnostics.Process

    Private OtevřenaSoukromáPoznámka As Boolean

#End Region

End Class
