' Declares the state of a Windows Forms window: menu, tab, text, combo, check-box, picture and
' print-preview controls, two print documents, and dialogs for page setup, print preview and
' opening files. Alongside the controls it keeps public setting fields that any code holding the
' form instance can read or change. Private fields hold a bitmap, printer margins and resolution
' values. Native Windows functions are declared to read a device context's capabilities, query the
' Windows directory and open documents through the shell.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These arrays start as Nothing, so they must be allocated and filled before any element is
    ''' read, or indexing throws a NullReferenceException.
    ''' </summary>
    Dim chiffre() As String
    Dim dizaine() As String

    ''' <summary>
    ''' WithEvents lets procedures attach to these controls through Handles clauses; assigning a new
    ''' object to one of these fields moves those handlers onto the new object.
    ''' </summary>
    Friend WithEvents TextBoxSommeChiffre As System.Windows.Forms.TextBox
    Friend WithEvents LabelOrdre As System.Windows.Forms.Label
    Friend WithEvents ComboOrdre As System.Windows.Forms.ComboBox
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents LabelLieu As System.Windows.Forms.Label
    Friend WithEvents TextDate As System.Windows.Forms.TextBox
    Friend WithEvents ComboLieu As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PrintDocumentPortrait As System.Drawing.Printing.PrintDocument
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FichierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NouveauToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OuvrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EnregistrerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImprimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AperçuavantimpressionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QuitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonnaliserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SommaireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ÀproposdeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBanque As System.Windows.Forms.ComboBox
    Dim chaine As String
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents TBComment2 As System.Windows.Forms.TextBox
    Friend WithEvents LBCommentaire2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TBComment1 As System.Windows.Forms.TextBox
    Friend WithEvents LBCommentaire1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents TBDate As System.Windows.Forms.TextBox
    Friend WithEvents LBDate As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents LBNomTitulaire As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents PrintPreviewControl1 As System.Windows.Forms.PrintPreviewControl
    ''' <summary>
    ''' Because these fields are public, code outside the form can change them at any time. Numeric
    ''' fields start at 0, Boolean ones at False, and String and Font ones at Nothing until
    ''' assigned.
    ''' </summary>
    Public SYMBOLEMONNAIE As String
    Public CARLIMITATION As String
    Public MONNAIESING As String
    Public CENTIMESING As String
    Public MONNAIEPLUR As String
    Public IMPRESSIONVERTICALE As Short
    Public LARGEUR_ENVELOPPE As Short
    Public HAUTEUR_ENVELOPPE As Short
    Public CENTIMEPLUR As String
    Public IMPRESSION_ENVELOPPE_VERTICALE As Short
    Public APERCU_DOS_LANCE As Boolean
    Public APERCU_ENVELOPPE_LANCE As Boolean
    Public IMPRIMANTE As String
    Public FONTCHOISIE As Font
    Public STATUTLICENCE As Short
    Public QUALITE_IMPRESSION As Integer
    Public COMPTEURFIC_NUM As Double
    Public Q2 As Short
    Public CNXSTRING As String

    Friend WithEvents HistoriqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoriqueDesChèquesImprimésToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupprimerLhistoriqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExporterImporterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox5b As System.Windows.Forms.PictureBox
    Private components As System.ComponentModel.IContainer
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Charger As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextChiffre As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocumentPaysage As System.Drawing.Printing.PrintDocument

#Region "Basic"
    Private memoryImage As Bitmap
    Private marge_physique_gauche As Single
    Private marge_physique_haute As Single
    Private marge_physique_gauche_mm As Single
    Private marge_physique_haute_mm As Single
    ''' <summary>
    ''' Both start at 0 until assigned; a Single conversion that divides by them before that yields
    ''' Infinity or NaN instead of raising an error.
    ''' </summary>
    Private dpiX As Integer
    Private dpiY As Integer

    ''' <summary>
    ''' These are GetDeviceCaps index values. 88 and 90 ask for pixels per logical inch horizontally
    ''' and vertically. 112 and 113 ask for the distance in device units from the physical page edge
    ''' to the printable area. For example, an offset of 50 units at 600 pixels per inch is 50/600
    ''' inch, about 2.1 mm.
    ''' </summary>
    Private Const LOGPIXELSX As Integer = 88
    Private Const LOGPIXELSY As Integer = 90
    Private Const PHYSICALOFFSETX As Integer = 112
    Private Const PHYSICALOFFSETY As Integer = 113
    ''' <summary>
    ''' This is the Ansi entry point, so String arguments are marshalled as ANSI text and hwnd is
    ''' passed as a 32-bit Integer. A result greater than 32 means success; smaller values are error
    ''' codes.
    ''' </summary>
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, ByVal lpOperation As String, ByVal lpFile As String, ByVal lpParameters As String, ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' This Ansi entry point writes the path into lpBuffer, so the caller must pass a String
    ''' already holding at least nSize characters. The result is the path length without the
    ''' terminating null, or the required size when the buffer is too short, and 0 on failure.
    ''' </summary>
    Private Declare Function GetWindowsDirectory Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer
    ''' <summary>
    ''' It takes a device-context handle, such as one from Graphics.GetHdc on a printer's Graphics,
    ''' plus one of the index constants above. A handle taken with GetHdc must be given back with
    ''' ReleaseHdc before that Graphics is used again.
    ''' </summary>
    Private Declare Function GetDeviceCaps Lib "gdi32.dll" (ByVal hdc As IntPtr, ByVal capIndex As Integer) As Integer
#End Region
End Class
