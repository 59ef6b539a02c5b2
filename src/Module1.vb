Imports Microsoft.VisualBasic.FileIO
Imports C1.Win.C1FlexGrid, C1.C1Excel, C1.C1Pdf, C1.Win.C1Input
Imports System.Data.OleDb

Module Module1
    Public Vers As Integer = 225 'Versionsstand
    Public Reg(7)
    Public mistake As Boolean 'wird als Objekt im Tabelle verändern-Code benötigt, damit wenn ein Fehler erkannt wurde kein weiterer mehr kommt; dann wird die erste Fehlermeldung angezeigt und danach setzt sich die Jahregsschleife im Hauptprogramm nicht fort
    Public Dateifehler, fehlerindex As Integer
    Public berechnenaktion As Byte 'wird nur beim schließen-Ereignis von Rechtsformvergleich benötigt
    ''' <summary>
    ''' Form3 stores the choice in berechnenaktion, and rechnen weights the dividend with it: Tarif
    ''' leaves it to the flat tax, Teileinkünfteverfahren takes 60 % of it into tariff income.
    ''' </summary>
    Public Enum Einkunftsart As Byte
        Tarif = 0
        Teileinkünfteverfahren = 1
    End Enum
    Public Programmname As String = " * syvibex-soft.com" 'Programmname für Steuertabellen
    Public Tariflich As Boolean = False
    ''' <summary>
    ''' The folder lies under the current user's roaming application data.
    ''' </summary>
    Public appdatapath As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Rechtsformvergleich_Rechner")
    Public Kopfzeile As String
    Public fehlertext As String = "Fehler: Prüfen Sie bitte Ihre Eingaben." 'Fehlermeldung
    Public Excel_Speicherort As String = appdatapath & "\Rechtsformvergleich"
    Public Fußzeile = "syvibex-soft.com" 'ausgedruckte Seiten
    Public Fußtext As String = "syvibex-soft.com" 'ausgedruckte Seiten
    Public docname As String 'Name für Dokumentendatei
    Public Vollversion As Boolean = True

    '----------Rundung auf Kommastellen ------------------------------------
    Public Sub runden(ByRef zahl As Double, ByVal Kommastellen As Integer)
        Dim aufrunden As Single
        aufrunden = 10 ^ Kommastellen
        zahl = zahl * aufrunden
        zahl = zahl + 0.5
        zahl = Int(zahl)
        zahl = zahl / aufrunden
    End Sub

    '----------Rundung auf volle 1000 € ------------------------------------
    Public Sub ALrunden(ByRef zahl As Double)
        zahl = zahl / 1000
        zahl = Int(zahl)
        zahl = zahl * 1000
    End Sub

End Module
