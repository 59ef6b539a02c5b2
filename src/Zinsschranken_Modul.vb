''' <summary>
''' Computes the interest barrier for one year and writes a labelled calculation block into a
''' caller's grid. EBITDA is built from profit, interest and depreciation, and 30 percent of it plus
''' any EBITDA carryforward is set against net interest plus the interest carryforward. A surplus
''' becomes the new EBITDA carryforward, while a shortfall becomes the new interest carryforward and
''' counts as non-deductible interest. The work is done in a scratch grid whose rows 2 to 25 are
''' copied into fgZ at offset vorschub. The ByRef outputs return the non-deductible amount and the
''' carryforward used.
''' </summary>
Module Zinsschranken_Modul
    Sub Zinsschranke_Berechnen(ByVal massgeblicher_Gewinn As Double, ByVal Zinsaufwand As Double, ByVal Zinsertrag As Double, ByVal Afa As Double, ByVal Zinsvortrag As Double, ByVal Prozent30_EBITDA As Double, ByVal EBITDA_Vortrag As Double, ByRef Zinsschranke As Double, ByRef Verbrauch_Zinsvortrag As Double, ByVal Jahr As Double, ByVal vorschub As Integer, ByRef fgZ As C1.Win.C1FlexGrid.C1FlexGrid, ByVal Spalte As Integer)
        ' Scratch grid holding labels in column 1 and values in column 2; the Finally disposes it
        ' on every path.
        Dim fgZinsschranke As New C1.Win.C1FlexGrid.C1FlexGrid
        Try
            ' Below 3,000,000 net interest or before 2008 only a note is written.
            ' Verbrauch_Zinsvortrag is not assigned on this path, so the caller keeps its previous
            ' value.
            If Zinsaufwand - Zinsertrag < 3000000 Or Jahr < 2008 Then
                ' Zinsschranke nicht anwendbar
                Zinsschranke = 0
                fgZ(2 + vorschub, 1) = "Keine Anwendung der Zinsschranke !"
                Exit Sub
            End If

            '---------------------------------------------------------------------
            fgZinsschranke(0, 1) = "Jahr"
            fgZinsschranke(1, 1) = "Gewinn vor Anwendung §4 h EStG"
            fgZinsschranke(2, 1) = "./. Zinserträge"
            fgZinsschranke(3, 1) = "+ Zinsaufwendungen"
            fgZinsschranke(4, 1) = "+ AfA"
            fgZinsschranke(5, 1) = "= EBITDA"
            fgZinsschranke(6, 1) = "30% EBITDA"
            fgZinsschranke(7, 1) = "+ EBITDA-Vortrag (ab 2010)"
            fgZinsschranke(8, 1) = "= EBITDA-Summe"
            fgZinsschranke(10, 1) = "Nettozinsaufwand"
            fgZinsschranke(11, 1) = "+ Zinsvortrag"
            fgZinsschranke(12, 1) = "= Zinssumme"
            fgZinsschranke(13, 1) = "abzugsfähiger Zinssaldo"
            fgZinsschranke(14, 1) = "Nichtabzugsfähiger Zinsaufwand"
            fgZinsschranke(15, 1) = "Gewinn nach §4 h EStG"
            fgZinsschranke(17, 1) = "Zinsvortrag t-1"
            fgZinsschranke(18, 1) = "Zuführung"
            fgZinsschranke(19, 1) = "Verbrauch"
            fgZinsschranke(20, 1) = "verbleibender Zinsvortrag"
            fgZinsschranke(22, 1) = "EBITDA-Vortrag t-1"
            fgZinsschranke(23, 1) = "Zuführung"
            fgZinsschranke(24, 1) = "Verbrauch"
            fgZinsschranke(25, 1) = "verbleibender EBITDA-Vortrag"
            fgZinsschranke(0, 2) = Jahr
            fgZinsschranke(1, 2) = massgeblicher_Gewinn
            fgZinsschranke(2, 2) = Zinsertrag
            fgZinsschranke(3, 2) = Zinsaufwand
            fgZinsschranke(4, 2) = Afa
            ' EBITDA = profit + interest expense − interest income + depreciation. For example,
            ' 10M + 8M − 1M + 2M gives 19M, and 30 percent of that is 5.7M.
            fgZinsschranke(5, 2) = fgZinsschranke(1, 2) + fgZinsschranke(3, 2) - fgZinsschranke(2, 2) + fgZinsschranke(4, 2)
            fgZinsschranke(6, 2) = 0.3 * fgZinsschranke(5, 2)
            ' The EBITDA carryforward only counts from 2010; before that the EBITDA sum is just
            ' the 30 percent share.
            If Jahr >= 2010 Then
                fgZinsschranke(7, 2) = EBITDA_Vortrag
            Else
                fgZinsschranke(7, 2) = 0
            End If
            fgZinsschranke(8, 2) = fgZinsschranke(6, 2) + fgZinsschranke(7, 2)
            fgZinsschranke(10, 2) = fgZinsschranke(3, 2) - fgZinsschranke(2, 2)
            '------------------------------------------------------------------------------------------
            ' Zinsvortrag
            fgZinsschranke(11, 2) = Zinsvortrag
            fgZinsschranke(12, 2) = (fgZinsschranke(3, 2) - fgZinsschranke(2, 2)) + fgZinsschranke(11, 2)
            ' Saldo aus EBITDA-Summe und Zinssumme
            Dim Zinssaldo As Double = fgZinsschranke(8, 2) - fgZinsschranke(12, 2)
            ' A negative EBITDA sum allows no interest at all, so the whole interest sum becomes
            ' the shortfall.
            If fgZinsschranke(8, 2) < 0 Then Zinssaldo = -fgZinsschranke(12, 2)
            ' Surplus case: the surplus replaces the EBITDA carryforward, the difference to the
            ' old value is booked as addition or use, and the interest carryforward is used up
            ' entirely.
            If Zinssaldo > 0 Then
                fgZinsschranke(22, 2) = EBITDA_Vortrag
                fgZinsschranke(25, 2) = Zinssaldo
                If fgZinsschranke(25, 2) - fgZinsschranke(22, 2) > 0 Then
                    fgZinsschranke(23, 2) = fgZinsschranke(25, 2) - fgZinsschranke(22, 2)
                    fgZinsschranke(24, 2) = 0
                Else
                    fgZinsschranke(24, 2) = -(fgZinsschranke(25, 2) - fgZinsschranke(22, 2))
                    fgZinsschranke(23, 2) = 0
                End If
                fgZinsschranke(17, 2) = Zinsvortrag
                fgZinsschranke(18, 2) = 0
                fgZinsschranke(19, 2) = Zinsvortrag
                fgZinsschranke(20, 2) = 0
            Else
                ' Shortfall case: with 7M net interest against 5.7M, the shortfall of 1.3M becomes
                ' the new interest carryforward, and the old EBITDA carryforward is fully used.
                fgZinsschranke(17, 2) = Zinsvortrag
                fgZinsschranke(20, 2) = -Zinssaldo
                If fgZinsschranke(20, 2) - fgZinsschranke(17, 2) > 0 Then
                    fgZinsschranke(18, 2) = fgZinsschranke(20, 2) - fgZinsschranke(17, 2)
                    fgZinsschranke(19, 2) = 0
                Else
                    fgZinsschranke(19, 2) = -(fgZinsschranke(20, 2) - fgZinsschranke(17, 2))
                    fgZinsschranke(18, 2) = 0
                End If
                fgZinsschranke(22, 2) = EBITDA_Vortrag
                fgZinsschranke(23, 2) = 0
                fgZinsschranke(24, 2) = EBITDA_Vortrag
                fgZinsschranke(25, 2) = 0
            End If

            '-------------------------------------------------------------------------------------------------
            'Endergebnis

            fgZinsschranke(14, 2) = fgZinsschranke(18, 2) - fgZinsschranke(19, 2)
            fgZinsschranke(13, 2) = fgZinsschranke(3, 2) - fgZinsschranke(2, 2) - fgZinsschranke(14, 2)
            fgZinsschranke(15, 2) = fgZinsschranke(1, 2) + fgZinsschranke(14, 2)
            Zinsschranke = fgZinsschranke(14, 2)
            Verbrauch_Zinsvortrag = fgZinsschranke(19, 2)

            ' Rows 0 and 1 (year and profit) are not copied; rows never filled are copied as they
            ' stand.
            For r = 2 To 25
                fgZ.Item(vorschub + r, 1) = fgZinsschranke(r, 1)
                fgZ.Item(vorschub + r, Spalte) = fgZinsschranke(r, 2)
            Next


        Catch ex As Exception

            ' On an error, the ByRef outputs and fgZ may hold only the values set before the
            ' exception.
            MsgBox("Fehler: " & ex.Message)

        Finally
            fgZinsschranke.Dispose()
        End Try


    End Sub

End Module
