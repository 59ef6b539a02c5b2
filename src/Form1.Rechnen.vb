' Computes a side-by-side tax comparison of one business run as a partnership (PersGes.) or as a
' corporation (KapGes.), with the partnership shown once with retention (Thesaurierung) and once
' taxed fully at tariff. rechnen reads the form's input controls and works in a fixed order:
' profit before trade tax, then the interest-cap module, then trade tax, then corporate tax with a
' distribution loop, then the split of partnership profit between this partner and the others, and
' last income tax, trade-tax credit, surcharge and church tax for three columns. Stages hand
' results on through locals, through names declared outside this method (Thesbetrag, Nachbetrag,
' zinsschranke, row markers) and through form controls such as DivKap, GSEFirma,
' GesmessbetragFirma and antGewSteuFirma, which later stages read back, so the stages cannot be
' reordered freely. Results go into running and fixed row positions of fg, after which number
' formats are set and Ergebnisdarstellung is called.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no arguments and returns nothing: all inputs come from form controls and outer names,
    ''' and all outputs land in fg cells, a few form controls and the markers
    ''' endeSteuernGesellschaft and endeSteuernGesellschafter. Any exception in the Try block stops
    ''' the run at that point and only sets TTs.Text, so cells already written stay visible.
    ''' </summary>
    Private Sub rechnen()
        fg.Clear()
        fgZ.Clear()
        ' Both outputs are cleared first so no figure from a previous run survives; fg then gets
        ' 151 rows because the fixed blocks further down write as far as row 141.
        fg.Rows.Count = 151

        ' In most of these groups suffix 1 is the partnership with retention (fg column 2), 2 or
        ' Kap the corporation (column 3), and 3 or Tariflich the partnership at tariff (column 4);
        ' GewStBaustein2 and GewStBaustein3 instead belong to the partnership and corporation
        ' trade-tax calls.
        Dim Abgeltungsteuer1, Abgeltungsteuer2, Abgeltungsteuer3 As Double
        Dim anrechenbareGewerbesteuer1, anrechenbareGewerbesteuer2, anrechenbareGewerbesteuer2Tariflich As Double
        Dim Zwischenentnahme, ausgeschüttet As Double
        Dim Einkommenoest1, Einkommenoest2, EinkommenoestTariflich As Double
        Dim esto1, esto2, esto3 As Double
        Dim zschatztemp1, zschatztemp2, zschatztemp3 As Double
        Dim GewErtrag, GewErtragKap As Double
        Dim GewSteuer, GewSteuerKap As Double
        Dim ReihGewerbesteuer, ReihGewerbesteuerKap, GewStBaustein2, GewStBaustein3 As Double
        Dim summe, summeKap As Double
        Dim GewBGL, GewBGLKap, GewBGL_nachVortrag, GewBGLKap_nachVortrag As Double
        Dim KöStBGL, KöStKap, SoliKap As Double
        Dim EinkgesSummeünf2, EinkgesSummeünf2Kap, EinkgesSummeünf2tariflich, EinkgesSummeünf2thes, zvEKap, zvETariflich As Double
        Dim KiStsatz, Kappungssatz, KiStKappung1, KiStKappung2, KiStKappung3, KiSt1, KiSt2, KiSt3 As Double
        Dim spitzensteuersatz, spitzensteuersatzKap As Double
        Dim Ges_Miete_Zinsen_Gehalt, Ges_Miete_Zinsen_GehaltA As Double
        Dim index_fg As Integer
        Dim JahresüberschussNachGewSt, Gewinn_nach_GewSt As Double
        Dim so_Einkünfte_übrige, so_Einkünfte_Kap, so_Einkünfte_tariflich As Double
        Dim Einkommen, Kapital, KapitalTemp, KapitalTempKap As Double
        Dim EBITDA, EBITDAKap As Double
        Dim Nachsteuer_Anteil1, Thesteuer As Double
        Dim Solidaritätszuschlag1, Solidaritätszuschlag2, Solidaritätszuschlag2tariflich As Double
        Dim EinkgesSumme, EinkgesSummeKap, EinkgesSummeTariflich As Double
        Dim Summeoest1, Summeoest2, Summeoest3 As Double
        Dim Zins_temp, ZinsTempKap As Double
        Dim Gewinn_Gesamt, Rest_zvE, Anteil_zvE, EinkGes, EinkGesKap As Double

        Try
            ' In the test version Hebesatz and Jahresüberschuss are overwritten before anything
            ' reads them, so every figure below is computed from these two values rather than from
            ' what the user typed.
            If Not Vollversion Then
                Hebesatz.Value = 200
                Jahresüberschuss.Value = 100000
                prompt = "In der Testversion werden einige Eingabefelder überschrieben:" & Chr(13) & "Hebesatz = 200%" & Chr(13) & "Jahresüberschuss = 100.000 €"
                reply = MsgBox(prompt, MsgBoxStyle.OkOnly, "OK")
            End If

            ' The interest-cap calls receive Zins_temp and ZinsTempKap, so both start at 0;
            ' index_fg starts at row 2, the first visible row once rows 0 and 1 are hidden below.
            Zins_temp = 0
            ZinsTempKap = 0
            GewErtrag = 0
            index_fg = 2

            GroupBox15.Select()

            With fg
                '1. Hinzurechnung
                fg.Cols.Count = 6

                ' Rows 0 and 1 and column 0 get zero size, so the headers written into row 1 just
                ' below are not visible and the visible table begins at row 2, column 1.
                fg.Rows(0).Height = 0
                fg.Rows(1).Height = 0
                fg.Cols(0).Width = 0
                fg.Cols(1).Width = 250
                fg.Cols(4).Width = 250

                fg.Item(1, 2) = "PersGes."
                fg.Item(1, 3) = "KapGes."

                ' Section 1 builds the profit before trade tax: columns 2 and 3 take the same
                ' starting values and differ only in how payments to the partner are handled.
                fg.Item(index_fg, 1) = "vorläufiger Jahresüberschuss " & combo1.Text
                fg.Item(index_fg, 2) = Jahresüberschuss.Value
                fg.Item(index_fg, 3) = Jahresüberschuss.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "+ nicht abzugsfähige Betriebsausgaben"
                fg.Item(index_fg, 2) = nabzBA.Value
                fg.Item(index_fg, 3) = nabzBA.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "./. steuerfreie Erträge"
                fg.Item(index_fg, 2) = stfrErträge.Value
                fg.Item(index_fg, 3) = stfrErträge.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "+ - außerbilanzielle Korrekturen"
                fg.Item(index_fg, 2) = Bilanzkorrektur.Value
                fg.Item(index_fg, 3) = Bilanzkorrektur.Value
                ' Each of combo6, combo7 and combo8 picks one of two treatments for a partner
                ' payment (salary, rent, loan interest): index 1 adds it back in the partnership
                ' column and leaves the corporation at 0; any other index deducts it in the
                ' corporation column only.
                If combo6.SelectedIndex = 1 Then
                    index_fg += 1
                    fg.Item(index_fg, 1) = "+ Aufwand Gesellschaftergehälter"
                    fg.Item(index_fg, 2) = Gesgehalt.Value
                    fg.Item(index_fg, 3) = 0
                Else
                    index_fg += 1
                    fg.Item(index_fg, 1) = "./. Aufwand Gesellschaftergehälter"
                    fg.Item(index_fg, 2) = 0
                    fg.Item(index_fg, 3) = -Gesgehalt.Value
                End If
                If combo7.SelectedIndex = 1 Then
                    index_fg += 1
                    fg.Item(index_fg, 1) = "+ Pachtaufwand Gesellschafter"
                    fg.Item(index_fg, 2) = GesMiete.Value
                    fg.Item(index_fg, 3) = 0
                Else
                    index_fg += 1
                    fg.Item(index_fg, 1) = "./. Pachtaufwand Gesellschafter"
                    fg.Item(index_fg, 2) = 0
                    fg.Item(index_fg, 3) = -GesMiete.Value
                End If
                If combo8.SelectedIndex = 1 Then
                    index_fg += 1
                    fg.Item(index_fg, 1) = "+ Zinsaufwand Gesellschafterdarlehen"
                    fg.Item(index_fg, 2) = GesZinsen.Value
                    fg.Item(index_fg, 3) = 0
                Else
                    index_fg += 1
                    fg.Item(index_fg, 1) = "./. Zinsaufwand Gesellschafterdarlehen"
                    fg.Item(index_fg, 2) = 0
                    fg.Item(index_fg, 3) = -GesZinsen.Value
                End If

                index_fg += 1
                fg.Item(index_fg, 1) = "+ ./. Sonderbetriebsergebnis"
                fg.Item(index_fg, 2) = SonderErgebnis.Value
                fg.Item(index_fg, 3) = 0

                index_fg += 1
                ' summe uses each SelectedIndex as a 0/1 factor, so it matches the rows above only
                ' while those indexes are 0 or 1, and SonderErgebnis enters with a minus sign.
                ' Example: Jahresüberschuss 100,000, nabzBA 5,000, stfrErträge 2,000, Gesgehalt
                ' 60,000 with combo6 = 1, all else 0: summe = 100,000 + 5,000 - 2,000 + 60,000 =
                ' 163,000.
                summe = Jahresüberschuss.Value + nabzBA.Value - stfrErträge.Value + Bilanzkorrektur.Value + Gesgehalt.Value * combo6.SelectedIndex + GesMiete.Value * combo7.SelectedIndex + GesZinsen.Value * combo8.SelectedIndex - SonderErgebnis.Value

                ' summeKap uses the complementary factor (1 - index). Same example with combo6 = 1
                ' gives 103,000; with combo6 = 0 the salary is deducted here instead, giving
                ' summeKap 43,000 while summe drops to 103,000.
                summeKap = Jahresüberschuss.Value + nabzBA.Value - stfrErträge.Value + Bilanzkorrektur.Value - Gesgehalt.Value * (1 - combo6.SelectedIndex) - GesMiete.Value * (1 - combo7.SelectedIndex) - GesZinsen.Value * (1 - combo8.SelectedIndex)

                '2. Zinsschranke
                fg.Item(102, 1) = "Zinsschranke"
                ' Rows 102 to 113 repeat the section 1 inputs as a block at fixed positions; row
                ' 113 holds the two profits the interest-cap calls start from, and 113 is also the
                ' row number handed to those calls.
                fg.Item(102, 2) = "PersGes."
                fg.Item(102, 3) = "KapGes"

                fg.Item(103, 1) = "vorläufiger Jahresüberschuss " & combo1.Text
                fg.Item(103, 2) = Jahresüberschuss.Value
                fg.Item(103, 3) = Jahresüberschuss.Value

                fg.Item(104, 1) = "+ nicht abzugsfähige Betriebsausgaben"
                fg.Item(104, 2) = nabzBA.Value
                fg.Item(104, 3) = nabzBA.Value

                fg.Item(105, 1) = "./. steuerfreie Erträge"
                fg.Item(105, 2) = stfrErträge.Value
                fg.Item(105, 3) = stfrErträge.Value

                fg.Item(106, 1) = "+ - außerbilanzielle Korrekturen"
                fg.Item(106, 2) = Bilanzkorrektur.Value
                fg.Item(106, 3) = Bilanzkorrektur.Value

                fg.Item(107, 1) = "+./. Aufwand Gesellschaftergehälter"
                fg.Item(107, 2) = Gesgehalt.Value * combo6.SelectedIndex
                fg.Item(107, 3) = -Gesgehalt.Value * (1 - combo6.SelectedIndex)

                fg.Item(108, 1) = "+./. Pachtaufwand Gesellschafter"
                fg.Item(108, 2) = GesMiete.Value * combo7.SelectedIndex
                fg.Item(108, 3) = -GesMiete.Value * (1 - combo7.SelectedIndex)

                fg.Item(109, 1) = "+./. Zinsaufwand Gesellschafterdarlehen"
                fg.Item(109, 2) = GesZinsen.Value * combo8.SelectedIndex
                fg.Item(109, 3) = -GesZinsen.Value * (1 - combo8.SelectedIndex)

                fg.Item(111, 1) = "+ ./. Sonderbetriebsergebnis"
                fg.Item(111, 2) = SonderErgebnis.Value
                fg.Item(111, 3) = 0

                fg.Item(113, 1) = "= Gewinn vor Gewerbesteuer"
                fg.Item(113, 2) = summe
                fg.Item(113, 3) = summeKap

                ' Each call gets one column's profit, the interest, depreciation and carry-forward
                ' inputs, the year, fg, row 113 and the column number (2 or 3); the code below
                ' reads zinsschranke and zinsschrankeKap back, so it relies on these calls filling
                ' them.
                Call Zinsschranken_Modul.Zinsschranke_Berechnen(summe, Zinsaufwand.Value, Zinsertrag.Value, Afa.Value, Zinsvortrag.Value, 0.3 * EBITDA, EBITDA_Vortrag.Value, zinsschranke, Zins_temp, Val(Str(combo1.Text)), 113, fg, 2)
                Call Zinsschranken_Modul.Zinsschranke_Berechnen(summeKap, Zinsaufwand.Value, Zinsertrag.Value, Afa.Value, Zinsvortrag.Value, 0.3 * EBITDAKap, EBITDA_Vortrag.Value, zinsschrankeKap, ZinsTempKap, Val(Str(combo1.Text)), 113, fg, 3)

                fg.Item(index_fg, 1) = "+ Zinsschranke"
                fg.Item(index_fg, 2) = zinsschranke
                fg.Item(index_fg, 3) = zinsschrankeKap

                index_fg += 1

                ' The interest-cap amount is added to both profits, so the trade-tax base, the
                ' corporate tax and the partner split below all work on the adjusted figures.
                summe += zinsschranke
                summeKap += zinsschrankeKap
                fg.Item(index_fg, 1) = "= Gewinn vor Gewerbesteuer"
                fg.Item(index_fg, 2) = summe
                fg.Item(index_fg, 3) = summeKap

                '3. Hinzurechnungen und Kürzungen
                index_fg += 1

                fg.Item(index_fg, 1) = "+ Hinzurechnungen"
                fg.Item(index_fg, 2) = Hinzu.Value
                fg.Item(index_fg, 3) = HinzuKap.Value

                index_fg += 1

                fg.Item(index_fg, 1) = "./. Kürzungen"
                fg.Item(index_fg, 2) = GesKürzung.Value
                fg.Item(index_fg, 3) = GeskürzungKap.Value

                index_fg += 1

                ' The trade-tax base adds Hinzurechnungen and subtracts Kürzungen. The two
                ' Gewsteuer calls share Hebesatz and Gewverlustvortrag and differ in base and in
                ' the fifth argument (2 for the partnership, 1 for the corporation); the code
                ' reads back tax, Messbetrag, Gewerbeertrag and the usable loss amount from them.
                GewBGL = summe + Hinzu.Value - GesKürzung.Value
                Call Gewsteuer1.Gewsteuer(Val(Str(combo1.Text)), 1, GewBGL, Hebesatz.Value, 2, GewSteuer, Gewverlustvortrag.Value, ReihGewerbesteuer, GewErtrag, 0, 0, GewStBaustein2)

                ' This partner's share of Messbetrag and trade tax is the Beteiligung percentage
                ' of the partnership figures, e.g. Messbetrag 7,000 at 50% gives 3,500; both
                ' controls are read again in the partnership anrechGewerbesteuer calls, so they
                ' must be set first.
                GesmessbetragFirma.Value = ReihGewerbesteuer * Beteiligung.Value / 100
                antGewSteuFirma.Value = GewSteuer * Beteiligung.Value / 100

                GewBGLKap = summeKap + HinzuKap.Value - GeskürzungKap.Value
                Call Gewsteuer1.Gewsteuer(Val(Str(combo1.Text)), 1, GewBGLKap, Hebesatz.Value, 1, GewSteuerKap, Gewverlustvortrag.Value, ReihGewerbesteuerKap, GewErtragKap, 0, 0, GewStBaustein3)

                'Gewerbesteuer-Verlustvortrag
                fg.Item(index_fg, 1) = "./. Nutzbarer Gewerbesteuerverlustvortrag"
                fg.Item(index_fg, 2) = GewStBaustein2
                fg.Item(index_fg, 3) = GewStBaustein3

                ' The base after loss carry-forward is derived only for display; the tax figures
                ' themselves are the ones the Gewsteuer calls returned.
                GewBGL_nachVortrag = GewBGL - GewStBaustein2
                GewBGLKap_nachVortrag = GewBGLKap - GewStBaustein3

                index_fg += 1
                fg.Item(index_fg, 1) = "Bemessungsgrundlage"
                fg.Item(index_fg, 2) = GewBGL_nachVortrag
                fg.Item(index_fg, 3) = GewBGLKap_nachVortrag

                index_fg += 1
                fg.Item(index_fg, 1) = "Gewerbesteuer"
                fg.Item(index_fg, 2) = GewSteuer
                fg.Item(index_fg, 3) = GewSteuerKap

                index_fg += 1
                fg.Item(index_fg, 1) = "Gewerbeertrag"
                fg.Item(index_fg, 2) = GewErtrag
                fg.Item(index_fg, 3) = GewErtragKap

                index_fg += 1
                fg.Item(index_fg, 1) = "Messbetrag ="
                fg.Item(index_fg, 2) = ReihGewerbesteuer
                fg.Item(index_fg, 3) = ReihGewerbesteuerKap

                index_fg += 1
                fg.Item(index_fg, 1) = "Einkünfte aus Gewerbebetrieb"
                ' combo1.Text is the tax year throughout. Before 2008 trade tax is taken off the
                ' business income in both columns; from 2008 the full profit is shown. CDbl or
                ' CInt on a non-numeric year raises and ends the run in the Catch.
                If CDbl(combo1.Text) < 2008 Then
                    fg.Item(index_fg, 2) = summe - GewSteuer
                    fg.Item(index_fg, 3) = summeKap - GewSteuerKap
                Else
                    fg.Item(index_fg, 2) = summe
                    fg.Item(index_fg, 3) = summeKap
                End If

                index_fg += 2
                ' The corporation's tax base is summeKap, reduced by its own trade tax only for
                ' years before 2008.
                Gewinn_nach_GewSt = summeKap
                fg.Item(index_fg, 1) = "Gewinn vor Gewerbesteuer"
                fg.Item(index_fg, 3) = summeKap

                If Val(Str(combo1.Text)) < 2008 Then
                    Gewinn_nach_GewSt -= GewSteuerKap
                    index_fg += 1
                    fg.Item(index_fg, 1) = "./. Gewerbesteuer"
                    fg.Item(index_fg, 3) = GewSteuerKap
                End If

                ' This first call with a distribution of 0 seeds KöStKap and SoliKap, which the
                ' loop needs before it can compute the distributable amount.
                Call KöSteuerberechnen(Val(Str(combo1.Text)), 0, Gewinn_nach_GewSt, Gewinn_nach_GewSt, 0, 0, KöStKap, SoliKap, 0, 0)

                ' Starts from the raw Jahresüberschuss, then takes off the corporation's trade tax
                ' and whichever partner payments the corporation deducts (those whose combo index
                ' is 0).
                JahresüberschussNachGewSt = Jahresüberschuss.Value - GewSteuerKap - Gesgehalt.Value * (1 - combo6.SelectedIndex) - GesMiete.Value * (1 - combo7.SelectedIndex) - GesZinsen.Value * (1 - combo8.SelectedIndex)

                ' The distribution depends on corporate tax and the call recomputes that tax with
                ' the distribution, so three passes let the two settle. Each pass takes profit
                ' after KöStKap and SoliKap, sets ausgeschüttet as a percentage of it
                ' (RadioButton1) or the fixed euro amount, and recomputes. Example: 25,000 after
                ' trade tax, KöStKap 4,000, SoliKap 220, 50%: 20,780 left, 10,390 distributed.
                ' With the euro option every pass gives the same result. EinkgesSummeünf2Kap is
                ' only scratch here and is reassigned below.
                For j = 1 To 3
                    EinkgesSummeünf2Kap = JahresüberschussNachGewSt - KöStKap - SoliKap

                    If RadioButton1.Checked Then
                        ausgeschüttet = AusschüttungProz.Value / 100 * EinkgesSummeünf2Kap
                    Else
                        ausgeschüttet = AusschüttungEuro.Value
                    End If
                    Call KöSteuerberechnen(Val(Str(combo1.Text)), ausgeschüttet, Gewinn_nach_GewSt, Gewinn_nach_GewSt, 0, 0, KöStKap, SoliKap, 0, 0)
                Next

                'Ausschüttung an den Gesellschafter
                DivKap.Value = ausgeschüttet * Beteiligung.Value / 100

                'Körperschaftsteuer
                index_fg += 1

                ' The corporate-tax rows fill column 3 only; the partnership columns get just the
                ' trade-tax total in the sum row.
                KöStBGL = Gewinn_nach_GewSt
                fg.Item(index_fg, 1) = "Bemessungsgrundlage"
                fg.Item(index_fg, 3) = KöStBGL

                index_fg += 1
                fg.Item(index_fg, 1) = "Körperschaftsteuer"
                fg.Item(index_fg, 3) = KöStKap

                index_fg += 1
                fg.Item(index_fg, 1) = "Solidaritätszuschlag"
                fg.Item(index_fg, 3) = SoliKap

                index_fg += 1
                fg.Item(index_fg, 1) = "Summe Firmensteuern"
                fg.Item(index_fg, 2) = GewSteuer
                fg.Item(index_fg, 3) = GewSteuerKap + KöStKap + SoliKap
                ' Column 4 repeats the partnership trade tax for the tariff variant;
                ' endeSteuernGesellschaft keeps the block's last row in a name that outlives this
                ' call.
                fg.Item(index_fg, 4) = GewSteuer
                endeSteuernGesellschaft = index_fg

                'Aufteilung auf die Gesellschafter
                z = 89
                ' From row 89 the partnership profit is split between this partner (column 3) and
                ' the other partners (column 4); z is the running row here, separate from
                ' index_fg.
                fg.Item(z, 2) = "Gesamt"
                fg.Item(z, 3) = "Ihr Anteil"
                fg.Item(z, 4) = "Übrige"

                z += 1
                Anteil_zvE = 0
                ' Up to 2007 the split starts from profit after trade tax, and the trade tax comes
                ' back out of this partner's share by Beteiligung; from 2008 it starts from profit
                ' before trade tax and Anteil_zvE starts at 0.
                If CDbl(combo1.Text) <= 2007 Then
                    Gewinn_Gesamt = summe - GewSteuer
                    Rest_zvE = summe - GewSteuer
                    fg.Item(z, 1) = "Gewinn nach Gewerbesteuer"
                    fg.Item(z, 2) = Rest_zvE
                    z += 1
                    fg.Item(z, 1) = "+ Gewerbesteuer"
                    fg.Item(z, 2) = GewSteuer
                    fg.Item(z, 3) = -GewSteuer * Beteiligung.Value / 100
                    fg.Item(z, 4) = -GewSteuer * (100 - Beteiligung.Value) / 100
                    Anteil_zvE = -GewSteuer * Beteiligung.Value / 100
                    Rest_zvE += GewSteuer
                Else
                    Gewinn_Gesamt = summe
                    Rest_zvE = summe
                    fg.Item(z, 1) = "Gewinn vor Gewerbesteuer"
                    fg.Item(z, 2) = Rest_zvE
                End If

                z += 1
                fg.Item(z, 1) = "./. Gesellschafterleistungen"
                ' Total partner payments come off the profit to be shared, while only this
                ' partner's own payments (the controls ending in A) go straight into the share;
                ' the difference is what the other partners received.
                Ges_Miete_Zinsen_Gehalt = Gesgehalt.Value + GesMiete.Value + GesZinsen.Value
                Ges_Miete_Zinsen_GehaltA = GesgehaltA.Value + GesMieteA.Value + GesZinsenA.Value

                Rest_zvE -= Ges_Miete_Zinsen_Gehalt
                Anteil_zvE += Ges_Miete_Zinsen_GehaltA
                fg.Item(z, 2) = -Ges_Miete_Zinsen_Gehalt
                fg.Item(z, 3) = Ges_Miete_Zinsen_GehaltA
                fg.Item(z, 4) = Ges_Miete_Zinsen_Gehalt - Ges_Miete_Zinsen_GehaltA

                z += 1
                ' Special results follow the same pattern: the total returns to the shared
                ' remainder, and this partner's own part SonderergebnisA comes off the share.
                Rest_zvE = Rest_zvE + SonderErgebnis.Value
                Anteil_zvE = Anteil_zvE - SonderergebnisA.Value

                fg.Item(z, 1) = "+ Sonderbetriebsausgaben"
                fg.Item(z, 2) = SonderErgebnis.Value
                fg.Item(z, 3) = -SonderergebnisA.Value
                fg.Item(z, 4) = -SonderErgebnis.Value + SonderergebnisA.Value

                z += 1
                fg.Item(z, 1) = "Rest zvE"
                fg.Item(z, 2) = -Rest_zvE
                fg.Item(z, 3) = Rest_zvE * Beteiligung.Value / 100
                fg.Item(z, 4) = Rest_zvE * (100 - Beteiligung.Value) / 100
                ' The remainder is split by Beteiligung and added to the share, and GSEFirma
                ' receives the result for the income rows below. Example from 2008: summe 163,000,
                ' all 60,000 of payments to this partner, no special result, Beteiligung 50:
                ' Rest_zvE 103,000, Anteil_zvE 60,000 + 51,500 = 111,500, other partners 51,500.
                Anteil_zvE = Anteil_zvE + Rest_zvE * Beteiligung.Value / 100
                GSEFirma.Value = Anteil_zvE

                z += 1
                fg.Item(z, 1) = "Summe zvE"
                fg.Item(z, 2) = Gewinn_Gesamt
                fg.Item(z, 3) = Anteil_zvE
                fg.Item(z, 4) = Gewinn_Gesamt - Anteil_zvE

                ' From 2008 the rows below turn taxable profit into the amount eligible for
                ' retention: payments, trade tax, non-deductible expenses and off-balance
                ' corrections come off, tax-free income goes back on, and the withdrawal reduces
                ' it.
                If CDbl(combo1.Text) >= 2008 Then
                    z += 1
                    fg.Item(z, 1) = "./. Gesellschafterleistungen"
                    fg.Item(z, 2) = -Ges_Miete_Zinsen_Gehalt
                    fg.Item(z, 3) = -Ges_Miete_Zinsen_GehaltA
                    fg.Item(z, 4) = -(Ges_Miete_Zinsen_Gehalt - Ges_Miete_Zinsen_GehaltA)

                    z += 1
                    fg.Item(z, 1) = "./. Gewerbesteuer"
                    fg.Item(z, 2) = -GewSteuer
                    fg.Item(z, 3) = -GewSteuer * Beteiligung.Value / 100
                    fg.Item(z, 4) = -GewSteuer * (100 - Beteiligung.Value) / 100

                    z += 1
                    fg.Item(z, 1) = "./. n.abz.BA"
                    fg.Item(z, 2) = -nabzBA.Value
                    fg.Item(z, 3) = -nabzBA.Value * Beteiligung.Value / 100
                    fg.Item(z, 4) = -nabzBA.Value * (100 - Beteiligung.Value) / 100

                    z += 1
                    fg.Item(z, 1) = "+ stfr. Erträge"
                    fg.Item(z, 2) = stfrErträge.Value
                    fg.Item(z, 3) = stfrErträge.Value * Beteiligung.Value / 100
                    fg.Item(z, 4) = stfrErträge.Value * (100 - Beteiligung.Value) / 100

                    z += 1
                    fg.Item(z, 1) = "+./. außerbil. Korrekturen"
                    fg.Item(z, 2) = -Bilanzkorrektur.Value
                    fg.Item(z, 3) = -Bilanzkorrektur.Value * Beteiligung.Value / 100
                    fg.Item(z, 4) = -Bilanzkorrektur.Value * (100 - Beteiligung.Value) / 100

                    z += 1
                    fg.Item(z, 1) = "./. Entnahme Jahresüberschuss"
                    If RadioButton1.Checked Then
                        ' With RadioButton1 the withdrawal is the chosen percentage of profit
                        ' after the partnership's own trade tax and the payments an index of 0
                        ' treats as expenses; otherwise the euro amount. Both are negated so they
                        ' can simply be added.
                        Zwischenentnahme = -AusschüttungProz.Value / 100 * (Jahresüberschuss.Value - GewSteuer - Gesgehalt.Value * (1 - combo6.SelectedIndex) - GesMiete.Value * (1 - combo7.SelectedIndex) - GesZinsen.Value * (1 - combo8.SelectedIndex))
                    Else
                        Zwischenentnahme = -AusschüttungEuro.Value
                    End If
                    fg.Item(z, 2) = Zwischenentnahme
                    fg.Item(z, 3) = Beteiligung.Value / 100 * Zwischenentnahme
                    fg.Item(z, 4) = (1 - Beteiligung.Value / 100) * Zwischenentnahme

                    z += 1
                    fg.Item(z, 1) = "Thesaurierungshöchstbetrag"
                    fg.Item(z, 2) = Gewinn_Gesamt - Ges_Miete_Zinsen_Gehalt - GewSteuer - nabzBA.Value + stfrErträge.Value - Bilanzkorrektur.Value + Zwischenentnahme
                    ' Each cell of this row is floored at 0 on its own; column 2 uses the full
                    ' profit, column 4 the other partners' part.
                    If fg.Item(z, 2) < 0 Then fg.Item(z, 2) = 0

                    If CDbl(combo1.Text) >= 2008 Then
                        ' Thesbetrag is this partner's share of the same reconciliation, floored
                        ' at 0. Continuing the example with GewSteuer 20,000, nabzBA 5,000,
                        ' stfrErträge 2,000, no correction and a 10,000 euro withdrawal: 111,500 -
                        ' 60,000 - 10,000 - 2,500 + 1,000 - 5,000 = 35,000.
                        Thesbetrag = Anteil_zvE - Ges_Miete_Zinsen_GehaltA - GewSteuer * Beteiligung.Value / 100 - nabzBA.Value * Beteiligung.Value / 100 + stfrErträge.Value * Beteiligung.Value / 100 - Bilanzkorrektur.Value * Beteiligung.Value / 100 + Beteiligung.Value / 100 * Zwischenentnahme
                        If Thesbetrag < 0 Then Thesbetrag = 0
                    Else
                        Thesbetrag = 0
                    End If
                    fg.Item(z, 3) = Thesbetrag

                    ' Mirrors the same reconciliation for the other partners with the (100 -
                    ' Beteiligung) share, again floored at 0.
                    fg.Item(z, 4) = Gewinn_Gesamt - Anteil_zvE - (Ges_Miete_Zinsen_Gehalt - Ges_Miete_Zinsen_GehaltA) - GewSteuer * (100 - Beteiligung.Value) / 100 - nabzBA.Value * (100 - Beteiligung.Value) / 100 + stfrErträge.Value * (100 - Beteiligung.Value) / 100 - Bilanzkorrektur.Value * (100 - Beteiligung.Value) / 100 + (1 - Beteiligung.Value / 100) * Zwischenentnahme
                    If fg.Item(z, 4) < 0 Then fg.Item(z, 4) = 0

                    fg.Styles.Normal.WordWrap = True
                    ' Merging is switched on for fg as a whole and then allowed for row 141, so
                    ' the note written across columns 1 to 4 can wrap over the full width.
                    fg.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.Free
                    fg.Rows(141).AllowMerging = True
                    rng = fg.GetCellRange(141, 1, 141, 4)
                    rng.Data = "Der Thesaurierungshöchstbetrag erhöht sich um nicht entnommene Gesellschafterleistungen"
                    fg.Item(141, 1) = rng.Data
                Else
                    ' With no retention amount, the retention tax, its surcharge and the latent
                    ' tax rows below all come out as 0.
                    Thesbetrag = 0
                End If

                If Val(Str(combo1.Text)) <= 2008 Then
                    ' Up to 2008 half of dividends net of expenses counts as income; the so_
                    ' values keep those halves for the extra EstModul calls below. KapitalTemp and
                    ' KapitalTempKap stay 0, so no flat tax applies in these years.
                    Einkommen = 0.5 * (DivÜbrige.Value - WKDiv.Value) + übrigeKSO.Value - WKübrigeKSO.Value + Zinsenübrige.Value - WKübrigeZinsen.Value
                    KapitalTemp = 0
                    Kapital = 0.5 * (DivKap.Value + DivÜbrige.Value - WKDivKap.Value - WKDiv.Value) + ZinsKap.Value + übrigeKSO.Value - WKübrigeKSO.Value + Zinsenübrige.Value - WKübrigeZinsen.Value
                    KapitalTempKap = 0
                    so_Einkünfte_übrige = 0.5 * (DivÜbrige.Value - WKDiv.Value)
                    so_Einkünfte_Kap = 0.5 * (DivKap.Value + DivÜbrige.Value - WKDivKap.Value - WKDiv.Value)
                    so_Einkünfte_tariflich = 0.5 * (DivÜbrige.Value - WKDiv.Value)
                Else
                    ' From 2009 capital income is split into a tariff part (Einkommen, Kapital)
                    ' and a flat-tax part (KapitalTemp, KapitalTempKap).
                    Einkommen = übrigeKSO.Value - WKübrigeKSO.Value
                    KapitalTemp = DivÜbrige.Value + Zinsenübrige.Value
                    ' berechnenaktion weights DivKap: that fraction of DivKap after WKDivKap
                    ' enters the tariff at 60%, and the rest of gross DivKap goes to the flat-tax
                    ' amount. With Beteiligung of 10 or more, ZinsKap is taxed at tariff,
                    ' otherwise at the flat rate. Example: berechnenaktion 1, DivKap 10,000,
                    ' WKDivKap 1,000: 5,400 into Kapital and nothing from DivKap into
                    ' KapitalTempKap.
                    If Beteiligung.Value >= 10 Then
                        Kapital = berechnenaktion * 0.6 * (DivKap.Value - WKDivKap.Value) + ZinsKap.Value + übrigeKSO.Value - WKübrigeKSO.Value
                        KapitalTempKap = (1 - berechnenaktion) * DivKap.Value + DivÜbrige.Value + Zinsenübrige.Value
                    Else
                        Kapital = berechnenaktion * 0.6 * (DivKap.Value - WKDivKap.Value) + übrigeKSO.Value - WKübrigeKSO.Value
                        KapitalTempKap = (1 - berechnenaktion) * DivKap.Value + DivÜbrige.Value + ZinsKap.Value + Zinsenübrige.Value
                    End If
                    ' With Tariflich set, the flat-tax amounts move into tariff income and are
                    ' zeroed, so the flat-tax rows below give 0.
                    If Tariflich Then
                        Einkommen += KapitalTemp
                        KapitalTemp = 0
                        Kapital += KapitalTempKap
                        KapitalTempKap = 0
                    End If
                End If

                ' EinkGes and EinkGesKap are passed to the EstModul calls as an extra argument
                ' next to the taxable income.
                EinkGes = Nübrige.Value + VuVübrige.Value + Einkommen
                EinkGesKap = NKap.Value + Nübrige.Value + VuVKap.Value + VuVübrige.Value + Einkommen

                'Einkünfte des Gesellschafters
                index_fg += 2
                fg.Item(index_fg, 1) = "Einkünfte des Gesellschafters " & combo1.Text
                fg.Item(index_fg, 2) = "PersGes. Thes."
                fg.Item(index_fg, 3) = "KapGes."
                fg.Item(index_fg, 4) = "PersGes. Tarif."

                index_fg += 1
                fg.Item(index_fg, 1) = "...Gewerbebetrieb"
                ' Columns 2 and 4 add this partner's firm share GSEFirma to business income; the
                ' corporation column has only GSE, because the corporate profit reaches the
                ' partner through DivKap inside Kapital and through NKap and VuVKap.
                fg.Item(index_fg, 2) = GSE.Value + GSEFirma.Value
                fg.Item(index_fg, 3) = GSE.Value
                fg.Item(index_fg, 4) = GSE.Value + GSEFirma.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "...Land- u. Forstwirtschaft"
                fg.Item(index_fg, 2) = LuF.Value
                fg.Item(index_fg, 3) = LuF.Value
                fg.Item(index_fg, 4) = LuF.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "...selbständige Arbeit"
                fg.Item(index_fg, 2) = SArbeit.Value
                fg.Item(index_fg, 3) = SArbeit.Value
                fg.Item(index_fg, 4) = SArbeit.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "...Nicht selbständige Arbeit"
                fg.Item(index_fg, 2) = Nübrige.Value
                fg.Item(index_fg, 3) = Nübrige.Value + NKap.Value
                fg.Item(index_fg, 4) = Nübrige.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "...Kapitalvermögen"
                fg.Item(index_fg, 2) = Einkommen
                fg.Item(index_fg, 3) = Kapital
                fg.Item(index_fg, 4) = Einkommen

                index_fg += 1
                fg.Item(index_fg, 1) = "...Vermietung u. Verpachtung"
                fg.Item(index_fg, 2) = VuVübrige.Value
                fg.Item(index_fg, 3) = VuVübrige.Value + VuVKap.Value
                fg.Item(index_fg, 4) = VuVübrige.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "...sonstige Einkünfte §22 EStG"
                fg.Item(index_fg, 2) = sonstigeEinkünfte.Value
                fg.Item(index_fg, 3) = sonstigeEinkünfte.Value
                fg.Item(index_fg, 4) = sonstigeEinkünfte.Value

                index_fg += 1
                ' EinkgesSumme and EinkgesSummeTariflich use the same terms; the two partnership
                ' columns diverge only because column 2 subtracts Thesbetrag before the tariff
                ' calculation, while its displayed zvE stays EinkgesSummeünf2. Every column
                ' deducts SA and EstVErlustvortrag.
                EinkgesSumme = GSEFirma.Value + GSE.Value + LuF.Value + SArbeit.Value + Nübrige.Value + Einkommen + VuVübrige.Value + sonstigeEinkünfte.Value
                EinkgesSummeKap = GSE.Value + LuF.Value + SArbeit.Value + Nübrige.Value + NKap.Value + Kapital + VuVKap.Value + VuVübrige.Value + sonstigeEinkünfte.Value
                EinkgesSummeTariflich = GSEFirma.Value + GSE.Value + LuF.Value + SArbeit.Value + Nübrige.Value + Einkommen + VuVübrige.Value + sonstigeEinkünfte.Value
                EinkgesSummeünf2 = EinkgesSumme - SA.Value - EstVErlustvortrag.Value
                EinkgesSummeünf2thes = EinkgesSummeünf2 - Thesbetrag
                EinkgesSummeünf2Kap = EinkgesSummeKap - SA.Value - EstVErlustvortrag.Value
                zvEKap = EinkgesSummeünf2Kap
                EinkgesSummeünf2tariflich = EinkgesSummeTariflich - SA.Value - EstVErlustvortrag.Value
                zvETariflich = EinkgesSummeünf2tariflich

                'Einkommensteuer PersGes. mit Thesaurierung
                If Val(Str(combo1.Text)) <= 2008 Then
                    ' For years up to 2008 a first call adds the half-income amounts and writes
                    ' esto1, which only the church-tax step uses; the next call on plain income
                    ' gives the figure shown. Both write zschatztemp1, so the later call's value
                    ' stays.
                    Call EstModul(fg, EinkgesSummeünf2thes + so_Einkünfte_übrige, Progeinkommen.Value, combo2.SelectedIndex + 1, Val(Str(combo1.Text)), esto1, zschatztemp1, GSE.Value + GSEFirma.Value, 0, SArbeit.Value + LuF.Value, EinkGes, 0)
                End If

                Call EstModul(fg, EinkgesSummeünf2thes, Progeinkommen.Value, combo2.SelectedIndex + 1, Val(Str(combo1.Text)), Einkommenoest1, zschatztemp1, GSE.Value + GSEFirma.Value, 0, SArbeit.Value + LuF.Value, EinkGes, 0)

                ' Receives the tariff tax, Thesbetrag, Nachbetrag, this partner's own plus
                ' firm-share Messbetrag and trade tax, the business income and total income, and
                ' returns anrechenbareGewerbesteuer1, which every column 2 total below subtracts.
                Call anrechGewerbesteuer(CInt(combo1.Text), Einkommenoest1, Thesbetrag, Nachbetrag, GSEMessbetrag.Value + GesmessbetragFirma.Value, antGewSteu.Value + antGewSteuFirma.Value, GSE.Value + GSEFirma.Value, EinkgesSumme, anrechenbareGewerbesteuer1)

                ' The 25% values put into Abgeltungsteuer1 here and in the two similar blocks feed
                ' only Summeoest1 to Summeoest3; the flat-tax row further down overwrites
                ' Abgeltungsteuer1 with the figure that the displayed totals use.
                If KapitalTemp > 0 Then
                    Abgeltungsteuer1 = 0.25 * KapitalTemp
                Else
                    Abgeltungsteuer1 = 0
                End If

                ' Adds 28.25% on the retained amount and 25% on Nachbetrag to the tariff tax;
                ' Thesbetrag 35,000 adds 9,887.50.
                Summeoest1 = Einkommenoest1 + Thesbetrag * 0.2825 + Nachbetrag * 0.25 + Abgeltungsteuer1 - anrechenbareGewerbesteuer1

                'Einkommensteuer KapGes.
                If Val(Str(combo1.Text)) <= 2008 Then
                    Call EstModul(fg, zvEKap + so_Einkünfte_Kap, Progeinkommen.Value, combo2.SelectedIndex + 1, Val(Str(combo1.Text)), esto2, zschatztemp2, GSE.Value, 0, SArbeit.Value + LuF.Value, EinkGesKap, 0)
                End If

                ' The corporation column uses its own zvE and EinkGesKap, and only GSE as business
                ' income, since no firm share is attributed here.
                Call EstModul(fg, zvEKap, Progeinkommen.Value, combo2.SelectedIndex + 1, Val(Str(combo1.Text)), Einkommenoest2, zschatztemp2, GSE.Value, 0, SArbeit.Value + LuF.Value, EinkGesKap, 0)

                ' The corporate variant gets only the partner's own tax measure and trade tax,
                ' with no retained or deferred amounts.
                Call anrechGewerbesteuer(CInt(combo1.Text), Einkommenoest2, 0, 0, GSEMessbetrag.Value, antGewSteu.Value, GSE.Value, EinkgesSummeKap, anrechenbareGewerbesteuer2)

                If KapitalTempKap > 0 Then
                    Abgeltungsteuer1 = 0.25 * KapitalTempKap
                Else
                    Abgeltungsteuer1 = 0
                End If

                Summeoest2 = Einkommenoest2 + Abgeltungsteuer1 - anrechenbareGewerbesteuer2

                'Einkommensteuer PersGes. tariflich
                If Val(Str(combo1.Text)) <= 2008 Then
                    Call EstModul(fg, zvETariflich + so_Einkünfte_tariflich, Progeinkommen.Value, combo2.SelectedIndex + 1, Val(Str(combo1.Text)), esto3, zschatztemp3, GSE.Value + GSEFirma.Value, 0, SArbeit.Value + LuF.Value, EinkGes, 0)
                End If

                ' Same sequence as the retention column, but on zvE without the Thesbetrag
                ' deduction.
                Call EstModul(fg, zvETariflich, Progeinkommen.Value, combo2.SelectedIndex + 1, Val(Str(combo1.Text)), EinkommenoestTariflich, zschatztemp3, GSE.Value + GSEFirma.Value, 0, SArbeit.Value + LuF.Value, EinkGes, 0)

                ' The tariff variant credits the same Messbetrag and trade tax as column 2, but
                ' with no retained or Nachbetrag amounts.
                Call anrechGewerbesteuer(CInt(combo1.Text), EinkommenoestTariflich, 0, 0, GSEMessbetrag.Value + GesmessbetragFirma.Value, antGewSteu.Value + antGewSteuFirma.Value, GSE.Value + GSEFirma.Value, EinkgesSummeTariflich, anrechenbareGewerbesteuer2Tariflich)

                If KapitalTemp > 0 Then
                    Abgeltungsteuer1 = 0.25 * KapitalTemp
                Else
                    Abgeltungsteuer1 = 0
                End If

                Summeoest3 = EinkommenoestTariflich + Abgeltungsteuer1 - anrechenbareGewerbesteuer2Tariflich

                fg.Item(index_fg, 1) = "Summe der Einkünfte"
                fg.Item(index_fg, 2) = EinkgesSumme
                fg.Item(index_fg, 3) = EinkgesSummeKap
                fg.Item(index_fg, 4) = EinkgesSummeTariflich

                index_fg += 1
                fg.Item(index_fg, 1) = "./. Abzugsbeträge"
                fg.Item(index_fg, 2) = SA.Value
                fg.Item(index_fg, 3) = SA.Value
                fg.Item(index_fg, 4) = SA.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "./. Verlustvortrag"
                fg.Item(index_fg, 2) = EstVErlustvortrag.Value
                fg.Item(index_fg, 3) = EstVErlustvortrag.Value
                fg.Item(index_fg, 4) = EstVErlustvortrag.Value

                index_fg += 1
                fg.Item(index_fg, 1) = "zu versteuerndes Einkommen"
                fg.Item(index_fg, 2) = EinkgesSummeünf2
                fg.Item(index_fg, 3) = EinkgesSummeünf2Kap
                fg.Item(index_fg, 4) = EinkgesSummeünf2tariflich

                index_fg += 2
                fg.Item(index_fg, 1) = "Kapitaleinkünfte (Abgeltungssteuer)"
                ' Columns 2 and 4 both show KapitalTemp; only the corporation column has its own
                ' flat-tax amount.
                fg.Item(index_fg, 2) = KapitalTemp
                fg.Item(index_fg, 3) = KapitalTempKap
                fg.Item(index_fg, 4) = KapitalTemp

                index_fg += 1
                fg.Item(index_fg, 1) = "Nachrichtlich:"
                fg.Item(index_fg, 1) = "Thesaurierungsrücklage"
                fg.Item(index_fg, 2) = Thesbetrag
                fg.Item(index_fg, 3) = 0
                fg.Item(index_fg, 4) = 0

                index_fg += 1
                fg.Item(index_fg, 1) = "Nachversteuerungsbetrag"
                fg.Item(index_fg, 2) = Nachbetrag
                fg.Item(index_fg, 3) = Nachbetrag
                fg.Item(index_fg, 4) = Nachbetrag

                index_fg += 2
                fg.Item(index_fg, 1) = "Einkommensteuer (tariflich)"
                fg.Item(index_fg, 2) = Einkommenoest1
                fg.Item(index_fg, 3) = Einkommenoest2
                fg.Item(index_fg, 4) = EinkommenoestTariflich

                index_fg += 1
                fg.Item(index_fg, 1) = "Einkommensteuer (Thesaurierung)"
                Thesteuer = Thesbetrag * 0.2825
                fg.Item(index_fg, 2) = Thesteuer
                fg.Item(index_fg, 3) = 0
                fg.Item(index_fg, 4) = 0

                index_fg += 1
                fg.Item(index_fg, 1) = "Einkommensteuer (Nachversteuerung)"
                ' Nachsteuer_Anteil1 is 25% of Nachbetrag and appears in all three columns alike.
                Nachsteuer_Anteil1 = Nachbetrag * 0.25
                fg.Item(index_fg, 2) = Nachsteuer_Anteil1
                fg.Item(index_fg, 3) = Nachsteuer_Anteil1
                fg.Item(index_fg, 4) = Nachsteuer_Anteil1

                index_fg += 1
                fg.Item(index_fg, 1) = "Anrechnung von Gewerbesteuer"
                fg.Item(index_fg, 2) = -anrechenbareGewerbesteuer1
                fg.Item(index_fg, 3) = -anrechenbareGewerbesteuer2
                fg.Item(index_fg, 4) = -anrechenbareGewerbesteuer2Tariflich

                index_fg += 1
                fg.Item(index_fg, 1) = "Abgeltungssteuer(KSO)incl. Soli, KiSt"
                ' The shown flat tax includes surcharge and church tax. With k the first two
                ' characters of combo3 read by Val and divided by 100, the base KapitalTemp / (4 +
                ' k) is multiplied by (1.055 + k). Example: 10,000 of flat-tax income and k = 0.09
                ' give 10,000 / 4.09 = 2,444.99, then × 1.145 = 2,799.51; with k = 0 it is
                ' 2,637.50.
                spitzensteuersatz = KapitalTemp / (4 + Val(Mid(combo3.Text, 1, 2)) / 100)
                ' From here on Abgeltungsteuer1 holds the column 2 flat tax that the sum rows and
                ' the summary read.
                Abgeltungsteuer1 = spitzensteuersatz * (1.055 + Val(Mid(combo3.Text, 1, 2)) / 100)
                If Abgeltungsteuer1 < 0 Then Abgeltungsteuer1 = 0
                fg.Item(index_fg, 2) = Abgeltungsteuer1
                spitzensteuersatzKap = KapitalTempKap / (4 + Val(Mid(combo3.Text, 1, 2)) / 100)
                Abgeltungsteuer2 = spitzensteuersatzKap * (1.055 + Val(Mid(combo3.Text, 1, 2)) / 100)
                fg.Item(index_fg, 3) = Abgeltungsteuer2
                spitzensteuersatz = KapitalTemp / (4 + Val(Mid(combo3.Text, 1, 2)) / 100)
                Abgeltungsteuer3 = spitzensteuersatz * (1.055 + Val(Mid(combo3.Text, 1, 2)) / 100)
                fg.Item(index_fg, 4) = Abgeltungsteuer3

                'Solidaritätszuschlag auf die Einkommensteuer nach Anrechnung der Gewerbesteuer
                Call Solzuschlag(CInt(combo1.Text), Einkommenoest1 - anrechenbareGewerbesteuer1, combo2.SelectedIndex + 1, Thesbetrag, Nachbetrag, Solidaritätszuschlag1)
                ' Each Solzuschlag call, this one and the one above it, receives tariff tax minus
                ' the trade-tax credit; only the retention column passes Thesbetrag and
                ' Nachbetrag, the other two pass 0.
                Call Solzuschlag(CInt(combo1.Text), Einkommenoest2 - anrechenbareGewerbesteuer2, combo2.SelectedIndex + 1, 0, 0, Solidaritätszuschlag2)
                Call Solzuschlag(CInt(combo1.Text), EinkommenoestTariflich - anrechenbareGewerbesteuer2Tariflich, combo2.SelectedIndex + 1, 0, 0, Solidaritätszuschlag2tariflich)

                index_fg += 1
                fg.Item(index_fg, 1) = "Solidaritätszuschlag"
                fg.Item(index_fg, 2) = Solidaritätszuschlag1
                fg.Item(index_fg, 3) = Solidaritätszuschlag2
                fg.Item(index_fg, 4) = Solidaritätszuschlag2tariflich

                index_fg += 1
                fg.Item(index_fg, 1) = "Kirchensteuer"
                ' Reads the same first two characters of combo3, but with CDbl, which raises on
                ' text it cannot convert where Val would return 0. Up to 2008 the base is the esto
                ' values that include the half-income amounts, from 2009 the displayed tariff tax;
                ' column 2 also includes the retention and Nachbetrag taxes.
                KiStsatz = CDbl(Mid(combo3.Text, 1, 2)) / 100
                If Val(Str(combo1.Text)) <= 2008 Then
                    KiSt1 = KiStsatz * (esto1 + Thesbetrag * 0.2825 + Nachbetrag * 0.25)
                Else
                    KiSt1 = KiStsatz * (Einkommenoest1 + Thesbetrag * 0.2825 + Nachbetrag * 0.25)
                End If
                If Val(Str(combo1.Text)) <= 2008 Then
                    KiSt2 = KiStsatz * esto2
                Else
                    KiSt2 = KiStsatz * Einkommenoest2
                End If
                If Val(Str(combo1.Text)) <= 2008 Then
                    KiSt3 = KiStsatz * esto3
                Else
                    KiSt3 = KiStsatz * EinkommenoestTariflich
                End If

                'Kappung der Kirchensteuer
                If combo4.SelectedIndex <> 0 Then
                    ' combo4 index 0 means no cap; otherwise its first three characters give a
                    ' rate, and each column's church tax is limited to that rate times its own
                    ' taxable income. Example: taxable income 100,000 at 0.03 caps at 3,000, so a
                    ' church tax of 4,000 becomes 3,000.
                    Kappungssatz = CDbl(Mid(combo4.Text, 1, 3)) / 100
                    KiStKappung1 = EinkgesSummeünf2 * Kappungssatz
                    If KiStKappung1 < KiSt1 Then KiSt1 = KiStKappung1
                    KiStKappung2 = EinkgesSummeünf2Kap * Kappungssatz
                    If KiStKappung2 < KiSt2 Then KiSt2 = KiStKappung2
                    KiStKappung3 = EinkgesSummeünf2tariflich * Kappungssatz
                    If KiStKappung3 < KiSt3 Then KiSt3 = KiStKappung3
                End If

                fg.Item(index_fg, 2) = KiSt1
                fg.Item(index_fg, 3) = KiSt2
                fg.Item(index_fg, 4) = KiSt3

                index_fg += 1
                fg.Item(index_fg, 1) = "Summe:"
                ' Column 2 uses Abgeltungsteuer1 as last set by the flat-tax row, so the earlier
                ' 25% values play no part in this total.
                fg.Item(index_fg, 2) = Einkommenoest1 + Thesteuer + Nachsteuer_Anteil1 + Abgeltungsteuer1 - anrechenbareGewerbesteuer1 + Solidaritätszuschlag1 + KiSt1
                fg.Item(index_fg, 3) = Einkommenoest2 + Abgeltungsteuer2 - anrechenbareGewerbesteuer2 + Solidaritätszuschlag2 + KiSt2
                fg.Item(index_fg, 4) = EinkommenoestTariflich + Abgeltungsteuer3 - anrechenbareGewerbesteuer2Tariflich + Solidaritätszuschlag2tariflich + KiSt3

                index_fg += 2
                ' Possible later tax on the retained amount: 28.25% income tax, 5.5% of that as
                ' surcharge (0.0155375 = 0.2825 × 0.055), the three added give the factor
                ' 1.2980375, and 25% of that is shown. Thesbetrag 35,000: 35,000 + 9,887.50 +
                ' 543.81 = 45,431.31, times 0.25 = 11,357.83.
                fg.Item(index_fg, 1) = "Latente Nachsteuer:"
                index_fg += 1
                fg.Item(index_fg, 1) = "Thesaurierungsbetrag"
                fg.Item(index_fg, 2) = Thesbetrag
                index_fg += 1
                fg.Item(index_fg, 1) = "+ 28,25% ESt"
                fg.Item(index_fg, 2) = 0.2825 * Thesbetrag
                index_fg += 1
                fg.Item(index_fg, 1) = "+ 5,5% Soli"
                fg.Item(index_fg, 2) = 0.0155375 * Thesbetrag
                index_fg += 1
                fg.Item(index_fg, 1) = "= BGL Nachsteuer"
                fg.Item(index_fg, 2) = Thesbetrag * 1.2980375
                index_fg += 1
                fg.Item(index_fg, 1) = "Nachsteuer 25%"
                fg.Item(index_fg, 2) = Thesbetrag * 1.2980375 * 0.25
                index_fg += 1
                ' endeSteuernGesellschafter keeps the row just past the latent-tax block in a name
                ' that outlives this call.
                endeSteuernGesellschafter = index_fg

                'Zusammenfassung
                fg.Item(70, 1) = "Firmenebene:"
                ' Rows 70 to 86 are a fixed summary that repeats the figures computed above; its
                ' totals redo the same sums instead of reading cells, so a change to a total above
                ' has to be repeated here.
                fg.Item(70, 2) = "PersGes. Thes."
                fg.Item(70, 3) = "KapGes."
                fg.Item(70, 4) = "PersGes. Tarif"

                fg.Item(71, 1) = "Gewerbesteuer"
                fg.Item(71, 2) = GewSteuer
                fg.Item(71, 3) = GewSteuerKap
                fg.Item(71, 4) = GewSteuer

                fg.Item(72, 1) = "Körperschaftsteuer"
                fg.Item(72, 2) = 0
                fg.Item(72, 3) = KöStKap
                fg.Item(72, 4) = 0

                fg.Item(73, 1) = "Solidaritätszuschlag"
                fg.Item(73, 2) = 0
                fg.Item(73, 3) = SoliKap
                fg.Item(73, 4) = 0

                fg.Item(74, 1) = "a) Summe:"
                fg.Item(74, 2) = GewSteuer
                fg.Item(74, 3) = GewSteuerKap + KöStKap + SoliKap
                fg.Item(74, 4) = GewSteuer

                fg.Item(75, 1) = "Gesellschafterebene:"

                fg.Item(76, 1) = "Einkommensteuer (tariflich)"
                fg.Item(76, 2) = Einkommenoest1
                fg.Item(76, 3) = Einkommenoest2
                fg.Item(76, 4) = EinkommenoestTariflich

                fg.Item(77, 1) = "Einkommensteuer (Thesaurierung)"
                fg.Item(77, 2) = Thesteuer
                fg.Item(77, 3) = 0
                fg.Item(77, 4) = 0

                fg.Item(78, 1) = "Einkommensteuer (Nachversteuerung)"
                fg.Item(78, 2) = Nachsteuer_Anteil1
                fg.Item(78, 3) = Nachsteuer_Anteil1
                fg.Item(78, 4) = Nachsteuer_Anteil1

                fg.Item(79, 1) = "Anrechnung von Gewerbesteuer"
                fg.Item(79, 2) = -anrechenbareGewerbesteuer1
                fg.Item(79, 3) = -anrechenbareGewerbesteuer2
                fg.Item(79, 4) = -anrechenbareGewerbesteuer2Tariflich

                fg.Item(80, 1) = "Abgeltungssteuer"
                fg.Item(80, 2) = Abgeltungsteuer1
                fg.Item(80, 3) = Abgeltungsteuer2
                fg.Item(80, 4) = Abgeltungsteuer3

                fg.Item(81, 1) = "Solidaritätszuschlag"
                fg.Item(81, 2) = Solidaritätszuschlag1
                fg.Item(81, 3) = Solidaritätszuschlag2
                fg.Item(81, 4) = Solidaritätszuschlag2tariflich

                fg.Item(82, 1) = "Kirchensteuer"
                fg.Item(82, 2) = KiSt1
                fg.Item(82, 3) = KiSt2
                fg.Item(82, 4) = KiSt3

                fg.Item(83, 1) = "b) Summe:"
                ' Shareholder-level total per column, matching the Summe row of the income-tax
                ' block.
                fg.Item(83, 2) = Einkommenoest1 + Thesteuer + Nachsteuer_Anteil1 - anrechenbareGewerbesteuer1 + Abgeltungsteuer1 + Solidaritätszuschlag1 + KiSt1
                fg.Item(83, 3) = Einkommenoest2 - anrechenbareGewerbesteuer2 + Abgeltungsteuer2 + Solidaritätszuschlag2 + KiSt2
                fg.Item(83, 4) = EinkommenoestTariflich - anrechenbareGewerbesteuer2Tariflich + Abgeltungsteuer3 + Solidaritätszuschlag2tariflich + KiSt3

                fg.Item(85, 1) = "Summe Steuern a) + b) :"
                ' The grand total adds company taxes: trade tax alone for both partnership
                ' columns, and trade tax, corporate tax and surcharge for the corporation.
                fg.Item(85, 2) = GewSteuer + Einkommenoest1 + Thesteuer + Nachsteuer_Anteil1 - anrechenbareGewerbesteuer1 + Abgeltungsteuer1 + Solidaritätszuschlag1 + KiSt1
                fg.Item(85, 3) = GewSteuerKap + KöStKap + SoliKap + Einkommenoest2 - anrechenbareGewerbesteuer2 + Abgeltungsteuer2 + Solidaritätszuschlag2 + KiSt2
                fg.Item(85, 4) = GewSteuer + EinkommenoestTariflich - anrechenbareGewerbesteuer2Tariflich + Abgeltungsteuer3 + Solidaritätszuschlag2tariflich + KiSt3

                fg.Item(86, 1) = "Latente Nachsteuer"
                ' Only column 2 can carry latent tax, since only it has a retained amount.
                fg.Item(86, 2) = Thesbetrag * 1.2980375 * 0.25
            End With

            ' Number formats are set after all cells are written; fgZ gets formats only for
            ' columns 2 and 3.
            fg.Cols(2).Format = "###,##0.00"
            fg.Cols(3).Format = "###,##0.00"
            fg.Cols(4).Format = "###,##0.00"
            fgZ.Cols(2).Format = "###,##0.00"
            fgZ.Cols(3).Format = "###,##0.00"

            ' combo5 is reset to its first entry and Ergebnisdarstellung runs only after every
            ' cell is written; fg.Select(0, 0, 0, 0) moves the selection onto the hidden corner
            ' cell.
            combo5.SelectedIndex = 0
            Call Ergebnisdarstellung()
            fg.Select(0, 0, 0, 0)
        Catch ex As Exception
            ' Any failure, such as a non-numeric year or church-tax entry, only puts fehlertext
            ' into TTs; fg keeps whatever rows were written before the failure.
            TTs.Text = fehlertext
        End Try
    End Sub
End Class
