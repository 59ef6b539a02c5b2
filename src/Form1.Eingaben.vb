' Event handlers that keep the tax-input tabs of Form1 in step with the chosen year and the values
' typed in. The year picked in combo1 switches labels, factor texts and which inputs are editable,
' and the recalculation routines read that same year again on their own. Leaving an input box, or
' clicking a tab, reruns the matching routine (zerlegung, hinzurechnungA, Kürzen or
' Einkünfteübernehmen), which reads the control values and writes totals back into other controls.
' Most routines run leeren first and send any exception to TTs as fehlertext instead of raising
' it.
Imports C1.Win.C1FlexGrid
Imports C1.Win.C1Input
Imports C1.C1Excel
Imports System.Runtime.InteropServices
Imports C1.C1Pdf

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo1.SelectedIndexChanged
        Try
            ' Val reads only the leading number of the combo text, so an empty or non-numeric
            ' entry gives 0 and takes the before-2008 branch. The integers given to Enabled,
            ' ReadOnly and Visible convert to False for 0 and True for 1.
            If Val(combo1.Text) < 2008 Then
                Label53.Text = "Dauerschuldzinsen (ohne Gesellschafterdarl.)"
                Label52.Enabled = 0
                Label50.Enabled = 0
                Label43.Enabled = 0
                ' The Fak texts only display the rates; hinzurechnungA applies its own factors, so
                ' a change here must be matched there.
                Fak1.Text = "50 %"
                Fak2.Text = "0 %"
                Fak3.Text = "100 %"
                Fak4.Text = "100 %"
                Fak5.Text = "50 %"
                Fak6.Text = "0 %"
                Fak7.Text = "0 %"
                H2.Enabled = 0
                H6.Enabled = 0
                H7.Enabled = 0
                H2.ReadOnly = 1
                H6.ReadOnly = 1
                H7.ReadOnly = 1
                Label37.Visible = 0
                Label48.Visible = 0
                Label10.Enabled = 0
                GroupBox14.Enabled = 0
            Else
                Label53.Text = "Dauerschuldzinsen (ohne Gesellschafterdarl.)"
                Label52.Enabled = 1
                Label50.Enabled = 1
                Label43.Enabled = 1
                Fak1.Text = "100 %"
                Fak2.Text = "100 %"
                Fak3.Text = "100 %"
                Fak4.Text = "100 %"
                Fak5.Text = "20 %"
                ' Fak6 is 65 % for 2008 and 2009 and 50 % from 2010 on, the same split
                ' hinzurechnungA uses for H6E.
                If Val(combo1.Text) >= 2010 Then
                    Fak6.Text = "50 %"
                Else
                    Fak6.Text = "65 %"
                End If
                Fak7.Text = "25 %"
                H2.Enabled = 1
                H6.Enabled = 1
                H7.Enabled = 1
                H2.ReadOnly = 0
                H6.ReadOnly = 0
                H7.ReadOnly = 0
                Label37.Visible = 1
                Label48.Visible = 1
                Label10.Enabled = 1
                GroupBox14.Enabled = 1
            End If
            If Val(combo1.Text) < 2009 Then
                Label88.Text = "übrige Zinseinnahmen"
                Label20.Text = "(übrige) Einnahmen Kapitalvermögen"
            Else
                Label88.Text = "übrige Zinseinnahmen (Abgeltungssteuer)"
                Label20.Text = "(übrige) Einnahmen Kapitalvermögen (Tarifbesteuerung)"
            End If
            ' The three branches split the year into equal to 2008, after 2008 and before 2008.
            ' Only the before-2008 branch zeroes Zinsvortrag and EBITDA_Vortrag, and for 2008 rb4
            ' is forced on.
            If Val(combo1.Text) = 2008 Then
                rb3.Enabled = 0
                rb4.Enabled = 1
                rb4.Checked = 1
            ElseIf Val(combo1.Text) > 2008 Then
                rb3.Enabled = 1
                rb4.Enabled = 1
            ElseIf Val(combo1.Text) <= 2008 Then
                rb3.Enabled = 0
                rb4.Enabled = 0
                Zinsvortrag.Value = 0
                EBITDA_Vortrag.Value = 0
            End If
            ' Runs last, so GSEBerechnen sees the labels and radio states already set for the new
            ' year.
            GSEBerechnen()

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub tabc_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabC.Click
        Try
            ' Tabs 2 to 4 each have their own routine, tabs 5 to 7 share the copy of the income
            ' fields, and any other tab triggers nothing.
            If TabC.SelectedIndex = 2 Then
                hinzurechnungA()
            ElseIf TabC.SelectedIndex = 3 Then
                Kürzen()
            ElseIf TabC.SelectedIndex = 4 Then
                zerlegung()
            ElseIf TabC.SelectedIndex = 5 Then
                Einkünfteübernehmen()
            ElseIf TabC.SelectedIndex = 6 Then
                Einkünfteübernehmen()
            ElseIf TabC.SelectedIndex = 7 Then
                Einkünfteübernehmen()

            End If
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    ''' <summary>
    ''' Exactly one of the two payout inputs can be edited: the percentage when RadioButton1 is
    ''' checked, otherwise the euro amount.
    ''' </summary>
    Private Sub radioAuswahl()
        Try
            If RadioButton1.Checked Then
                AusschüttungProz.Enabled = 1
                AusschüttungProz.ReadOnly = 0
                AusschüttungEuro.Enabled = 0
                AusschüttungEuro.ReadOnly = 1
            Else
                AusschüttungProz.Enabled = 0
                AusschüttungProz.ReadOnly = 1
                AusschüttungEuro.Enabled = 1
                AusschüttungEuro.ReadOnly = 0

            End If
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub radiobutton_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.Click, RadioButton1.Click
        radioAuswahl()
        ' Marks the data as changed and hides fg and combo5 after the payout mode changes.
        datenänderung = 1
        fg.Visible = 0
        combo5.Visible = 0
    End Sub


    Private Sub textbox_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles VZ1.LostFocus, VZ2.LostFocus, VZ3.LostFocus, VZ4.LostFocus, VZ5.LostFocus, _
    HS1.LostFocus, HS2.LostFocus, HS3.LostFocus, HS4.LostFocus, HS5.LostFocus, _
    AL1.LostFocus, AL2.LostFocus, AL3.LostFocus, AL4.LostFocus, AL5.LostFocus

        zerlegung()
    End Sub

    ''' <summary>
    ''' GesZinsen, GesMiete and Gesgehalt are also wired to textbox_lostfocusD, so leaving one of
    ''' them runs both IhrAnteil and Einkünfteübernehmen.
    ''' </summary>
    Private Sub textboxK_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles GesZinsen.LostFocus, GesMiete.LostFocus, Gesgehalt.LostFocus, SonderErgebnis.LostFocus, Beteiligung.LostFocus
        IhrAnteil()
    End Sub

    Private Sub textboxP_lostfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles BetGSE.LostFocus, GewKorrektur.LostFocus, GSEvorGewSt.LostFocus, HebsatzGSE.LostFocus

        GSEBerechnen()
    End Sub

    ''' <summary>
    ''' Splits a combined rate across up to five rows by their AL shares. Only rows whose AL is at
    ''' least 1000 after ALrunden count toward AL6 and get a Proz value. Example: AL1 = 3000, AL2 =
    ''' 1000, AL3 = 500 give AL6 = 4000, Proz1 = 75 and Proz2 = 25; with HS1 = 400 and HS2 = 300,
    ''' Hebsatzzerlegung = 300 + 75 = 375.
    ''' </summary>
    Private Sub zerlegung()
        Try
            leeren()
            Dim z As Double = 0
            ' AL6, Proz6 and Hebsatzzerlegung are reset first because AL6 is built up by adding
            ' rows, and the result stays 0 when no row qualifies.
            AL6.Value = 0
            Proz6.Value = 0
            Hebsatzzerlegung.Value = 0
            ALrunden(AL1.Value)
            ALrunden(AL2.Value)
            ALrunden(AL3.Value)
            ALrunden(AL4.Value)
            ALrunden(AL5.Value)

            If AL1.Value >= 1000 Then _
            AL6.Value = AL6.Value + AL1.Value

            If AL2.Value >= 1000 Then _
            AL6.Value = AL6.Value + AL2.Value

            If AL3.Value >= 1000 Then _
            AL6.Value = AL6.Value + AL3.Value

            If AL4.Value >= 1000 Then _
            AL6.Value = AL6.Value + AL4.Value

            If AL5.Value >= 1000 Then _
            AL6.Value = AL6.Value + AL5.Value


            VZ6.Value = VZ1.Value + VZ2.Value + VZ3.Value + VZ4.Value + VZ5.Value

            ' The guard prevents a division by zero when every AL is below 1000.
            If AL6.Value > 0 Then
                If AL1.Value >= 1000 Then _
                Proz1.Value = (100 * AL1.Value) / AL6.Value
                If AL2.Value >= 1000 Then _
                Proz2.Value = (100 * AL2.Value) / AL6.Value
                If AL3.Value >= 1000 Then _
                Proz3.Value = (100 * AL3.Value) / AL6.Value
                If AL4.Value >= 1000 Then _
                Proz4.Value = (100 * AL4.Value) / AL6.Value
                If AL5.Value >= 1000 Then _
                Proz5.Value = (100 * AL5.Value) / AL6.Value

                Proz6.Value = 100


                z = 0
                ' The weighted sum reads all five Proz fields, including rows this run skipped.
                z = z + ((HS1.Value * Proz1.Value) / 100)
                z = z + ((HS2.Value * Proz2.Value) / 100)
                z = z + ((HS3.Value * Proz3.Value) / 100)
                z = z + ((HS4.Value * Proz4.Value) / 100)
                z = z + ((HS5.Value * Proz5.Value) / 100)
                Hebsatzzerlegung.Value = z
            End If

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub


    Private Sub hinzurechnungA()
        Try

            leeren()
            ' From 2008 on, each item gets a factor, the total is reduced by at most 100000, and a
            ' quarter of the rest is added. Example for 2010: H1 = 200000 and H5 = 100000 give H5E
            ' = 20000, SummeH1 = 220000, Zinsfreibetrag = 100000, Zwi1 = 120000 and HinzuI =
            ' 30000.
            If Val(combo1.Text) >= 2008 Then


                H1E.Value = H1.Value
                H2E.Value = H2.Value
                H3E.Value = H3.Value
                H4E.Value = H4.Value
                H5E.Value = 0.2 * H5.Value
                If Val(combo1.Text) < 2010 Then
                    H6E.Value = 0.65 * H6.Value
                Else
                    H6E.Value = 0.5 * H6.Value
                End If
                H7E.Value = 0.25 * H7.Value

                SummeH1.Value = H1E.Value + H2E.Value + H3E.Value + H4E.Value + H5E.Value + H6E.Value + H7E.Value

                ' Zinsfreibetrag is the smaller of SummeH1 and 100000, so Zwi1 is never negative;
                ' with SummeH1 = 60000, Zwi1 and HinzuI are both 0.
                If SummeH1.Value >= 100000 Then
                    Zinsfreibetrag.Value = 100000
                Else
                    Zinsfreibetrag.Value = SummeH1.Value
                End If

                Zwi1.Value = SummeH1.Value - Zinsfreibetrag.Value

                HinzuI.Value = 0.25 * Zwi1.Value

                HinzuII.Value = HinzuI.Value + H8E.Value + sonstigeHinzu.Value


                ' A second run of the same calculation with GesZinsen added before the 100000 cap.
                ' It fills only HinzuIIKap and leaves the displayed intermediate fields untouched.
                Dim ZwSumme As Double = SummeH1.Value + GesZinsen.Value
                Dim ZinsfreiKap As Double
                If ZwSumme >= 100000 Then
                    ZinsfreiKap = 100000
                Else
                    ZinsfreiKap = ZwSumme
                End If
                Dim ZwSumme1 As Double = ZwSumme - ZinsfreiKap
                Dim HinzuIKap As Double = 0.25 * ZwSumme1
                HinzuIIKap.Value = HinzuIKap + H8E.Value + sonstigeHinzu.Value


            Else
                ' Before 2008 there is no cap step: H1 and H5 count half, H3 and H4 in full, H2,
                ' H6 and H7 not at all, and HinzuI equals the sum.
                H1E.Value = 0.5 * H1.Value
                H2E.Value = 0
                H3E.Value = H3.Value
                H4E.Value = H4.Value
                H5E.Value = 0.5 * H5.Value
                H6E.Value = 0
                H7E.Value = 0
                Zinsfreibetrag.Value = 0
                Zwi1.Value = 0

                SummeH1.Value = H1E.Value + H2E.Value + H3E.Value + H4E.Value + H5E.Value + H6E.Value + H7E.Value
                HinzuI.Value = SummeH1.Value
                HinzuII.Value = HinzuI.Value + H8E.Value + sonstigeHinzu.Value

                ' For the earlier years GesZinsen enters HinzuIIKap at half its value.
                HinzuIIKap.Value = 0.5 * GesZinsen.Value + HinzuI.Value + H8E.Value + sonstigeHinzu.Value


            End If
        Catch
            TTs.Text = fehlertext
        End Try
    End Sub


    Private Sub Kürzen()
        Try
            leeren()

            ' K1 enters the total at the fixed factor 0.0168, so K1 = 100000 gives K1E = 1680.
            ' K2E, K3E, K4E, K7E and K8E are typed in and used as they stand.
            K1E.Value = 0.0168 * K1.Value
            ' From 2008 on, K5 no longer counts and K5E is set to 0.
            If Val(combo1.Text) >= 2008 Then
                K5E.Value = 0
            Else
                K5E.Value = K5.Value
            End If
            Kürzung.Value = K1E.Value + K2E.Value + K3E.Value + K4E.Value + K5E.Value + K7E.Value + K8E.Value


        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub textbox_lostfocusC(ByVal sender As Object, ByVal e As System.EventArgs) Handles K1.LostFocus, K2E.LostFocus, K3E.LostFocus, K4E.LostFocus, K5.LostFocus, K7E.LostFocus, K8E.LostFocus

        Kürzen()
    End Sub

    Private Sub textbox_lostfocusB(ByVal sender As Object, ByVal e As System.EventArgs) Handles H1.LostFocus, H2.LostFocus, H3.LostFocus, H4.LostFocus, H5.LostFocus, _
    H6.LostFocus, H7.LostFocus, H8E.LostFocus, sonstigeHinzu.LostFocus
        hinzurechnungA()
    End Sub

    Private Sub textbox_lostfocusD(ByVal sender As Object, ByVal e As System.EventArgs) Handles GesZinsen.LostFocus, GesMiete.LostFocus, Gesgehalt.LostFocus, GesZinsenA.LostFocus, GesMieteA.LostFocus, GesgehaltA.LostFocus
        Einkünfteübernehmen()
    End Sub
    ''' <summary>
    ''' Copies the A-suffixed income inputs into the Kap fields. It has no Try block, so an
    ''' exception here goes to the caller.
    ''' </summary>
    Private Sub Einkünfteübernehmen()
        ZinsKap.Value = GesZinsenA.Value
        VuVKap.Value = GesMieteA.Value
        NKap.Value = GesgehaltA.Value

    End Sub

End Class
