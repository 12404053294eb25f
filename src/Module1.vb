' Keeps the game's shared state as public module fields and wraps the Win32 profile-string API to
' read and write a settings file stored beside the executable. The form instances a, b, c, d and f
' are created once here, so every form that refers to them works on the same objects; form1, for
' example, fills the controls of b before showing it. lireINI and ecrireINI both use the path held
' in fichier, and lireINI turns a missing key or any exception into an empty string.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Threading.Thread

Module Module1

    Public a As New plateau1
    Public b As New demaragejeu
    Public c As New alerte
    Public d As New calcule
    Public f As New fin_partie
    Public valcelluleactive, valcelluleactivea As Integer
    Public cellulea, nomcelluleseula, nomcelluleseul, valcelluleseul As String
    Public i, operation, totalseulint, totalentier, totalseul, tautal, tautal2 As Integer
    Public total As String
    Public cellule, cellule2, celluleb As String
    Public sortiejeu, boucle, compteur, compteur2, compteurfin, un, deux, trois, quatre, compteur3 As Integer
    Public modeseul, modes, choix, choixaddition, choixsoustraction, choixdivision As Integer
    Public choixmultiplication, sautdialogcalcul, zero, sel, invalidecellule, x As Integer
    Public calcul, grille, grille2, grille3, grille4, grille5, grille6, grille7, grille8, grille9, grille10 As Integer
    Public dificult As Integer
    Public dificulte1, dificulte2, dificulte3, dificulte4, dificulte5, dificulte6, dificulte7, dificulte8, dificulte9, dificulte10 As Integer
    Public heure, min, sec As String
    Public valtimer1 As Integer = 0
    Public heure2, min2, sec2 As String
    Public valtimer2 As Integer = 0
    Public timerminute As Integer = 0
    Public timerheure As Integer = 0
    Public timerminute2 As Integer = 0
    Public timerheure2 As Integer = 0
    Public memoire As String
    Public fin As String
    Public francais As String
    Public allemand As String
    Public anglais As String
    Public italien As String
    Public cel As Control
    Public celb As Control
    Public cela As Control
    Public objet As Control

    ''' <summary>
    ''' The A alias selects the ANSI entry point, so names and values are converted to the ANSI code
    ''' page, and the API fills the StringBuilder buffer in place.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" ( _
    ByVal lpApplicationName As String, _
    ByVal lpKeyName As String, _
    ByVal lpDefault As String, _
    ByVal lpReturnedString As StringBuilder, _
    ByVal nSize As Integer, _
    ByVal lpFileName As String) As Integer
    'Lecture d'entrée dans un fichier INI


    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" ( _
   ByVal lpApplicationName As String, _
   ByVal lpKeyName As String, _
   ByVal lpString As String, _
   ByVal lpFileName As String) As Integer
    'Ecriture d'entrée dans un fichier INI


    Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    ''' <summary>
    ''' ChangeExtension replaces the executable's extension and adds the leading dot, so jeu.exe
    ''' maps to jeu.configtopmental.ini in the same folder.
    ''' </summary>
    Dim fichier As String = Path.ChangeExtension(Application.ExecutablePath, "configtopmental.ini")


    Public Function lireINI(ByVal Entete As String, ByVal Variable As String) As String

        Dim defaut As String = ""

        Try

            ' The capacity is passed as nSize, which includes the terminating null, so a value
            ' longer than 32767 characters is cut off.
            Dim ch As New StringBuilder(32768)

            ' defaut is an empty string, so a missing key, section or file yields an empty string.
            GetPrivateProfileString(Entete, Variable, defaut, ch, ch.Capacity, fichier)


            Return ch.ToString

        Catch

            ' Returns the empty default; callers comparing it with "1" treat it as not set.
            Return defaut

        End Try
    End Function

    ''' <summary>
    ''' Declared without a return type, so it returns Object and yields Nothing; the API result is
    ''' not checked, so a failed write raises nothing to the caller.
    ''' </summary>
    Public Function ecrireINI(ByVal entete As String, ByVal variable As String, ByVal valeur As String)


        WritePrivateProfileString(entete, variable, valeur, fichier)

    End Function

End Module
