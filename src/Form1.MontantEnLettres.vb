' Spells a whole amount in French words, and holds the form's public settings fields, its
' constructor and its disposal. NumberToFrenchWords rebuilds the word tables, clears the shared
' chaine buffer and calls Decompose. Decompose splits the number into milliards, millions,
' thousands, hundreds and tens, recursing on each part and appending words to chaine. Each piece
' is appended with a leading space or a trailing hyphen, so the caller then tidies the text.
' Because chaine is a field, two conversions must not interleave.
Imports System.Math
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Conversion du Montant en lettres "

    ''' <summary>
    ''' The tables are indexed by value: dizaine holds the tens words for 1 to 6 and chiffre the
    ''' words for 1 to 19. Index 0 of each is left unset.
    ''' </summary>
    Private Sub InitWordTables()
        ReDim dizaine(7)
        dizaine(1) = "dix" : dizaine(2) = "vingt" : dizaine(3) = "trente" : dizaine(4) = "quarante"
        dizaine(5) = "cinquante" : dizaine(6) = "soixante"

        ReDim chiffre(20)
        chiffre(1) = "un" : chiffre(2) = "deux" : chiffre(3) = "trois" : chiffre(4) = "quatre" : chiffre(5) = "cinq"
        chiffre(6) = "six" : chiffre(7) = "sept" : chiffre(8) = "huit" : chiffre(9) = "neuf" : chiffre(10) = "dix"
        chiffre(11) = "onze" : chiffre(12) = "douze" : chiffre(13) = "treize" : chiffre(14) = "quatorze" : chiffre(15) = "quinze"
        chiffre(16) = "seize"
        chiffre(17) = "dix-sept"
        chiffre(18) = "dix-huit"
        chiffre(19) = "dix-neuf"
        chiffre(20) = AR
    End Sub

    Public Function NumberToFrenchWords(ByVal nb As Long) As String
        ' The tables are refilled on every call, so they are ready before Decompose reads them.
        InitWordTables()
        If nb = 0 Then
            Return "Zéro"
        Else
            chaine = ""
            Decompose(nb)
            ' Decompose(0) appends a bare space, and every part starts with a space, so doubles
            ' appear. 32 first builds " trente- deux", which the next step joins into
            ' "trente-deux".
            chaine = Replace(chaine, "  ", " ")
            chaine = Replace(chaine, "- ", "-")
            chaine = Trim(chaine)
            Return chaine
        End If
    End Function

    Private Sub Decompose(ByVal Nombre As Long)
        Dim b As Long
        ' A quotient above 10 is spelled by recursion, so 25 000 000 000 gives "vingt-cinq
        ' milliards". A quotient of 1 gives "un milliard" with no s.
        If Nombre >= 10 ^ 9 Then
            b = CLng(Nombre Mod 10 ^ 9)
            Nombre \= 1000000000
            If Nombre > 10 Then
                Decompose(Nombre)
            Else
                chaine &= chiffre(Convert.ToInt16(Nombre))
            End If
            chaine &= " milliard"
            If Nombre > 1 Then
                chaine &= "s"
            End If
            Decompose(b)
        ElseIf Nombre >= 10 ^ 6 Then
            b = CLng(Nombre Mod 10 ^ 6)
            Nombre \= 1000000
            If Nombre > 10 Then
                Decompose(Nombre)
            Else
                chaine &= " " & chiffre(Convert.ToInt16(Nombre))
            End If
            chaine &= " million"
            If Nombre > 1 Then
                chaine &= "s"
            End If
            Decompose(b)
        ElseIf Nombre >= 10 ^ 3 Then
            b = CLng(Nombre Mod 10 ^ 3)
            Nombre \= 1000
            ' A multiplier of one writes nothing, so 1000 is "mille" and not "un mille". "mille"
            ' never takes an s, and before it "cents" and "quatre-vingts" lose theirs.
            If Nombre > 10 Then
                Decompose(Nombre)
                ' RTrim drops the space left by Decompose(0) so that the check can see a final
                ' "ts". For 200 000, "deux cents" becomes "deux cent", then "mille" is added.
                chaine = RTrim(chaine)
                If chaine.EndsWith("ts") Then chaine = chaine.Remove(chaine.Length - 1)
            ElseIf Nombre > 1 Then
                chaine &= " " & chiffre(Convert.ToInt16(Nombre))
            End If
            chaine &= " mille"
            Decompose(b)
        ElseIf Nombre >= 100 Then
            b = Nombre Mod 100
            Nombre \= 100
            If Nombre > 10 Then
                Decompose(Nombre)
            ElseIf Nombre > 1 Then
                chaine &= " " & chiffre(Convert.ToInt16(Nombre))
            End If
            chaine &= " cent"
            ' 300 gives "trois cents" but 301 gives "trois cent un". A multiplier of one writes
            ' only "cent".
            If Nombre > 1 And b = 0 Then
                chaine &= "s"
            End If
            Decompose(b)
        ElseIf Nombre >= 80 And Nombre < 100 Then
            ' 80 to 99 are counted in twenties. For 93, the quotient is 4 and the remainder 13,
            ' giving "quatre-vingt-" then "treize".
            b = Nombre Mod 20
            Nombre \= 20
            If Nombre > 10 Then
                Decompose(Nombre)
            Else
                chaine &= " " & chiffre(Convert.ToInt16(Nombre))
            End If
            chaine &= "-vingt"
            ' Only exactly 80 becomes "quatre-vingts"; 81 is "quatre-vingt-un".
            If Nombre > 1 And b = 0 Then
                chaine &= "s"
            Else
                chaine &= "-"
            End If
            Decompose(b)
        ElseIf Nombre < 20 And Nombre > 9 Then
            chaine &= " " & chiffre(Convert.ToInt16(Nombre))
        ElseIf Nombre > 19 And Nombre < 70 Then
            b = Nombre Mod 10
            Nombre \= 10
            If Nombre > 10 Then
                Decompose(Nombre)
            Else
                chaine &= " " & dizaine(Convert.ToInt16(Nombre))
            End If
            ' This adds "et" for 21, 31 … 61, as in "trente et un", and the hyphen of "trente-deux".
            If b = 1 Then
                chaine &= " et"
            ElseIf b > 1 Then
                chaine &= "-"
            End If
            Decompose(b)
        ElseIf Nombre >= 70 Then
            ' Only 70 to 79 reach this branch, because 80 and up are handled earlier. The
            ' remainder of 10 to 19 comes from chiffre: 71 gives "soixante et onze" and 75 gives
            ' "soixante-quinze".
            chaine &= " soixante"
            b = Nombre - 60
            If b = 1 Or b = 11 Then
                chaine &= " et"
            Else
                chaine &= "-"
            End If
            Decompose(b)
        ElseIf Nombre < 10 Then
            ' For 0, chiffre(0) is unset, so only a space is appended, and the caller's cleanup
            ' removes it.
            chaine &= " " & chiffre(Convert.ToInt16(Nombre))
        End If
    End Sub
#End Region

    Public NOMPROGRAMME As String = "Chèque Express"
    Public AR As String = ""
    Public AC As String = ""
    Public DECX As Short = 0
    Public DECY As Short = 0
    Public DECX_Laser As Short = 0
    Public DECY_Laser As Short = 0
    Public LASERCENTRAL As Boolean = False
    Public LASERCENTRAL_ENVELOPPES As Boolean = False
    Public LASERCENTRAL_IMPR_PERSOS As Boolean = False
    Public VCOMP As Boolean = False
    Public VERSION_COURANTE As String = "5.30"
    Public NBENVOI As Integer = 0
    Public LANCEUNIQUE As Integer = 0
    Public DECX_LETTRE_CHEQUE As Short = 0
    Public DECY_LETTRE_CHEQUE As Short = 0


    Public RESTAURE_EXIT As Boolean = False


    Public Sub New()
        ' Visual styles are enabled before InitializeComponent so that the controls are created
        ' with them.
        Application.EnableVisualStyles()
        Application.DoEvents()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Disposes the designer's component container only on an explicit dispose, then lets the base
    ''' form release its own resources.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'REQUIRED BY THE WINDOWS FORM DESIGNER
End Class
