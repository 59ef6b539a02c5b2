''' <summary>
''' Checks whether the program may run as the full version and records the outcome in the shared
''' Vollversion flag. Seven records are read from a registration file under the user's
''' application-data folder. Reg(1) and Reg(2) each yield a checksum that must match Reg(3) and
''' Reg(4). Reg(5) sets the highest licensed version, which is compared with Vers. Digits from
''' Reg(6), the two checksums and Reg(5) are then combined into a code that must equal Reg(7). Any
''' mismatch or exception leaves the program in test mode.
''' </summary>
Module Versionscheck
    Dim app_path As String
    Public prompt As String
    Public reply As Object
    Dim fehlertext As String = "Fehler: Prüfen Sie bitte Ihre Eingaben."
    Public Pfad As String
    Public Zwert As Object
    Dim i As Integer
    Dim VersUpdateende As Integer
    Public dat1 As Date
    Public dat2 As Date
    Public dat4 As Date

    Public Sub Vollversionscheck()
        ' Schlüsselberechnung und Prüfung

        Dim Dateipfad As String
        Dim Copyright As String

        Dim dat11 As String

        Dim Reg1 As String
        Dim Zcode As String

        Dim Offset As Integer

        Dim summe As String

        Dim Znew As String
        Dim Znew1 As String
        Dim Zvers As String
        Dim Zchr As String


        Try
            ' The flag starts as True so that only a failed check clears it; each failing check
            ' sets it False and leaves the Sub at once.
            Vollversion = True
            ' Registierungsdaten aus der Registrierungsdatei lesen

            Dateipfad = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "FennoLio")
            Dateipfad = Dateipfad & "\RTUGHI"
            'Datei vorhanden
            FileOpen(1, Dateipfad, OpenMode.Random)
            'Records von Datei in Variable des entsprechenden Typen schreiben
            FileGetObject(1, Reg(1), 1)
            FileGetObject(1, Reg(2), 2)
            FileGetObject(1, Reg(3), 3)
            FileGetObject(1, Reg(4), 4)
            FileGetObject(1, Reg(5), 5)
            FileGetObject(1, Reg(6), 6)
            FileGetObject(1, Reg(7), 7)

            FileClose(1)

            ' The offset is how many versions beyond Reg(5) the licence covers. For example, 205
            ' gets 10 and allows up to 215, while 212 gets only 4.
            If (Val(Str(Reg(5))) < 212) Then
                Offset = 10
            Else
                Offset = 4
            End If


            ' Berechnung Seriennummer2
            Znew = 2 * (Len(Reg(1)) + 7)

            ' Adds each character code of Reg(1) to 2*(length+7), then subtracts 27 and floors the
            ' result at 10.
            For i = 1 To Len(Reg(1))
                Znew = Znew + Asc(Mid(Reg(1), i, 1))
            Next

            Znew = Znew - 27

            If Znew < 10 Then Znew = 10

            ' Reg1 counts the missing digits and scaling pads to four digits, so 57 becomes 5700;
            ' four or more digits stay unchanged.
            Reg1 = 4 - Len(Znew)
            If Reg1 > 0 Then Znew = Znew * 10 ^ Reg1

            If Val(Str(Reg(3))) <> Znew Then

                Vollversion = False
                Exit Sub

            End If

            'Berechnung Seriennnummer1
            Znew1 = 3 * (Len(Reg(2)) + 89)

            ' Each character code is weighted by its position; then 457 is added, the result is
            ' floored at 100 and padded to five digits (100 becomes 10000) for comparison with
            ' Reg(4).
            For i = 1 To Len(Reg(2))
                Znew1 = Znew1 + i * Asc(Mid(Reg(2), i, 1))
            Next

            Znew1 = Znew1 + 457

            If Znew1 < 100 Then Znew1 = 100

            Reg1 = 5 - Len(Znew1)
            If Reg1 > 0 Then Znew1 = Znew1 * 10 ^ Reg1


            If Val(Str(Reg(4))) <> Znew1 Then
                Vollversion = False
                Exit Sub

            End If


            '=======================================================================================
            'Version checken
            Zvers = Len(Reg(3))

            Reg1 = 3 - Len(Zvers)
            If Reg1 > 0 Then Zvers = Zvers * 10 ^ Reg1

            VersUpdateende = Val(Str(Reg(5))) + Offset

            ' With Reg(5)=205 the limit is 215, so running version 216 shows this message and
            ' falls back to test mode.
            If VersUpdateende < Vers Then

                prompt = "Sie arbeiten mit der Version " & Str(Vers) & "  . Sie haben nur ein Nutzungsrecht bis zur Version " & Str(VersUpdateende) & " .Daher ist eine Nutzung dieser neueren Version nicht mehr möglich. " & _
                "Das Programm wechselt in den Testmodus. " & _
                     "Sie können aber eine aktuelle Version des Programms erwerben. " & _
                     "Betätigen Sie dazu den Bestell-Button auf der Startbildschirmseite."

                reply = MsgBox(prompt, MsgBoxStyle.OkOnly, "OK")

                Vollversion = False
                Exit Sub
            End If

            Copyright = ""
            For i = 1 To 5
                ' Each of the first five characters of Reg(6) must be a digit, added to 66+2i; a
                ' non-digit throws and ends in the Catch.
                Zchr = 66 + i * 2 + Mid(Reg(6), i, 1)
                Zchr = Chr(Zchr)
                Copyright = Copyright & Zchr
            Next


            ' Copyright in CDs aufbereiten
            summe = ""
            For i = 1 To 5
                ' Shifts each character up by its position, 1 to 5.
                Zcode = Asc(Mid(Copyright, i, 1)) + i
                summe = summe & Chr(Zcode)
            Next


            ' Str$ puts a leading space before positive numbers, so position 2 is the first digit
            ' of Znew and position 3 the second digit of Znew1.
            Dim r3 As String = Mid$(Str$(Znew), 2, 1)
            r3 = r3 & summe
            r3 = r3 & Mid$(Str$(Znew1), 3, 1)
            dat11 = Mid(Reg(5), 3, 1)
            r3 = (r3 & dat11)

            ' The expected code has eight characters: Znew's digit, five shifted characters,
            ' Znew1's digit, then the third character of Reg(5); surrounding blanks are ignored.
            If Trim(r3) <> Trim(Reg(7)) Then
                Vollversion = False
            End If


        Catch
            ' ansonsten Testversion
            Vollversion = False

            ' Closes file number 1 in case the error came after FileOpen, so the number is not
            ' left occupied.
            FileClose(1)
            'Datei nicht vorhanden. Es handelt sich offenbar um die Erstinstallation o. Löschung 
        End Try
    End Sub

End Module
