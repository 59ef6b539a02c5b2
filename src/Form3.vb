''' <summary>
''' Dialog that lets the user choose how dividend income is taxed. On load it preselects rb1 from
''' the salary and holding-percentage values on Form1 and attaches explanatory tooltips. On OK it
''' writes the choice into berechnenaktion and Tariflich, which are declared outside this class, and
''' then closes.
''' </summary>
Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' rb1 alone decides berechnenaktion, while rb2 is read separately below, so both flags can
        ' be set together; this matches the four combinations named in the GroupBox tooltip.
        If rb1.Checked = True Then
            berechnenaktion = Einkunftsart.Teileinkünfteverfahren
        Else
            berechnenaktion = Einkunftsart.Tarif
        End If
        Tariflich = rb2.Checked
        Me.Close()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception while reading Form1 or setting tooltips is swallowed, and the dialog stays
        ' open with whatever was set up to that point.
        Try


            ' For example, a salary above 0 with a 1% holding, or no salary with a 25% holding,
            ' preselects rb1; no salary with a 10% holding leaves it clear.
            If (Form1.GesgehaltA.Value > 0 And Form1.Beteiligung.Value >= 1) Or Form1.Beteiligung.Value >= 25 Then
                rb1.Checked = True
            Else
                rb1.Checked = False
            End If
            ToolTip1.SetToolTip(rb1, "Bei Beteiligungen im Privatvermögen in Höhe von mindestens 25% oder aber" & Chr(13) & _
                "1% und beruflicher Betätigung für die Kapitalgesellschaft" & Chr(13) & _
                "kann zur Anwendung des Teileinkünfteverfahrens optiert werden: §32d(2)Nr.3 EStG." & Chr(13) & _
                "Die Dividende und die dazugehörigen Werbungskosten sind" & Chr(13) & _
                "dann jeweils zu 60% zu berücksichtigen." & Chr(13) & Chr(13) & _
                "Die Dividende wird somit behandelt wie bei einer Beteiligung im Betriebsvermögen !" & Chr(13) & Chr(13) & _
                "Die Option bezieht sich nur auf die Kapitaleinkünfte aus dieser Gesellschaft." & Chr(13) & _
                "Sie hat keine Wirkung für die übrigen, eingegebenen Kapitalerträge.")
            ToolTip1.SetToolTip(rb2, "Es kann optiert werden, daß alle Kapitaleinkünfte, die der Abgeltungssteuer unterliegen" & Chr(13) & _
                "tariflich besteuert werden: § 32d(2)Nr.4 EStG." & Chr(13) & _
                "Die dazugehörigen Werbungskosten kommen nicht zum Ansatz." & Chr(13) & Chr(13) & _
                 "Soweit gleichzeitig zum Teileinkünfteverfahren optiert wird, hat dies Vorrang." & Chr(13) & _
                 "Die Tarifbesteuerung ohne Ansatz der Werbungskosten gilt dann nur für die übrigen Kapitaleinkünfte.")
            ToolTip1.SetToolTip(GroupBox1, "Es handelt sich um 2 unabhängige Kombinationsfelder (Rechtsnormen)." & Chr(13) & _
                "Es sind somit 4 Kombinationen möglich.")
        Catch
        End Try
    End Sub

End Class
