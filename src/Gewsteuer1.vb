Module Gewsteuer1
    ''' <summary>
    ''' Computes trade tax for one assessment year. Tax, measure amount, trade income and usable
    ''' loss carryforward are returned through the ByRef parameters. Einko stays a string and is
    ''' read with Val on each pass.
    ''' </summary>
    Public Sub Gewsteuer(ByVal Veranljahr As Integer, ByVal EURO As Integer, ByVal Einko As String, ByVal HSatz As String, ByVal Gesellschaftsform As Integer, ByRef Gewerbsteuer As Double, ByRef Gewverlustvortrag As Double, ByRef Meßbetrag As Double, ByRef Gewerbeertrag As Double, ByVal Berechnungsmethode As Integer, ByVal EÜR As Integer, ByRef Nutzbarerverlustvortrag As Double)
        'Berechnungsmethode:    0: Steuervorauszahlung, 1: Steuerrückstellung, 2: Betriebsvermögensvergleich, 3: Körperschaftsteuer
        'Variablen definieren
        Dim Gewerbsteuer_array(10), Hebesatz, VZ, Meßbetrag_array(10), bb_array(10), Verlustanteil
        Dim max As Integer
        'Einkommen in Zahl wandeln
        Dim Einko_zahl As Object = Val(Einko)

        'Gewerbesteuer auf null setzen
        Gewerbsteuer = 0
        'Hebesatz in Zahl wandeln
        Hebesatz = Val(Str(HSatz))
        ' Each pass subtracts the previous pass's tax from the base, so the tax reduces its own
        ' base. Only prepayments without the EÜR flag before 2008 repeat, up to ten times;
        ' everything else takes one pass.
        If Berechnungsmethode = 0 And EÜR = 0 And Veranljahr < 2008 Then
            max = 10
        Else : max = 1
        End If
        VZ = 1
        'Gewerbeverlustvortrag in Zahl wandeln
        Gewverlustvortrag = Val(Str(Gewverlustvortrag))
        Dim bb As Object = Val(Einko)
        For P As Integer = 1 To max
            bb = Val(Einko) - Gewerbsteuer
            'Verlustverrechnung
            If Veranljahr < 2004 Then
                Nutzbarerverlustvortrag = Gewverlustvortrag
            Else
                ' The full carryforward counts if either it or the base is below 1,000,000.
                ' Otherwise 1,000,000 plus 60% of the base above it counts, capped at the
                ' carryforward. Example: base 3,000,000 and carryforward 2,500,000 give 1,000,000
                ' + min(1,200,000, 1,500,000) = 2,200,000.
                If Gewverlustvortrag < 1000000 Or bb < 1000000 Then
                    'wenn Gewerbeverlustvortrag KLEINER als 1 Millon € ist
                    Nutzbarerverlustvortrag = Gewverlustvortrag
                    'wenn Gewerbeverlustvortrag GRÖßER als 1 Millon € ist
                Else
                    Dim Verlustsumme As Object
                    Verlustsumme = bb - 1000000
                    Verlustanteil = 0.6 * Verlustsumme
                    Dim Grenzpunkt As Object
                    Grenzpunkt = Gewverlustvortrag - 1000000
                    If Verlustanteil < Grenzpunkt Then
                        Nutzbarerverlustvortrag = 1000000 + Verlustanteil
                    Else
                        Nutzbarerverlustvortrag = 1000000 + Grenzpunkt
                    End If
                End If
            End If
            bb = bb - Nutzbarerverlustvortrag

            'bb auf volle 100 € abrunden
            bb = 100 * Int(bb / 100)

            'Berechnung des Steuermeßbetrages
            If Veranljahr < 2008 Then
                'Steuermeßbetrag für Einzelunternehmen und Personengesellschaften (GmbH, OHG, KG, GbR) und GmbH
                If Gesellschaftsform = 1 Or Gesellschaftsform = 3 Then
                    Meßbetrag = 0.05 * bb
                    If Meßbetrag < 0 Then Meßbetrag = 0
                    'Steuermeßbetrag für  AG und KGaA
                ElseIf Gesellschaftsform = 2 Then
                    ' An allowance of 24,500 comes off before the graduated bands. Example: 60,000
                    ' becomes 35,500, giving 360 + 11,500 × 0.03 = 705.
                    bb = bb - 24500
                    If bb >= 48000 Then
                        Meßbetrag = 1200 + ((bb - 48000) * 0.05)
                    ElseIf bb < 48000 And bb >= 36000 Then
                        Meßbetrag = 720 + ((bb - 36000) * 0.04)
                    ElseIf bb < 36000 And bb >= 24000 Then
                        Meßbetrag = 360 + ((bb - 24000) * 0.03)
                    ElseIf bb < 24000 And bb >= 12000 Then
                        Meßbetrag = 120 + ((bb - 12000) * 0.02)
                    ElseIf bb < 12000 And bb >= 0 Then
                        Meßbetrag = bb * 0.01
                    ElseIf bb < 0 Then
                        Meßbetrag = 0
                    End If
                End If
            ElseIf Veranljahr >= 2008 Then
                ' From 2008 one flat rate of 3.5% applies. Example: 100,000 at a rate of 400 gives
                ' 3,500 × 400 / 100 = 14,000. Exit For skips the pass tracking below.
                If Gesellschaftsform = 2 Then bb = bb - 24500
                Meßbetrag = bb * 0.035
                If Meßbetrag < 0 Then Meßbetrag = 0
                Gewerbsteuer = Meßbetrag * Hebesatz / 100
                If Gewerbsteuer < 0 Then Gewerbsteuer = 0
                'Rundungsaufruf
                runden(Gewerbsteuer, 0)
                Gewerbeertrag = bb
                Exit For
            End If
            ' VZ is set to 1 above and never changes.
            Gewerbsteuer = Meßbetrag * Hebesatz / 100 / VZ
            'Gewerbesteuerkorrektur für Rücklagenberechnung
            If Berechnungsmethode = 1 Then
                If Veranljahr >= 1996 Then
                    'Hintergrund: Abzugsfähigkeit der Steuern: 22,222
                    Gewerbsteuer = Gewerbsteuer * 5 / 6
                Else
                    'Hintergrund: Abzugsfähigkeit der Steuern: 20,000
                    Gewerbsteuer = Gewerbsteuer * 5 / 6
                End If
            End If
            'Rundungsaufruf
            runden(Gewerbsteuer, 0)
            If Gewerbsteuer < 0 Then Gewerbsteuer = 0
            Gewerbsteuer_array(P) = Gewerbsteuer
            Meßbetrag_array(P) = Meßbetrag
            Gewerbeertrag = bb
            bb_array(P) = bb
            ' If a pass matches the result of two passes earlier, the values are alternating. The
            ' previous pass's values are then kept.
            If P >= 3 Then
                If Math.Abs(Gewerbsteuer) = Math.Abs(Gewerbsteuer_array(P - 2)) Then
                    'Fehler ist gleich null
                    Gewerbsteuer = Gewerbsteuer_array(P - 1)
                    Meßbetrag = Meßbetrag_array(P - 1)
                    Gewerbeertrag = bb_array(P - 1)
                    Exit For
                End If
            End If

        Next

        'ganz unten
        Einko = Str(Einko_zahl)

        ' The reported carryforward never exceeds the year's income and is 0 when income is
        ' negative.
        If Nutzbarerverlustvortrag > 0 Then
            'KEIN Verlust übernommen, wenn Vorjahresverlust GRÖSSER als das Einkommen des Jahres ist!
            If Nutzbarerverlustvortrag > Val(Str(Einko_zahl)) Then Nutzbarerverlustvortrag = Val(Str(Einko_zahl))
            If Val(Str(Einko_zahl)) < 0 Then Nutzbarerverlustvortrag = 0
        End If

    End Sub

    ''' <summary>
    ''' Anrechnung der Gewerbesteuer auf die Einkommensteuer nach § 35 EStG: 1,8 × Messbetrag bis
    ''' 2007, 3,8 × ab 2008. Höchstens die Einkommensteuer, die auf die gewerblichen Einkünfte
    ''' entfällt, ab 2008 einschließlich der Steuer auf Thesbetrag (28,25 %) und Nachbetrag (25 %)
    ''' und höchstens die Gewerbesteuer. Keine Anrechnung ohne positive Steuer oder Einkünfte.
    ''' </summary>
    Public Sub anrechGewerbesteuer(ByVal Veranljahr As Integer, ByVal Einkommensteuer As Double, ByVal Thesbetrag As Double, ByVal Nachbetrag As Double, ByVal Meßbetrag As Double, ByVal Gewerbesteuer As Double, ByVal Gewerbeeinkünfte As Double, ByVal Summeeinkünfte As Double, ByRef Anrechnung As Double)
        Dim Steuer As Double = Einkommensteuer
        Dim Höchstbetrag As Double
        If Veranljahr < 2008 Then
            Anrechnung = 1.8 * Meßbetrag
        Else
            Steuer = Einkommensteuer + Thesbetrag * 0.2825 + Nachbetrag * 0.25
            Anrechnung = 3.8 * Meßbetrag
        End If

        If Steuer <= 0 Or Gewerbeeinkünfte <= 0 Then
            Anrechnung = 0
            Exit Sub
        ElseIf Gewerbeeinkünfte >= Summeeinkünfte Then
            Höchstbetrag = Steuer
        Else
            Höchstbetrag = Steuer * Gewerbeeinkünfte / Summeeinkünfte
        End If
        If Anrechnung > Höchstbetrag Then Anrechnung = Höchstbetrag

        If Veranljahr >= 2008 And Anrechnung > Gewerbesteuer Then Anrechnung = Gewerbesteuer
    End Sub
End Module
