Imports System.IO
Imports Ionic.Zip
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Runtime.InteropServices
Imports System.Net.Mail
Imports rtbPrint, rtbPrint.RichTextBoxPrintCtrl
Imports System.Windows

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region "Promenne"
    ''' <summary>
    ''' String fields here start as Nothing, not as an empty string, until assigned. Calling a
    ''' member such as Length on one before then throws, while a VB = "" comparison treats Nothing
    ''' as equal to "". If netverze and pcverze are compared with &lt; or &gt;, the order is
    ''' textual, not numeric.
    ''' </summary>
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
    ''' <summary>
    ''' SByte holds only -128 to 127. Under VB's default overflow checking, assigning a value
    ''' outside that range throws OverflowException, and the same limit applies to aktivováno.
    ''' </summary>
    Public Aktualizovat As SByte
    'OProgramu
    Public actPointPage As String
    ''' <summary>
    ''' Starts at 0 and is Public, so any code holding a Form1 reference can change it.
    ''' </summary>
    Public timOProgramu_ID_mess As Integer

    ''' <summary>
    ''' Starts False until code sets it, as do vyvoláníNeaktivace and OtevřenaSoukromáPoznámka.
    ''' </summary>
    Private setGraphicsEffects As Boolean

    Private vyvoláníNeaktivace As Boolean

    'Resources
    Private inipass As workIni.IniReader 'definuje, všechna ini ostatní

    ''' <summary>
    ''' Public and Nothing until assigned, so any code holding a Form1 reference can set it.
    ''' </summary>
    Public InternCommand As String

    'Promměnná pro chvilkový záznam mezivýsledku
    Private lbTempZáznamy As ListBox

    'nastavení náš.
    Private našeptávacíHodnota As Integer
    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until it is assigned or ReDim'd.
    ''' Indexing it or reading Length before then throws NullReferenceException, so any reader must
    ''' check for Nothing first.
    ''' </summary>
    Private NotifyJmenoAHeslo() As String
    'searchBox -> quicvlaunc
    Private RychlýVýběr As String
    'Pomocná proměnná slouží k definici, která klávesa byla stisknutá 1=Escape 2= Enter
    Private checkPrint As Integer

    'Cesta k heslům
    Private CestaKHeslům As String

    'Pomocná proměnná, zachyceni adresy webu pro autologin
    Public AutoLoginAdress As String

    ''' <summary>
    ''' This is Nothing until a process is assigned. Process implements IDisposable and holds an OS
    ''' handle once started, so whoever replaces or clears this field owns releasing the previous
    ''' instance. Reading HasExited or ExitCode on an instance never tied to a process throws.
    ''' </summary>
    Private GMM_Process As System.Diagnostics.Process

    Private OtevřenaSoukromáPoznámka As Boolean

#End Region

End Class
