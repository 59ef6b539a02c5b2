' Prepares the form's inputs and runs the calculation, then warns about values in the "§8 GewStG"
' and "§9 GewStG" tabs that did not reach it. Clicking Berechnen opens Form3 modally, then calls
' Datcheck, which fills blank fields via leeren and range-checks two percentages. If the check
' passes, Einkünfteübernehmen, hinzurechnungA, Kürzen, zerlegung and rechnen run in that order.
' The shared flag mistake carries the check result back to the click handler. Button2 and Button3
' copy the results of hinzurechnungA and Kürzen into the fields the calculation uses, which clears
' the matching warning.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every numeric field whose text is empty to a number, so later steps never read a blank
    ''' field. All fields get 0 except BetGSE. One Try covers the whole list, so an exception on one
    ''' field leaves the fields after it unchanged.
    ''' </summary>
    Private Sub leeren()
        Try
            If Jahresüberschuss.Text = "" Then
                Jahresüberschuss.Value = 0
            End If
            If Gesgehalt.Text = "" Then
                Gesgehalt.Value = 0
            End If
            If GesMiete.Text = "" Then
                GesMiete.Value = 0
            End If
            If GesZinsen.Text = "" Then
                GesZinsen.Value = 0
            End If
            If nabzBA.Text = "" Then
                nabzBA.Value = 0
            End If
            If stfrErträge.Text = "" Then
                stfrErträge.Value = 0
            End If
            If Bilanzkorrektur.Text = "" Then
                Bilanzkorrektur.Value = 0
            End If
            If Hinzu.Text = "" Then
                Hinzu.Value = 0
            End If
            If HinzuKap.Text = "" Then
                HinzuKap.Value = 0
            End If
            If GesKürzung.Text = "" Then
                GesKürzung.Value = 0
            End If
            If GeskürzungKap.Text = "" Then
                GeskürzungKap.Value = 0
            End If

            If Hebesatz.Text = "" Then
                Hebesatz.Value = 0
            End If
            If Gewverlustvortrag.Text = "" Then
                Gewverlustvortrag.Value = 0
            End If

            If Zinsertrag.Text = "" Then
                Zinsertrag.Value = 0
            End If
            If Zinsaufwand.Text = "" Then
                Zinsaufwand.Value = 0
            End If
            If Afa.Text = "" Then
                Afa.Value = 0
            End If
            If EstVErlustvortrag.Text = "" Then
                EstVErlustvortrag.Value = 0
            End If

            If DivÜbrige.Text = "" Then
                DivÜbrige.Value = 0
            End If
            If WKDiv.Text = "" Then
                WKDiv.Value = 0
            End If
            If DivKap.Text = "" Then
                DivKap.Value = 0
            End If
            If WKDivKap.Text = "" Then
                WKDivKap.Value = 0
            End If
            If ZinsKap.Text = "" Then
                ZinsKap.Value = 0
            End If
            If Zinsenübrige.Text = "" Then
                Zinsenübrige.Value = 0
            End If

            If WKübrigeZinsen.Text = "" Then
                WKübrigeZinsen.Value = 0
            End If
            If übrigeKSO.Text = "" Then
                übrigeKSO.Value = 0
            End If
            If WKübrigeKSO.Text = "" Then
                WKübrigeKSO.Value = 0
            End If

            If GSE.Text = "" Then
                GSE.Value = 0
            End If
            If GSEMessbetrag.Text = "" Then
                GSEMessbetrag.Value = 0
            End If
            If antGewSteu.Text = "" Then
                antGewSteu.Value = 0
            End If
            If SArbeit.Text = "" Then
                SArbeit.Value = 0
            End If
            If LuF.Text = "" Then
                LuF.Value = 0
            End If

            If ThesrücklageFirma.Text = "" Then
                ThesrücklageFirma.Value = 0
            End If
            If Nübrige.Text = "" Then
                Nübrige.Value = 0
            End If
            If VuVübrige.Text = "" Then
                VuVübrige.Value = 0
            End If
            If sonstigeEinkünfte.Text = "" Then
                sonstigeEinkünfte.Value = 0
            End If
            If SA.Text = "" Then
                SA.Value = 0
            End If



            If H1.Text = "" Then
                H1.Value = 0
            End If
            If H2.Text = "" Then
                H2.Value = 0
            End If
            If H3.Text = "" Then
                H3.Value = 0
            End If
            If H4.Text = "" Then
                H4.Value = 0
            End If
            If H5.Text = "" Then
                H5.Value = 0
            End If
            If H6.Text = "" Then
                H6.Value = 0
            End If
            If H7.Text = "" Then
                H7.Value = 0
            End If
            If H8E.Text = "" Then
                H8E.Value = 0
            End If
            If sonstigeHinzu.Text = "" Then
                sonstigeHinzu.Value = 0
            End If
            If K1.Text = "" Then
                K1.Value = 0
            End If
            If K2E.Text = "" Then
                K2E.Value = 0
            End If
            If K3E.Text = "" Then
                K3E.Value = 0
            End If
            If K4E.Text = "" Then
                K4E.Value = 0
            End If
            If K5.Text = "" Then
                K5.Value = 0
            End If
            If K5E.Text = "" Then
                K5E.Value = 0
            End If

            If K7E.Text = "" Then
                K7E.Value = 0
            End If
            If K8E.Text = "" Then
                K8E.Value = 0
            End If

            If HS1.Text = "" Then
                HS1.Value = 0
            End If
            If HS2.Text = "" Then
                HS2.Value = 0
            End If
            If HS3.Text = "" Then
                HS3.Value = 0
            End If
            If HS4.Text = "" Then
                HS4.Value = 0
            End If
            If HS5.Text = "" Then
                HS5.Value = 0
            End If
            If AL1.Text = "" Then
                AL1.Value = 0
            End If
            If AL2.Text = "" Then
                AL2.Value = 0
            End If
            If AL3.Text = "" Then
                AL3.Value = 0
            End If
            If AL4.Text = "" Then
                AL4.Value = 0
            End If
            If AL5.Text = "" Then
                AL5.Value = 0
            End If
            If VZ1.Text = "" Then
                VZ1.Value = 0
            End If
            If VZ2.Text = "" Then
                VZ2.Value = 0
            End If
            If VZ3.Text = "" Then
                VZ3.Value = 0
            End If
            If VZ4.Text = "" Then
                VZ4.Value = 0
            End If
            If VZ5.Text = "" Then
                VZ5.Value = 0
            End If

            If Progeinkommen.Text = "" Then
                Progeinkommen.Value = 0
            End If
            If Beteiligung.Text = "" Then
                Beteiligung.Value = 0
            End If
            If GesgehaltA.Text = "" Then
                GesgehaltA.Value = 0
            End If
            If GesMieteA.Text = "" Then
                GesMieteA.Value = 0
            End If
            If GesZinsenA.Text = "" Then
                GesZinsenA.Value = 0
            End If
            If SonderErgebnis.Text = "" Then
                SonderErgebnis.Value = 0
            End If
            If SonderergebnisA.Text = "" Then
                SonderergebnisA.Value = 0
            End If
            If AusschüttungProz.Text = "" Then
                AusschüttungProz.Value = 0
            End If
            If AusschüttungEuro.Text = "" Then
                AusschüttungEuro.Value = 0
            End If
            If GSEvorGewSt.Text = "" Then
                GSEvorGewSt.Value = 0
            End If
            If GewKorrektur.Text = "" Then
                GewKorrektur.Value = 0
            End If
            If HebsatzGSE.Text = "" Then
                HebsatzGSE.Value = 0
            End If
            If BetGSE.Text = "" Then
                ' BetGSE is the only field that defaults to 100 instead of 0 when left blank.
                BetGSE.Value = 100
            End If
            If Zinsvortrag.Text = "" Then
                Zinsvortrag.Value = 0
            End If
            If EBITDA_Vortrag.Text = "" Then
                EBITDA_Vortrag.Value = 0
            End If
        Catch
            ' On any exception the status text shows fehlertext, and the caller carries on.
            TTs.Text = fehlertext
        End Try
    End Sub


    ''' <summary>
    ''' Copies Hebsatzzerlegung into Hebesatz. This overwrites whatever the user typed there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Hebesatz.Value = Hebsatzzerlegung.Value
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' hinzurechnungA runs first, so HinzuII and HinzuIIKap hold its current results before
        ' they are copied. After the copy, Hinzu equals HinzuII and HinzuKap equals HinzuIIKap, so
        ' the first notice in Berechnen_Click no longer appears.
        hinzurechnungA()
        Hinzu.Value = HinzuII.Value
        HinzuKap.Value = HinzuIIKap.Value
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Both GesKürzung and GeskürzungKap take the same Kürzung value. Berechnen_Click compares
        ' both against Kürzung, so after this click neither field triggers the second notice.
        Kürzen()
        GesKürzung.Value = Kürzung.Value
        GeskürzungKap.Value = Kürzung.Value
    End Sub

    ''' <summary>
    ''' Validates input before the calculation, writing the result to the shared flag mistake. It
    ''' stops at the first violation, so only one field is highlighted and only one message is shown
    ''' per run.
    ''' </summary>
    Private Sub Datcheck()
        Try
            leeren()
            ' The flag is reset on every run, so an error from an earlier click does not block a
            ' corrected input.
            mistake = False
            If Beteiligung.Text = "" Then
                Beteiligung.Value = 0
            End If
            ' Example: Beteiligung 120 turns the field salmon, sets mistake, switches to the first
            ' tab and focuses the field. It then returns without checking AusschüttungProz. A
            ' valid value clears any earlier highlight.
            If Beteiligung.Value > 100 Then
                Beteiligung.BackColor = Color.FromArgb(255, 160, 122)
                mistake = True
                TTs.Text = "Beteiligung muß <= 100 % sein"
                TabC.SelectedIndex = 0
                Beteiligung.Focus()
                Exit Sub
            Else
                Beteiligung.BackColor = Color.Empty
            End If

            If AusschüttungProz.Text = "" Then
                AusschüttungProz.Value = 0
            End If
            ' The percentage limit applies only while RadioButton1 is checked. With another option
            ' selected, values above 100 pass this check.
            If RadioButton1.Checked And AusschüttungProz.Value > 100 Then
                AusschüttungProz.BackColor = Color.FromArgb(255, 160, 122)
                mistake = True
                TTs.Text = "Ausschüttung kann maximal 100% betragen."
                TabC.SelectedIndex = 0
                AusschüttungProz.Focus()
                Exit Sub
            Else
                AusschüttungProz.BackColor = Color.Empty
            End If

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub


    ''' <summary>
    ''' Runs the full calculation. The empty Catch ends the handler silently on any exception, with
    ''' no message.
    ''' </summary>
    Private Sub Berechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Berechnen.Click
        Try
            Dim s As String
            s = ""
            ' The dialog is modal, so Datcheck and the calculation start only after Form3 closes.
            Form3.ShowDialog()
            combo5.Select()
            Datcheck()
            ' Datcheck has already highlighted the field and set the status text, so the handler
            ' just stops here.
            If mistake = True Then Exit Sub

            ' The call order matters when later steps read fields written by earlier ones. That is
            ' the case for hinzurechnungA, which fills HinzuII and HinzuIIKap compared below, and
            ' Kürzen, which fills Kürzung.
            Einkünfteübernehmen()
            hinzurechnungA()
            Kürzen()
            zerlegung()
            rechnen()
            ' A mismatch means the freshly computed add-back values differ from the ones the user
            ' took over with Button2. Example: HinzuII 5000 against Hinzu 0 produces the notice.
            If Hinzu.Value <> HinzuII.Value Or HinzuKap.Value <> HinzuIIKap.Value Then
                s = "Hinweis:" & ControlChars.Cr & "Im Register ´§8 GewStG´ sind Werte für die Hinzurechnung vorhanden, die für die Berechnung nicht übernommen worden sind."
            End If
            ' Built onto s with blank lines in between, so both notices can appear in one message
            ' box.
            If GesKürzung.Value <> Kürzung.Value Or GeskürzungKap.Value <> Kürzung.Value Then
                s = s & ControlChars.Cr & ControlChars.Cr & "Hinweis:" & ControlChars.Cr & "Im Register ´§9 GewStG´ sind Werte für die Kürzung vorhanden, die für die Berechnung nicht übernommen worden sind."
            End If
            ' The message box appears only if at least one mismatch was found.
            If s <> "" Then MsgBox(s)

        Catch
        End Try
    End Sub

End Class
