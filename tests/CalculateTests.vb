Imports Rechtsformvergleich

Public Class CalculateTests
    ''' <summary>Presses Berechnen, answers Form3 and the trial notice with OK; returns the dialogs seen.</summary>
    Friend Shared Function Calculate(form As Form1) As List(Of String)
        UI.ShowTab(form.Jahresüberschuss)
        Return UI.Answering(Function(f) UI.Press(f, "OK"), Sub() form.Berechnen.PerformClick())
    End Function

    <Fact>
    Public Sub CalculateFillsTheComparisonInTheTrialVersion()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.Beteiligung.Value = 100
                   form.Hebesatz.Value = 400
                   Dim seen = Calculate(form)
                   Assert.Equal(2, seen.Count)
                   Assert.StartsWith("Teileinkünfteverfahren anwenden ?|", seen(0))
                   ' The trial version overwrites Hebesatz and Jahresüberschuss.
                   Assert.Equal(200.0, form.Hebesatz.Value)
                   Assert.Equal(100000.0, form.Jahresüberschuss.Value)
                   Dim fg = form.fg
                   Assert.True(fg.Visible)
                   Assert.Equal(151, fg.Rows.Count)
                   ' Trade tax: (100.000 - 24.500) * 3,5 % * 200 % and 100.000 * 3,5 % * 200 %.
                   Assert.Equal(5285.0, fg(71, 2))
                   Assert.Equal(7000.0, fg(71, 3))
                   ' Corporate tax 15 % and its 5,5 % surcharge.
                   Assert.Equal(15000.0, fg(72, 3))
                   Assert.Equal(825.0, fg(73, 3))
                   Assert.Equal(22825.0, fg(74, 3))
                   ' Income tax 2015 on 100.000: 0,42 * 100.000 - 8.261,29, whole euros.
                   Assert.Equal(33738.0, fg(76, 2))
                   Assert.Equal(33738.0, fg(76, 4))
                   ' KapGes: 60 % of the payout 77.175 (100.000 - 7.000 - 15.825) is 46.305.
                   Assert.Equal(11285.0, fg(76, 3))
                   ' Trade tax credit: 3,8 * 2.642,5, capped at the trade tax.
                   Assert.Equal(-5285.0, fg(79, 2))
                   Assert.Equal(0.0, fg(79, 3))
                   Assert.Equal(1564.915, CDbl(fg(81, 2)), 6)
                   Assert.Equal(34730.675, CDbl(fg(85, 3)), 6)
                   Assert.Equal("Keine Anwendung der Zinsschranke !", fg(115, 1))
               End Sub)
    End Sub

    <Fact>
    Public Sub HoldingOver100IsRefused()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.Beteiligung.Value = 120
                   Dim seen = Calculate(form)
                   Assert.Single(seen)
                   Assert.Equal("Beteiligung muß <= 100 % sein", form.TTs.Text)
                   Assert.Equal(Drawing.Color.FromArgb(255, 160, 122), form.Beteiligung.BackColor)
                   Assert.False(form.fg.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResultViewsShowTheRowsTheyName()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   Calculate(form)
                   Dim fg = form.fg
                   Dim endeSteuernGesellschaft = CInt(UI.Field(form, "endeSteuernGesellschaft"))
                   Assert.Equal(0, fg.Rows(10).Height)
                   Assert.Equal(20, fg.Rows(74).Height)
                   Assert.Equal(0, fg.Rows(89).Height)
                   form.combo5.SelectedIndex = 1
                   Assert.Equal(20, fg.Rows(2).Height)
                   Assert.Equal(0, fg.Rows(endeSteuernGesellschaft + 1).Height)
                   Assert.Equal(0, fg.Cols(4).Width)
                   form.combo5.SelectedIndex = 2
                   Assert.Equal(0, fg.Rows(endeSteuernGesellschaft).Height)
                   Assert.Equal(20, fg.Rows(endeSteuernGesellschaft + 2).Height)
                   form.combo5.SelectedIndex = 3
                   Assert.Equal(20, fg.Rows(102).Height)
                   Assert.Equal(0, fg.Rows(110).Height)
                   Assert.Equal(0, fg.Rows(74).Height)
                   Assert.Equal(85, fg.Cols(4).Width)
                   form.combo5.SelectedIndex = 4
                   Assert.Equal(20, fg.Rows(89).Height)
                   Assert.Equal(20, fg.Rows(141).Height)
                   Assert.Equal(0, fg.Rows(102).Height)
                   Assert.True(fg.Visible)
               End Sub)
    End Sub

    ''' <summary>A single person's surcharge starts above 972 of income tax, capped at 20 % of the excess.</summary>
    <Fact>
    Public Sub SurchargeUsesTheSinglePersonsThreshold()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.Beteiligung.Value = 1
                   form.Nübrige.Value = 16000
                   Calculate(form)
                   ' KapGes: income tax 2015 on 16.000 is 1.570; 5,5 % of it.
                   Assert.Equal(1570.0, form.fg(76, 3))
                   Assert.Equal(86.35, CDbl(form.fg(81, 3)), 6)
               End Sub)
    End Sub

    <Fact>
    Public Sub TradeTaxCreditCaps()
        Dim credit As Double
        ' Before 2008: 1,8 * measure, not capped at the trade tax.
        Gewsteuer1.anrechGewerbesteuer(2007, 10000, 0, 0, 1000, 500, 50000, 50000, credit)
        Assert.Equal(1800.0, credit, 6)
        ' Capped at the income tax share of the trade income.
        Gewsteuer1.anrechGewerbesteuer(2007, 10000, 0, 0, 2000, 5000, 20000, 100000, credit)
        Assert.Equal(2000.0, credit, 6)
        ' From 2008: 3,8 * measure, capped at the whole income tax where trade income is all.
        Gewsteuer1.anrechGewerbesteuer(2015, 3000, 0, 0, 1000, 10000, 60000, 50000, credit)
        Assert.Equal(3000.0, credit, 6)
        ' From 2008 also capped at the trade tax.
        Gewsteuer1.anrechGewerbesteuer(2015, 50000, 0, 0, 1000, 2000, 50000, 50000, credit)
        Assert.Equal(2000.0, credit, 6)
        ' The tax on the retained profit (28,25 %) counts as income tax from 2008.
        Gewsteuer1.anrechGewerbesteuer(2015, 0, 10000, 0, 1000, 10000, 50000, 50000, credit)
        Assert.Equal(2825.0, credit, 6)
        ' No credit without trade income or income tax.
        Gewsteuer1.anrechGewerbesteuer(2015, 10000, 0, 0, 1000, 10000, 0, 50000, credit)
        Assert.Equal(0.0, credit)
        Gewsteuer1.anrechGewerbesteuer(2007, 0, 10000, 0, 1000, 10000, 50000, 50000, credit)
        Assert.Equal(0.0, credit)
    End Sub

    ''' <summary>2007, joint filing with progression income: the 45 % zone starts above 250.000 a person.</summary>
    <Fact>
    Public Sub JointFilingIn2007BelowTheTopZoneKeepsTheTariff()
        Dim tax, surcharge As Single
        ' A person: 150.000 with progression income, 140.000 without; 0,42 * 150.000 - 7.914 = 55.086.
        EstModul1.EstModul(Nothing, 280000, 20000, 2, 2007, tax, surcharge, 100000, 0, 0, 0, 0)
        Assert.Equal(2 * Fix(140000 * 55086.0 / 150000), CDbl(tax))
    End Sub

    <Fact>
    Public Sub InterestLimitReportsTheUsedCarryforward()
        Dim limit As Double
        Dim used As Double = 123
        ' EBITDA 24.700.000: 30 % leave room above the net interest of 4.500.000 and the
        ' carryforward of 1.000.000, which is used in full.
        Zinsschranken_Modul.Zinsschranke_Berechnen(20000000, 5000000, 500000, 200000, 1000000, 0, 0, limit, used, 2015, 0, New C1.Win.C1FlexGrid.C1FlexGrid(), 2)
        Assert.Equal(-1000000.0, limit)
        Assert.Equal(1000000.0, used)
    End Sub
End Class
