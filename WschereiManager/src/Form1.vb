' Holds the main window's state as public fields with starting values, so any code holding the
' form can read and change them, plus the designer plumbing for its controls. On construction, the
' field initializers run first in declaration order. Values that depend on other members, such as
' the settings-based id or the size of the text array, are fixed at that moment, before
' InitializeComponent runs. Dispose frees the component container and then hands over to the base
' form. Timers, menu items and status strip parts are WithEvents fields, so handlers elsewhere can
' attach to them with Handles clauses.
Imports System.IO
Imports System.IO.File
Imports System.Runtime.InteropServices
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System
Imports System.Threading
Imports System.Drawing.Design.PaintValueEventArgs
Imports ObriNix




<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public datumregistrierung As Date
    Public backupeinstellungen As String
    Public reservevariable3 As String
    Public dateipfadposten As String
    Public dateipfadstoerungen As String
    Public dateipfadconfig As String
    Public dateipfadpostenpowertrans As String
    Public dateipfadfehlerpowertrans As String
    Public dateipfadwagenliste As String
    Public jetzt As Date
    Public DMJ As String
    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so String instance methods such as Length or
    ''' Split can be called on it before anything assigns it; the other fields initialised to ""
    ''' below follow the same rule.
    ''' </summary>
    Public postenpowertrans As String = ""
    Public meldungenpowertrans As String
    Public ReaderDatum As IO.StreamReader
    Public zeilenposten As String
    Public letztesdatum As String
    Public letztezeit As String
    Public letztesdatumzeit As String
    Public zeilenanfangPT As Integer
    Public datumzeitPT As String
    Public datensatzpt As String
    Public zeilepowertrans As String
    Public neuerdatensatzPT As String
    Public zeilenende As String
    Public dateiname As String = jetzt
    Public markerbackup As Integer = 0
    Public dateinamemonatjahr As String
    Public dateipfadwartungsdaten As String
    Public dateipfadinfomeldungen As String
    ''' <summary>
    ''' Built once from the application directory and ends in a backslash, so a file name can be
    ''' appended directly. For example, an install folder of C:\App yields C:\App\liste2\.
    ''' </summary>
    Public dateipfadliste2 As String = My.Application.Info.DirectoryPath + "\liste2\"
    Public maxwagen As Integer
    Public pswexit As String
    ''' <summary>
    ''' One comma-separated string holding seven entries; its pieces only become separate items
    ''' where some code splits it on the comma.
    ''' </summary>
    Public kundennamen As String = "Kunde1,Kunde2,Kunde3,Kunde4,Kunde5,Kunde6,Kunde7"
    Public farbekunden As String
    Public nameliste1 As String
    Public produktnamen As String
    Public farbenprodukte As String
    Public beschriftungliste2 As String
    Public farbenliste2 As String
    Public reservevariable6 As String
    Public reservevariable7 As String
    Public reservevariable8 As String
    Public reservevariable9 As String
    Public datenbankbeschriftung0 As String
    Public nameliste2 As String = "Liste 2"
    Public nameliste3 As String = "Wäschewagenliste"
    Public nameliste4 As String = "Wartungslisten"
    ''' <summary>
    ''' Read from My.Settings once, while the form is being constructed; changing the setting
    ''' afterwards does not update this field unless code assigns it again.
    ''' </summary>
    Public idnummer As Integer = My.Settings.idnummerdatenbank
    Public datenbankbeschriftung As String
    ''' <summary>
    ''' A VB array bound of 20 gives 21 slots, indices 0 through 20, and the same holds for the
    ''' file-name array on the next line.
    ''' </summary>
    Public datenbanknamedaten(20) As String
    Public datenbankdateinamen(20) As String
    Public datenbankdateipfad As String
    Public datenbankcomboboxen As String
    Public zeile1 As String
    Public zeile2 As String
    Public zeile3 As String
    Public zeile4 As String
    Public zeile5 As String
    Public meldungvorschau As String = ""
    Public textwochenlisten As String = ""
    Public datumzeitmeldung As String
    Public datumzeitwiederholung As String
    Public wiederholung As String
    Public datumzeitfeld1 As Date
    Public meldungenaktuell As String
    Public adressehilfe As String
    Public meldungenzukunft As String
    Public schleife1 As Integer = 0
    Public anzahlmeldungenz As Integer = 0
    Public anzahlmeldungena As Integer = 0
    Public anzuzeigendemeldung As String = ""
    Public anzahl As Integer = 0
    Public anzahls As String
    Public tri As Double = 1
    Public zeitwagenliste As String
    Public statusbackupwagen As Boolean
    Public statusbackupprodukt As Boolean
    Public statusbackupwartung As Boolean
    Public statusbackupdatenbank As Boolean
    Public statusbackupconfig As Boolean
    Public statusbackuplog As Boolean
    Public backupzeiten As String = ""
    ''' <summary>
    ''' Counters and markers start at 0 here and in the fields above, so code reading them before
    ''' any assignment sees zero rather than an unset value.
    ''' </summary>
    Public configidnummer As Integer = 0
    Public ordnerbackup As String = ""
    ''' <summary>
    ''' These flags start out True, unlike most of the Boolean fields, which default to False.
    ''' </summary>
    Public backupja As Boolean = True
    Public kopiewochenliste As Boolean = True
    Public zeitposten As String
    Public startpositionx As String
    Public startpositiony As String
    Public formTopMost As Boolean
    Public limitadminpsw As Integer = 0
    Public postenstopp As Boolean = False
    Public powertranscsv As Boolean = False
    Public backuperlaubt As Boolean = True
    Public htmladresseposten As String = ""
    Public jsadresseposten As String = ""
    Public automatikjs As Boolean = False
    Public zeittimerjs As String = "0"
    Public logdatei As Boolean = False
    Public datensatzlogdatei As String = ""
    Public beendenB As Boolean = False
    Public rest As Integer = 10
    Public quellelistenspeichern As String = ""
    Public farbetabelle1 As Integer = 0
    Public farbetabelle2a As Integer = 0
    Public farbetabelle2b As Integer = 0
    ''' <summary>
    ''' Must stay declared before the array on the next line, because initializers run in
    ''' declaration order and the array takes its size from this value.
    ''' </summary>
    Public zeilensprachdatei As Integer = 200
    ''' <summary>
    ''' Sized from zeilensprachdatei at construction: 200 gives 201 slots, indices 0 to 200.
    ''' Changing zeilensprachdatei later does not resize the array; that would need ReDim.
    ''' </summary>
    Public beschriftungstext(zeilensprachdatei) As String
    Public pswbestätigung As Boolean = False

    ''' <summary>
    ''' The base constructor and all field initializers above have already run when this body
    ''' starts, so the controls are created after the fields hold their starting values.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, which is when managed objects may be
        ' released. components stays Nothing when no component was registered, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the base form always releases its own window
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so a handler method can attach to an item's events with a Handles
    ''' clause instead of AddHandler; this applies to every control field down to the end of the
    ''' region.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers for this and the other timers
    ''' below can touch controls directly but block the window while they run.
    ''' </summary>
    Friend WithEvents TimerPostenStörungen As System.Windows.Forms.Timer
    Friend WithEvents TimerInfomeldung As System.Windows.Forms.Timer
    Friend WithEvents TimerLogdatei As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerTestversion As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
#End Region

End Class
