Option Strict Off
Option Explicit On

Module EstModul1

    ''' <summary>
    ''' Writes income tax and solidarity surcharge into the ByRef outputs. Veranlagungsart 1 means
    ''' single filing. Any other value halves income for splitting, but the final tax is multiplied
    ''' back by Veranlagungsart, so only 2 gives a consistent joint result.
    ''' </summary>
    Public Sub EstModul(ByRef fg As C1.Win.C1FlexGrid.C1FlexGrid, _
    ByVal Einkommen As Single, _
    ByVal Progeinkommen As Single, _
    ByVal Veranlagungsart As Integer, _
    ByVal Veranlagungsjahr As Integer, _
                        ByRef Einkommsteuer As Single, _
                        ByRef Solizuschlag As Single, _
                        ByVal Gewko As Single, _
                        ByVal Gewmeßbetrag As Single, _
                        ByVal SelbstArbeitLuF As Single, _
                        ByVal SonstigeEinkünfte As Single, _
                        ByVal Gewerbesteuer As Single)

        ' Any exception is swallowed; the ByRef outputs keep whatever they held when it occurred.
        Try
            ' Einkommenssteuer für Veranlagungsjahr 1999 ff nach § 32a Einkommensteuergesetz (EStG)

            Dim z0, z1, Abzug, z, Einkommensteuer1 As Object
            Dim Faktor As Object
            Dim Gewerbeertrag, Fix_Gew, Prog_Gewerbe_Ein As Object
            Dim Messbetrag As Object
            Dim anrech, z2, z5, z4, z3, y, y2 As Object
            Dim Sonstige As Object

            Faktor = 0
            Messbetrag = Gewmeßbetrag
            ' Val(Str()) turns each Single into its printed decimal and back into a Double, so
            ' later arithmetic starts from the shown value rather than the binary approximation.
            Prog_Gewerbe_Ein = Val(Str(Gewko)) + Val(Str(SelbstArbeitLuF)) ' Abzugsbetrag für Freiberufler
            Sonstige = Val(Str(SonstigeEinkünfte))

            If Veranlagungsart = 1 Then
                z1 = Val(Str(Einkommen)) + Val(Str(Progeinkommen)) ' gesamtes Einkommen
                z0 = Val(Str(Einkommen)) ' Einkommen natürliche Person
                z5 = Val(Str(Progeinkommen)) ' Progressionseinkünfte

            Else
                z1 = (Val(Str(Einkommen)) + Val(Str(Progeinkommen))) / 2 ' hälftige Teilung für Splitting-Verfahren
                z0 = Val(Str(Einkommen)) / 2
                z5 = Val((Val(Str(Progeinkommen))) / 2)
            End If

            ' No tariff branch matches a year before 2002; Einkommsteuer then keeps the caller's
            ' value. For 2002 and 2003 income is cut to a multiple of 36 plus 18. Example: 10000
            ' gives 18 + 36 * 277 = 9990.
            If (Veranlagungsjahr = 2002 Or Veranlagungsjahr = 2003) Then ' Runden aufs volle d-Markteuro
                z1 = 18 + 36 * Fix(z1 / 36)
                z0 = 18 + 36 * Fix(z0 / 36)
                z5 = 18 + 36 * Fix(z5 / 36)
            Else
                ' Fix truncates toward zero, also for negative income.
                z1 = Fix(z1) ' Runden aufs volle Euro
                z0 = Fix(z0)
                z5 = Fix(z5)
            End If

            ' Anwendung des § 32a (1) frisierte Veranlagung nach Tarifformel Grundtarif

            If Veranlagungsjahr = 2002 Or Veranlagungsjahr = 2003 Then
                If z1 <= 7235 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2002 ff
                ElseIf z1 > 7235 And z1 <= 9251 Then ' progressiver Tarif
                    y = (z1 - 7200) / 10000
                    Einkommsteuer = (768.85 * y + 1990) * y
                ElseIf z1 > 9251 And z1 <= 55007 Then ' progressiver Tarif

                    y2 = (z1 - 9216) / 10000
                    Einkommsteuer = ((278.65 * y2 + 2300) * y2) + 432
                ElseIf z1 > 55007 Then
                    ' proportionaler Tarif (Veranlagungsjahr 2002 ff)
                    Einkommsteuer = 0.485 * z1 - 9872
                End If


            ElseIf Veranlagungsjahr = 2004 Then

                If z1 <= 7664 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2004 ff
                ElseIf z1 > 7664 And z1 <= 12739 Then ' progressiver Tarif
                    y = (z1 - 7664) / 10000
                    Einkommsteuer = (793.1 * y + 1600) * y
                ElseIf z1 > 12739 And z1 <= 52151 Then ' progressiver Tarif

                    y2 = (z1 - 12739) / 10000
                    Einkommsteuer = ((265.78 * y2 + 2405) * y2) + 1016
                ElseIf z1 > 52151 Then
                    ' proportionaler Tarif (Veranlagungsjahr 2002 ff)
                    Einkommsteuer = 0.45 * z1 - 8845
                End If

            ElseIf Veranlagungsjahr = 2005 Or Veranlagungsjahr = 2006 Then

                If z1 <= 7664 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2005 ff
                ElseIf z1 > 7664 And z1 <= 12739 Then ' progressiver Tarif
                    y = (z1 - 7664) / 10000
                    Einkommsteuer = (883.74 * y + 1500) * y
                ElseIf z1 > 12739 And z1 <= 52151 Then ' progressiver Tarif

                    y2 = (z1 - 12739) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 989
                ElseIf z1 > 52151 Then
                    ' proportionaler Tarif (Veranlagungsjahr 2002 ff)
                    Einkommsteuer = 0.42 * z1 - 7914
                End If

            ElseIf Veranlagungsjahr = 2007 Or Veranlagungsjahr = 2008 Then

                If z1 <= 7664 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2005 ff
                ElseIf z1 > 7664 And z1 <= 12739 Then ' progressiver Tarif
                    y = (z1 - 7664) / 10000
                    Einkommsteuer = (883.74 * y + 1500) * y
                ElseIf z1 > 12739 And z1 <= 52151 Then ' progressiver Tarif

                    y2 = (z1 - 12739) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 989
                ElseIf z1 > 52151 And z1 < 250001 Then
                    ' proportionaler Tarif (Veranlagungsjahr 2002 ff)
                    Einkommsteuer = 0.42 * z1 - 7914
                ElseIf z1 >= 250000 Then
                    Einkommsteuer = 0.45 * z1 - 15414
                End If

            ElseIf Veranlagungsjahr = 2009 Then

                If z1 <= 7834 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2009 ff
                ElseIf z1 > 7834 And z1 <= 13139 Then ' progressiver Tarif
                    y = (z1 - 7834) / 10000
                    Einkommsteuer = (939.68 * y + 1400) * y
                ElseIf z1 > 13139 And z1 <= 52551 Then ' progressiver Tarif

                    y2 = (z1 - 13139) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 1007
                ElseIf z1 > 52551 And z1 <= 250400 Then
                    Einkommsteuer = 0.42 * z1 - 8064
                ElseIf z1 > 250400 Then
                    Einkommsteuer = 0.45 * z1 - 15576
                End If

            ElseIf Veranlagungsjahr >= 2010 And Veranlagungsjahr < 2013 Then

                If z1 <= 8004 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2010 ff
                ElseIf z1 > 8004 And z1 <= 13469 Then ' progressiver Tarif
                    y = (z1 - 8004) / 10000
                    Einkommsteuer = (912.17 * y + 1400) * y
                ElseIf z1 > 13469 And z1 <= 52881 Then ' progressiver Tarif

                    y2 = (z1 - 13469) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 1038
                ElseIf z1 > 52881 And z1 <= 250730 Then
                    Einkommsteuer = 0.42 * z1 - 8172
                ElseIf z1 >= 250731 Then
                    Einkommsteuer = 0.45 * z1 - 15694
                End If

            ElseIf Veranlagungsjahr = 2013 Then

                If z1 <= 8130 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2013 ff
                ElseIf z1 > 8130 And z1 <= 13469 Then ' progressiver Tarif
                    y = (z1 - 8130) / 10000
                    Einkommsteuer = (933.7 * y + 1400) * y
                ElseIf z1 > 13469 And z1 <= 52881 Then ' progressiver Tarif

                    y2 = (z1 - 13469) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 1014
                ElseIf z1 > 52881 And z1 <= 250730 Then
                    Einkommsteuer = 0.42 * z1 - 8196
                ElseIf z1 >= 250731 Then
                    Einkommsteuer = 0.45 * z1 - 15718

                End If

            ElseIf Veranlagungsjahr = 2014 Then

                If z1 <= 8354 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2014 ff
                ElseIf z1 > 8354 And z1 <= 13469 Then ' progressiver Tarif
                    y = (z1 - 8354) / 10000
                    Einkommsteuer = (974.58 * y + 1400) * y
                ElseIf z1 > 13469 And z1 <= 52881 Then ' progressiver Tarif

                    y2 = (z1 - 13469) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 971
                ElseIf z1 > 52881 And z1 <= 250730 Then
                    Einkommsteuer = 0.42 * z1 - 8239
                ElseIf z1 >= 250731 Then
                    Einkommsteuer = 0.45 * z1 - 15761
                End If

            ElseIf Veranlagungsjahr = 2015 Then

                If z1 <= 8472 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2015 ff
                ElseIf z1 > 8472 And z1 <= 13469 Then ' progressiver Tarif
                    y = (z1 - 8472) / 10000
                    Einkommsteuer = (997.6 * y + 1400) * y
                ElseIf z1 > 13469 And z1 <= 52881 Then ' progressiver Tarif

                    y2 = (z1 - 13469) / 10000
                    Einkommsteuer = ((228.74 * y2 + 2397) * y2) + 948.68
                ElseIf z1 > 52881 And z1 <= 250730 Then
                    Einkommsteuer = 0.42 * z1 - 8261.29
                ElseIf z1 >= 250731 Then
                    Einkommsteuer = 0.45 * z1 - 15783.19
                End If

            ElseIf Veranlagungsjahr >= 2016 Then

                If z1 <= 8652 Then
                    Einkommsteuer = 0 '  Nullzone  Veranlagungsjahr  2016 ff
                ElseIf z1 > 8652 And z1 <= 13669 Then ' progressiver Tarif
                    y = (z1 - 8652) / 10000
                    Einkommsteuer = (993.62 * y + 1400) * y
                ElseIf z1 > 13669 And z1 <= 53665 Then ' progressiver Tarif

                    ' Example: z1 20000 gives y2 0.6331 and a tax of about 2560.
                    y2 = (z1 - 13669) / 10000
                    Einkommsteuer = ((225.4 * y2 + 2397) * y2) + 952.48
                ElseIf z1 > 53665 And z1 <= 254446 Then
                    Einkommsteuer = 0.42 * z1 - 8394.14
                ElseIf z1 >= 254447 Then
                    Einkommsteuer = 0.45 * z1 - 16027.52
                End If
            End If

            ' Faktorverfahren  für Progressionsvorbehalt (§ 32b EstG)
            If (Val(Str(Progeinkommen))) <> 0 Then
                ' Progression clause: tax on z1 (which includes progression income) is truncated,
                ' and its average rate is applied to z0. Example 2016: z1 60000 gives 16805,
                ' Faktor 0.28008, and z0 50000 gives 14004.
                Einkommsteuer = Fix(Einkommsteuer)

                ' With z1 zero, Faktor stays 0 and the tax becomes 0.
                If z1 <> 0 Then
                    Faktor = Einkommsteuer / z1
                End If
                Einkommsteuer = z0 * Faktor
            End If

            ' Saldo aus positiven und negativen Progressionseinkünften aus Betrieben /Land u. Forstw. / selbum. Arbeit

            ' Rechnerischer Abzug des Gewerbesteueranteils bei Anwendung von § 32b EstG (Progressionsvorbehalt)
            ' Wird vom Bundesfinanzhof für verfassungswidrig gehalten (2 K  40/10; anhängig beim BVerfG unter 2 BvL 22/10 )

            If Veranlagungsjahr = 2007 And z5 <> 0 And z1 > 250000 And Prog_Gewerbe_Ein > 0 Then

                ' 2007 with progression income above 250000 (doubled for joint filing): the
                ' per-person trade share is taxed at the average rate of the 42% zone, the rest of
                ' z0 at that of the 45% zone. This replaces the factor result.
                Fix_Gew = (0.42 * z1) - 7914 '  prozentuale Ermittlung der auf den Gewerbeertrag entfallenden anteiligen Einkommensteuer
                Gewerbeertrag = Fix_Gew / z1

                ' fiktive Einkommensteuer auf Gewerbeertrag (1. Stufe § 32a EstG) lt. Gesetzestext
                z = Gewerbeertrag * Prog_Gewerbe_Ein / Veranlagungsart
                ' für Zusammenveranlagung nach § 32b (4) Satz 2 EstG rechnerischer Einkommensteueranteil
                ' gewerbesteuerbelasteter Einkünfte ( Vereinfachung; komplizierte Regelungen bei unterschiedlichem Gewerbeverlust
                ' oderGewerbeeinkünften der Partner )

                Fix_Gew = (0.45 * z1) - 15414 '  prozentuale Ermittlung der auf den Gewerbeertrag entfallenden anteiligen Einkommensteuer
                Gewerbeertrag = Fix_Gew / z1
                ' fiktive Einkommensteuer auf Gewerbeertrag (1. Stufe § 32a EstG) lt. Gesetzestext
                Einkommensteuer1 = Gewerbeertrag * (z0 - Prog_Gewerbe_Ein / Veranlagungsart)
                Einkommsteuer = z + Einkommensteuer1
            End If

            ' 2007 without progression income: tax drops by 3% of income above 250000, scaled by
            ' the share of trade and self-employed income in that plus other income. Example: z0
            ' 300000, Prog_Gewerbe_Ein 200000, Sonstige 50000, single gives 200000 * 1500 / 250000
            ' = 1200.
            If Veranlagungsjahr = 2007 And z5 = 0 And z1 > 250000 And Prog_Gewerbe_Ein > 0 Then


                If Sonstige > 0 Then

                    Abzug = ((Prog_Gewerbe_Ein / Veranlagungsart) * ((z0 - 250000) * 0.03)) / ((Prog_Gewerbe_Ein + Sonstige) / Veranlagungsart)

                Else
                    ' Without other income the share is 1, so Abzug is simply (z0 - 250000) *
                    ' 0.03.
                    Abzug = ((Prog_Gewerbe_Ein / Veranlagungsart) * ((z0 - 250000) * 0.03)) / (Prog_Gewerbe_Ein / Veranlagungsart)
                End If

                ' Here z5 = 0 makes z0 equal z1, which is above 250000, so Abzug is positive. A
                ' fraction is rounded up, so 1200.4 becomes 1201.
                If Abzug <> Fix(Abzug) Then Abzug = Fix(Abzug + 1)
                Einkommsteuer = Einkommsteuer - Abzug
            End If



            Einkommsteuer = Fix(Einkommsteuer)
            ' Per-person tax is truncated to whole euros before being doubled for joint filing.
            Einkommsteuer = Einkommsteuer * Veranlagungsart

            ' Anwendung 2. Stufe § 32a (5)EStG Anrechnungsverfahren auf Gewerbesteuer nach § 35 EStG Anrechnung des 1.8 fachen des Steuermeßbetrags des Gewerbebetriebs auf Einkommensteuer des natürlichen Personen bis 2007,  3.8 fachen Steuermeßbetrag( als Einführungsstufe 2008 bis 2 Millionen Gewerbeertrag, ab dann Partnerinkomme
            z2 = 0
            If Veranlagungsjahr < 2008 Then
                ' The credit is a multiple of the assessment amount: 1.8 before 2008, 3.8 from
                ' then on.
                anrech = 1.8 * Val(Str(Messbetrag)) ' Kommunalsteuersatz 1.8
            Else
                anrech = 3.8 * Val(Str(Messbetrag)) ' Kommunalsteuersatz 3.8 ab 2008
            End If

            If Einkommsteuer <= 0 Or Val(Str(Gewko)) <= 0 Then
                anrech = 0
            ElseIf Val(Str(Gewko)) >= Val(Str(Einkommen)) Then
                z2 = Einkommsteuer
            Else
                ' The credit is capped at the tax share of trade income. Example: tax 20000, Gewko
                ' 60000, Einkommen 100000 gives 12000. Gewko above 0 and below Einkommen keeps the
                ' divisor positive.
                z2 = (Einkommsteuer * Val(Str(Gewko))) / Val(Str(Einkommen))
            End If  ' anteilige Einkommensteuer aus dem Gewerbeertrag

            If anrech > z2 Then anrech = z2

            ' From 2008 the credit also cannot exceed the trade tax passed in.
            If (Veranlagungsjahr >= 2008) Then
                If (anrech > Val(Str(Gewerbesteuer))) Then
                    anrech = Val(Str(Gewerbesteuer))
                End If
            End If

            Einkommsteuer = Einkommsteuer - anrech ' Anrechnung von Gewerbesteuer nach § 35 EStG 2.Stufe

            ' Solidaritätszuschlag
            z3 = 0.055 ' Solizuschlag
            ' 5.5% surcharge. It is zero below 972 (1944 joint) and otherwise capped at 20% of the
            ' excess. Example: tax 1200 single gives 66, capped to 45.6. The result is not
            ' truncated.
            Solizuschlag = Einkommsteuer * z3

            Select Case Veranlagungsart

                Case 1
                    If Einkommsteuer < 972 Then Solizuschlag = 0
                    z4 = 0.2 * (Einkommsteuer - 972)

                Case Else
                    If Einkommsteuer < 1944 Then Solizuschlag = 0
                    z4 = 0.2 * (Einkommsteuer - 1944)
            End Select

            If z4 < 0 Then z4 = 0
            If Solizuschlag > z4 Then Solizuschlag = z4

        Catch ex As Exception
        End Try
    End Sub
End Module
