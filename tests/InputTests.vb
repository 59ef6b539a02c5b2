Imports Rechtsformvergleich

''' <summary>
''' Exercises how the input controls react to edits. Leaving a changed field sets the private
''' datenänderung flag and hides the result grid, and radio buttons, combo boxes and the year lock
''' or enable the fields that depend on them. The helper calculations for add-backs, reductions,
''' rate split and other trade income fill their fields, and Button1 to Button3 copy the results
''' onward. Several private routines are called by name through UI.Call_, because their usual
''' trigger would need a tab shown or focus moved first.
''' </summary>
Public Class InputTests
    ''' <summary>
    ''' Reads the private change flag by reflection.
    ''' </summary>
    Private Shared Function Changed(form As Form1) As Boolean
        Return CBool(UI.Field(form, "datenänderung"))
    End Function

    <Fact>
    Public Sub LeavingAChangedAmountMarksChangeAndHidesResult()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   ' Both are made visible first, so the test can see that leaving a changed field
                   ' hides them.
                   form.fg.Visible = True
                   form.combo5.Visible = True
                   form.Jahresüberschuss.Focus()
                   ' DoEvents lets the focus events run; the flag is checked only after focus has
                   ' left the edited field.
                   Application.DoEvents()
                   form.Jahresüberschuss.Text = "50000"
                   form.Beteiligung.Focus()
                   Application.DoEvents()
                   Assert.True(Changed(form))
                   Assert.False(form.fg.Visible)
                   Assert.False(form.combo5.Visible)

                   ' The same number in another form is no change.
                   UI.Call_(form, "neu")
                   form.Jahresüberschuss.Focus()
                   Application.DoEvents()
                   form.Jahresüberschuss.Text = "0,00"
                   form.Beteiligung.Focus()
                   Application.DoEvents()
                   Assert.False(Changed(form))

                   ' A field of other trade income is compared with its own old value.
                   form.GSEvorGewSt.Value = 1000
                   ' The field sits on another tab page, which has to be shown before Focus can
                   ' take effect.
                   UI.ShowTab(form.GSEvorGewSt)
                   form.GSEvorGewSt.Focus()
                   Application.DoEvents()
                   form.GSEvorGewSt.Text = form.Beteiligung.Text
                   UI.ShowTab(form.Progeinkommen)
                   form.Progeinkommen.Focus()
                   Application.DoEvents()
                   Assert.True(Changed(form))
               End Sub)
    End Sub

    <Fact>
    Public Sub RadioButtonsSwitchPayoutAndCarryforwardAndMarkChange()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.RadioButton2.PerformClick()
                   Assert.True(Changed(form))
                   Assert.True(form.AusschüttungEuro.Enabled)
                   Assert.False(form.AusschüttungProz.Enabled)
                   ' A non-zero carryforward makes it visible that rb4 clears Zinsvortrag to 0 as
                   ' it locks it.
                   form.Zinsvortrag.Value = 500
                   form.rb4.PerformClick()
                   Assert.True(form.EBITDA_Vortrag.Enabled)
                   Assert.Equal(0.0, form.Zinsvortrag.Value)
                   Assert.False(form.Zinsvortrag.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub YearSwitchesLabelsRatesAndLockedFields()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   ' Setting Text alone runs the year-dependent relabelling and locking; no
                   ' calculation is pressed.
                   form.combo1.Text = "2007"
                   Assert.Equal("50 %", form.Fak1.Text)
                   Assert.Equal("0 %", form.Fak7.Text)
                   Assert.False(form.H2.Enabled)
                   Assert.False(form.rb3.Enabled)
                   Assert.Equal("übrige Zinseinnahmen", form.Label88.Text)
                   form.combo1.Text = "2008"
                   Assert.True(form.H2.Enabled)
                   Assert.Equal("65 %", form.Fak6.Text)
                   ' From 2008 rb4 ends up checked while rb3 stays disabled; 2010 is the first
                   ' year checked here that enables rb3.
                   Assert.True(form.rb4.Checked)
                   Assert.False(form.rb3.Enabled)
                   form.combo1.Text = "2010"
                   Assert.Equal("50 %", form.Fak6.Text)
                   Assert.True(form.rb3.Enabled)
                   Assert.Equal("übrige Zinseinnahmen (Abgeltungssteuer)", form.Label88.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub FullHoldingCopiesAndLocksThePartnersAmounts()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.Gesgehalt.Value = 60000
                   form.SonderErgebnis.Value = 1500
                   form.Beteiligung.Value = 100
                   ' IhrAnteil is called directly. At 100 % the partner's amounts are copied and
                   ' locked, and at 50 % they are open again.
                   UI.Call_(form, "IhrAnteil")
                   Assert.Equal(60000.0, form.GesgehaltA.Value)
                   Assert.Equal(1500.0, form.SonderergebnisA.Value)
                   Assert.True(form.GesgehaltA.ReadOnly)
                   form.Beteiligung.Value = 50
                   UI.Call_(form, "IhrAnteil")
                   Assert.False(form.GesgehaltA.ReadOnly)
                   Assert.True(form.SonderergebnisA.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub Combo9SwitchesOtherTradeIncomeBetweenComputedAndTyped()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   Assert.False(form.GSE.Enabled)
                   Assert.True(form.GSEvorGewSt.Enabled)
                   form.combo9.SelectedIndex = 1
                   Assert.True(form.GSE.Enabled)
                   Assert.False(form.GSEvorGewSt.Enabled)
                   Assert.True(form.BetGSE.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub AddBacksFrom2008AndBeforeAndButton2CopiesThem()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.H1.Value = 200000
                   form.H5.Value = 100000
                   ' An empty H3 becomes 0 after the button, and TTs shows no message.
                   form.H3.Text = ""
                   form.GesZinsen.Value = 40000
                   UI.ShowTab(form.Button2)
                   form.Button2.PerformClick()
                   ' 200.000 + 20 % of 100.000 less the allowance of 100.000, at 25 %.
                   Assert.Equal(30000.0, form.HinzuII.Value)
                   ' From 2008 the KapGes add-back takes GesZinsen whole: 40.000.
                   Assert.Equal(40000.0, form.HinzuIIKap.Value)
                   Assert.Equal(30000.0, form.Hinzu.Value)
                   Assert.Equal(40000.0, form.HinzuKap.Value)
                   Assert.Equal(0.0, form.H3.Value)
                   Assert.Equal("", form.TTs.Text)

                   ' Before 2008: half of H1 and H5, no allowance; half of GesZinsen for the KapGes.
                   form.combo1.Text = "2007"
                   UI.Call_(form, "hinzurechnungA")
                   ' In 2007 half of 200.000 plus half of 100.000 gives 150.000, and the KapGes
                   ' adds half of 40.000 for 170.000.
                   Assert.Equal(150000.0, form.HinzuII.Value)
                   Assert.Equal(170000.0, form.HinzuIIKap.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReductionsAndButton3CopiesThem()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.K1.Value = 100000
                   form.K2E.Value = 300
                   form.K5.Value = 500
                   UI.ShowTab(form.Button3)
                   form.Button3.PerformClick()
                   ' From 2008, K1E of 1.680 plus K2E of 300 gives 1.980; K5 does not enter.
                   Assert.Equal(1680.0, form.K1E.Value)
                   Assert.Equal(1980.0, form.Kürzung.Value)
                   Assert.Equal(1980.0, form.GesKürzung.Value)
                   Assert.Equal(1980.0, form.GeskürzungKap.Value)
                   ' Before 2008 K5 counts too; clicking the §9 tab recomputes it.
                   form.combo1.Text = "2007"
                   UI.ShowTab(form.K1)
                   ' The tab click handler is invoked by reflection to recompute after the year
                   ' change: 1.980 + 500 = 2.480.
                   UI.Call_(form, "tabc_click", form.TabC, EventArgs.Empty)
                   Assert.Equal(2480.0, form.Kürzung.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub RateSplitByPayrollAndButton1CopiesIt()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.AL1.Value = 3000
                   form.AL2.Value = 1000
                   form.AL3.Value = 900
                   form.HS1.Value = 400
                   form.HS2.Value = 300
                   form.HS3.Value = 500
                   ' The asserted values match a split by payroll: AL1 is 3.000 of 4.000, or 75 %,
                   ' so 0,75 * 400 + 0,25 * 300 = 375. AL3 ends at 0 and HS3 does not enter.
                   UI.Call_(form, "zerlegung")
                   UI.ShowTab(form.Button1)
                   form.Button1.PerformClick()
                   Assert.Equal(75.0, form.Proz1.Value)
                   Assert.Equal(0.0, form.AL3.Value)
                   Assert.Equal(375.0, form.Hebsatzzerlegung.Value)
                   Assert.Equal(375.0, form.Hebesatz.Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub OtherTradeIncomeFrom2008AndBefore()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.GSEvorGewSt.Value = 100000
                   form.HebsatzGSE.Value = 400
                   form.BetGSE.Value = 50
                   ' BetGSE of 50 % halves each amount: 50.000 of income, 1.321,25 of the 2.642,5
                   ' measure, and 1.321,25 * 400 % = 5.285 of trade tax.
                   UI.Call_(form, "GSEBerechnen")
                   ' (100.000 - 24.500) * 3,5 % = 2.642,5; at 400 % 10.570 trade tax.
                   Assert.Equal(50000.0, form.GSE.Value)
                   Assert.Equal(1321.25, form.GSEMessbetrag.Value)
                   Assert.Equal(5285.0, form.antGewSteu.Value)
                   ' 2007: graduated rates, the tax reduces its own base until it settles at 8.580.
                   form.combo1.Text = "2007"
                   ' Half of 8.580 is 4.290, which equals 1.072,5 * 400 %.
                   Assert.Equal(45710.0, form.GSE.Value)
                   Assert.Equal(1072.5, form.GSEMessbetrag.Value)
                   Assert.Equal(4290.0, form.antGewSteu.Value)
               End Sub)
    End Sub
End Class
