' Event handlers for the form's result grid fg, its inputs, menus and exports. Ergebnisdarstellung
' shows one section of fg by setting row heights to 0 according to combo5. The GotFocus and Leave
' handlers share wertalt, comboindexalt and tb. When an input has changed, they set datenänderung
' and hide fg and combo5. Only the next Ergebnisdarstellung call makes them visible again. The
' export and print handlers call Druckformatierung first, because it sets docname and Fußzeile,
' which the PDF, Excel and print paths then use.
Option Strict Off
Option Explicit On
Imports System.Math
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.C1Pdf
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Ergebnisdarstellung()
        Try

            ' Every row is first reset to height 20, so rows hidden by the previous view come back
            ' before the chosen view hides its own rows again.
            Dim ct As Integer
            For ct = 1 To fg.Rows.Count - 1
                fg.Rows(ct).Height = 20
            Next

            ' The row numbers below are fixed positions in the grid layout, and
            ' endeSteuernGesellschaft and endeSteuernGesellschafter bound the sections for views 1
            ' and 2; a change to the layout must move them together. An index past the last row
            ' jumps to the Catch and skips making the grid visible again.
            If combo5.SelectedIndex = 0 Then

                ' View 0 leaves only rows 70 to 86 visible, plus the fixed row 0.
                For ct = 1 To 69
                    fg.Rows(ct).Height = 0
                Next ct
                For ct = 87 To fg.Rows.Count - 1
                    fg.Rows(ct).Height = 0
                Next ct
                For ct = 1 To 3
                    fg.Cols(ct).Width = 0
                Next
                fg.Cols(1).Width = 215
                fg.Cols(2).Width = 85
                fg.Cols(3).Width = 85
                fg.Cols(4).Width = 85
                fg.Cols(5).Width = 0

            ElseIf combo5.SelectedIndex = 1 Then
                ' View 1 keeps rows 1 to endeSteuernGesellschaft and hides column 4, so it shows
                ' one column fewer than the other views.
                For ct = endeSteuernGesellschaft + 1 To fg.Rows.Count - 1
                    fg.Rows(ct).Height = 0
                Next ct

                fg.Cols(1).Width = 215
                fg.Cols(2).Width = 85
                fg.Cols(3).Width = 85
                fg.Cols(4).Width = 0
                fg.Cols(5).Width = 0

            ElseIf combo5.SelectedIndex = 2 Then
                ' View 2 shows rows endeSteuernGesellschaft + 2 to endeSteuernGesellschafter. The
                ' row directly after the company section is hidden as well.
                For ct = 1 To endeSteuernGesellschaft + 1
                    fg.Rows(ct).Height = 0
                Next ct

                For ct = endeSteuernGesellschafter + 1 To fg.Rows.Count - 1
                    fg.Rows(ct).Height = 0
                Next ct

                fg.Cols(1).Width = 215
                fg.Cols(2).Width = 85
                fg.Cols(3).Width = 85
                fg.Cols(4).Width = 85
                fg.Cols(5).Width = 0

            ElseIf combo5.SelectedIndex = 3 Then
                ' View 3 shows rows 102 to 139, except rows 110 and 112.
                For ct = 1 To 101
                    fg.Rows(ct).Height = 0
                Next ct
                For ct = 140 To fg.Rows.Count - 1
                    fg.Rows(ct).Height = 0
                Next ct

                fg.Rows(110).Height = 0
                fg.Rows(112).Height = 0

                fg.Cols(1).Width = 215
                fg.Cols(2).Width = 85
                fg.Cols(3).Width = 85
                fg.Cols(4).Width = 85
                fg.Cols(5).Width = 0


            ElseIf combo5.SelectedIndex = 4 Then
                ' Row 70's alignment is set only here and is not reset by the other views, so it
                ' stays centered in view 0 once view 4 has been shown. View 4 leaves rows 89 to
                ' 101 and rows from 141 on visible.
                fg.Rows(70).TextAlign = TextAlignEnum.CenterCenter
                For ct = 1 To 88
                    fg.Rows(ct).Height = 0
                Next ct
                For ct = 102 To 140
                    fg.Rows(ct).Height = 0
                Next ct

                fg.Cols(1).Width = 215
                fg.Cols(2).Width = 85
                fg.Cols(3).Width = 85
                fg.Cols(4).Width = 85
                fg.Cols(5).Width = 0
            End If

            ' Collapses the selection to the top-left cell so no highlighted range remains on the
            ' redrawn view.
            fg.Select(0, 0, 0, 0)

            ' This is the point that undoes the hiding done by the Leave handlers. It is reached
            ' only if every row index above exists.
            fg.Visible = True
            combo5.Visible = True

        Catch
            TTs.Text = fehlertext
        End Try
    End Sub


    Private Sub combo5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo5.SelectedIndexChanged

        ' Each change of view rebuilds the row heights from scratch through Ergebnisdarstellung.
        Ergebnisdarstellung()

    End Sub

    Private Sub TextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hebesatz.Leave, Gewverlustvortrag.Leave, GesKürzung.Leave, _
            Jahresüberschuss.Leave, GesZinsen.Leave, GesMiete.Leave, Gesgehalt.Leave, H1.Leave, Zinsfreibetrag.Leave, _
            H7E.Leave, H6E.Leave, H5E.Leave, H4E.Leave, H3E.Leave, H2E.Leave, H1E.Leave, _
            H7.Leave, H6.Leave, H5.Leave, H4.Leave, H3.Leave, H2.Leave, sonstigeHinzu.Leave, H8E.Leave, _
            K5.Leave, K1E.Leave, K8E.Leave, K7E.Leave, K5E.Leave, K4E.Leave, K3E.Leave, K2E.Leave, K1.Leave, _
            Hebsatzzerlegung.Leave, HS1.Leave, VZ6.Leave, AL6.Leave, VZ5.Leave, VZ4.Leave, VZ3.Leave, VZ2.Leave, VZ1.Leave, _
            AL5.Leave, AL4.Leave, AL3.Leave, AL2.Leave, AL1.Leave, HS5.Leave, HS4.Leave, HS3.Leave, HS2.Leave, _
            Kürzung.Leave, EstVErlustvortrag.Leave, Progeinkommen.Leave, Beteiligung.Leave, _
            GesZinsenA.Leave, GesMieteA.Leave, GesgehaltA.Leave, SonderergebnisA.Leave, SonderErgebnis.Leave, _
            HebsatzGSE.Leave, GewKorrektur.Leave, GSEvorGewSt.Leave, BetGSE.Leave


        ' wertalt holds the text captured by TextBox_gotfocus for the same box, so GotFocus must
        ' have run before Leave. A text that CDbl cannot convert lands in the empty Catch, and no
        ' change is flagged.
        Try

            tb = CType(sender, System.Windows.Forms.TextBox)

            If wertalt <> "" And tb.Text <> "" Then
                ' When both texts are filled in, they are compared as numbers, so "5" and "5,0"
                ' count as equal under a German culture. Anything else is compared as text:
                ' clearing a box, or filling an empty one, counts as a change.
                If CDbl(wertalt) <> CDbl(tb.Text) Then
                    datenänderung = True

                    ' Hiding the grid and combo5 keeps results based on the old inputs out of view
                    ' until the view is redrawn.
                    fg.Visible = False
                    combo5.Visible = False

                End If
            Else
                If wertalt <> tb.Text Then
                    datenänderung = True

                    fg.Visible = False
                    combo5.Visible = False


                End If
            End If

        Catch
        End Try
    End Sub


    Private Sub TextBox_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hebesatz.GotFocus, Gewverlustvortrag.GotFocus, GesKürzung.GotFocus, _
            Jahresüberschuss.GotFocus, GesZinsen.GotFocus, GesMiete.GotFocus, Gesgehalt.GotFocus, H1.GotFocus, Zinsfreibetrag.GotFocus, _
            H7E.GotFocus, H6E.GotFocus, H5E.GotFocus, H4E.GotFocus, H3E.GotFocus, H2E.GotFocus, H1E.GotFocus, _
            H7.GotFocus, H6.GotFocus, H5.GotFocus, H4.GotFocus, H3.GotFocus, H2.GotFocus, sonstigeHinzu.GotFocus, H8E.GotFocus, _
            K5.GotFocus, K1E.GotFocus, K8E.GotFocus, K7E.GotFocus, K5E.GotFocus, K4E.GotFocus, K3E.GotFocus, K2E.GotFocus, K1.GotFocus, _
            Hebsatzzerlegung.GotFocus, HS1.GotFocus, VZ6.GotFocus, AL6.GotFocus, VZ5.GotFocus, VZ4.GotFocus, VZ3.GotFocus, VZ2.GotFocus, VZ1.GotFocus, _
            AL5.GotFocus, AL4.GotFocus, AL3.GotFocus, AL2.GotFocus, AL1.GotFocus, HS5.GotFocus, HS4.GotFocus, HS3.GotFocus, HS2.GotFocus, _
            Kürzung.GotFocus, EstVErlustvortrag.GotFocus, Progeinkommen.GotFocus, Beteiligung.GotFocus, _
            GesZinsenA.GotFocus, GesMieteA.GotFocus, GesgehaltA.GotFocus, SonderergebnisA.GotFocus, SonderErgebnis.GotFocus, _
            HebsatzGSE.GotFocus, GewKorrektur.GotFocus, GSEvorGewSt.GotFocus, BetGSE.GotFocus
        tb = CType(sender, System.Windows.Forms.TextBox)
        ' The text on entry is kept in the shared field wertalt for the comparison in
        ' TextBox_Leave.
        wertalt = tb.Text
    End Sub

    Private Sub combo_gotfocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo1.GotFocus, combo3.GotFocus, combo2.GotFocus, _
            combo4.GotFocus, combo6.GotFocus, combo8.GotFocus, combo7.GotFocus
        tk = CType(sender, System.Windows.Forms.ComboBox)
        ' The index on entry is kept in comboindexalt for combo_leave.
        comboindexalt = tk.SelectedIndex
    End Sub

    Private Sub combo_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo1.Leave, combo3.Leave, combo2.Leave, _
            combo4.Leave, combo6.Leave, combo8.Leave, combo7.Leave

        tk = CType(sender, System.Windows.Forms.ComboBox)
        ' comboindexalt <> Nothing is False when comboindexalt is 0, because Nothing is 0 for an
        ' Integer. A combo that started at index 0 therefore never sets datenänderung. A new index
        ' of 5 is never treated as a change either.
        If tk.SelectedIndex <> comboindexalt And tk.SelectedIndex <> 5 AndAlso comboindexalt <> Nothing Then
            datenänderung = True

            fg.Visible = False
            combo5.Visible = False

        End If
    End Sub
    ''' <summary>
    ''' Beteiligung appears to be a percentage: at 100, the four share fields take the company
    ''' values and are locked. At any other value they are unlocked but keep their last values.
    ''' </summary>
    Private Sub IhrAnteil()
        Try

            ' An empty Beteiligung is treated as 0, which takes the unlocked branch.
            If Beteiligung.Text = "" Then
                Beteiligung.Value = 0
            End If


            If Beteiligung.Value = 100 Then
                GesgehaltA.Value = Gesgehalt.Value
                GesMieteA.Value = GesMiete.Value
                GesZinsenA.Value = GesZinsen.Value
                SonderergebnisA.Value = SonderErgebnis.Value

                GesgehaltA.ReadOnly = True
                GesMieteA.ReadOnly = True
                GesZinsenA.ReadOnly = True
                SonderergebnisA.ReadOnly = True

                GesgehaltA.Enabled = False
                GesMieteA.Enabled = False
                GesZinsenA.Enabled = False
                SonderergebnisA.Enabled = False

            Else
                GesgehaltA.ReadOnly = False
                GesMieteA.ReadOnly = False
                GesZinsenA.ReadOnly = False
                SonderergebnisA.ReadOnly = False

                GesgehaltA.Enabled = True
                GesMieteA.Enabled = True
                GesZinsenA.Enabled = True
                SonderergebnisA.Enabled = True
            End If


        Catch
            TTs.Text = fehlertext
        End Try
    End Sub

    Private Sub Export_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Export.Click
        Try


            ' rh starts at 1 and counts visible rows, so the 39th visible row brings it to 40 and
            ' receives the "*" mark. Hidden rows after it keep rh at 40 and are marked too.
            Dim rh As Integer = 1
            TTs.BackColor = Nothing
            fg.Select(0, 0, 0, 0)
            Dim ct, cm As Integer
            Me.Cursor = Cursors.WaitCursor
            Dim zeilenProSeite As Integer = 40

            cm = fg.Cols.Count

            For ct = fg.Rows.Fixed To fg.Rows.Count - 1
                If fg.Rows(ct).Height > 0 Then rh = rh + 1
                fg.Rows(ct).UserData = IIf((rh Mod zeilenProSeite) = 0, "*", Nothing)
            Next
            ' Because cm equals the column count, ct Mod cm equals ct. The mark can only fall on
            ' column 0, and only when there are no fixed columns.
            For ct = fg.Cols.Fixed To fg.Cols.Count - 1
                fg.Cols(ct).UserData = IIf((ct Mod cm) = 0, "*", Nothing)
            Next

            ' Druckformatierung must run before FlexPdfCreator is built, because it sets docname,
            ' which is passed to the constructor.
            Druckformatierung()
            Dim pdf As FlexPdfCreator = New FlexPdfCreator(Me.fg, docname, Dateiname, False)

            pdf.Save(0)

            Me.Cursor = Cursors.Default

        Catch ex As System.Exception
            Me.Cursor = Cursors.Default
            MsgBox("Fehler: " & ex.Message)
        End Try

    End Sub

    Private Sub combo9_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles combo9.SelectedIndexChanged

        ' Index 0 unlocks the inputs that GSEBerechnen reads and locks its three results. Index 1
        ' reverses this so the results can be typed in directly. Any other index leaves the
        ' controls as they are.
        Select Case combo9.SelectedIndex
            Case 0
                GSEvorGewSt.ReadOnly = False
                GewKorrektur.ReadOnly = False
                HebsatzGSE.ReadOnly = False
                BetGSE.ReadOnly = False

                GSE.ReadOnly = True
                GSEMessbetrag.ReadOnly = True
                antGewSteu.ReadOnly = True

                GSEvorGewSt.Enabled = True
                GewKorrektur.Enabled = True
                HebsatzGSE.Enabled = True
                BetGSE.Enabled = True


                GSE.Enabled = False
                GSEMessbetrag.Enabled = False
                antGewSteu.Enabled = False

            Case 1
                GSEvorGewSt.ReadOnly = True
                GewKorrektur.ReadOnly = True
                HebsatzGSE.ReadOnly = True
                BetGSE.ReadOnly = True

                GSE.ReadOnly = False
                GSEMessbetrag.ReadOnly = False
                antGewSteu.ReadOnly = False


                GSEvorGewSt.Enabled = False
                GewKorrektur.Enabled = False
                HebsatzGSE.Enabled = False
                BetGSE.Enabled = False


                GSE.Enabled = True
                GSEMessbetrag.Enabled = True
                antGewSteu.Enabled = True

        End Select

    End Sub
    Private Sub GSEBerechnen()
        leeren()
        Dim GSEgesetz, gewSteuer As Double
        Dim verlustvortrag As Double
        Dim messbetrag As Double
        Dim eür As Integer
        Dim gewerbeertrag As Double
        Dim berechnungsmethode As Integer
        Dim nutzbarerVerlustvortrag As Double
        ' The value passed on is GSEvorGewSt plus GewKorrektur. The share in BetGSE is applied
        ' only afterwards, to the results.
        GSEgesetz = GSEvorGewSt.Value + GewKorrektur.Value
        ' Only gewSteuer and messbetrag are read below; the other results are not used.
        Call Gewsteuer1.Gewsteuer(Val(Str(combo1.Text)), 1, CStr(GSEgesetz), CStr(HebsatzGSE.Value), 2, gewSteuer, verlustvortrag, messbetrag, gewerbeertrag, berechnungsmethode, eür, nutzbarerVerlustvortrag)


        ' The text of combo1 is compared with 2008 as a number. Before that year, the computed
        ' gewSteuer is subtracted from the income before its share is taken. For example, with
        ' 100000, tax 14000 and a share of 50: before 2008 the result is 43000, and from 2008 it
        ' is 50000.
        If combo1.Text < 2008 Then
            GSE.Value = ((GSEvorGewSt.Value - gewSteuer) * BetGSE.Value) / 100
        Else
            GSE.Value = (GSEvorGewSt.Value * BetGSE.Value) / 100
        End If

        ' The measure amount and the tax are both scaled by the percentage: a messbetrag of 3000
        ' at 50 gives 1500.
        GSEMessbetrag.Value = (messbetrag * BetGSE.Value) / 100
        antGewSteu.Value = (gewSteuer * BetGSE.Value) / 100
    End Sub

    Private Sub ToolStripExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripExcel.Click
        Try

            Druckformatierung()
            ' This replaces the Fußzeile just set by Druckformatierung with Excel page-setup
            ' codes. &L and &R align left and right, &D inserts the date, and &P/&N give page and
            ' page count.
            Fußzeile = "&L" & Dateiname & Chr(13) & Fußtext & Chr(13) & "&D&RSeite: &P/&N"
            Kopfzeile = docname

            Excel_Export(fg, Excel_Speicherort, False)

            fg.Select(0, 0, 0, 0)

        Catch ex As System.Exception
            MsgBox("Fehler: " & ex.Message)
        End Try

    End Sub

    Private Sub DruckenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DruckenToolStripMenuItem.Click
        Druckformatierung()
        drucken()

    End Sub

    Private Sub Druckformatierung()
        Try

            docname = "Rechtsformvergleich"

            ' The date uses the short date pattern "d" of the current culture.
            Fußzeile = Fußtext & vbLf & Format(Date.Now, "d")
        Catch ex As Exception
            MsgBox("Fehler: " & ex.Message)
        End Try

    End Sub


    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Without unsaved changes the program ends at once. With changes, Cancel keeps it open, No
        ' ends without saving, and Yes saves first.
        If datenänderung = True Then
            Dim antwort = MsgBox("Nicht gespeicherte Daten gehen beim Beenden des Programms verloren." & vbCr & vbCr & "Möchten Sie Ihre Daten speichern ?" _
                                , MsgBoxStyle.YesNoCancel, "Beenden")
            If antwort = MsgBoxResult.Cancel Then
                Exit Sub
            ElseIf antwort = MsgBoxResult.No Then
                End
            ElseIf antwort = MsgBoxResult.Yes Then

                speichern()

                ' speichern sets abbruch when saving was abandoned; in that case the program stays
                ' open.
                If abbruch = True Then
                    Exit Sub
                End If

                End
            End If
        Else
            End
        End If
    End Sub

    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' With the wait flag True, the F1 key is sent to the focused control and processed before
        ' the call returns.
        My.Computer.Keyboard.SendKeys("{F1}", True)
    End Sub

    Private Sub KopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopierenToolStripMenuItem.Click
        ' All these menu items act on whichever control has focus. Home followed by Shift+End
        ' selects from the start to the end of the line.
        SendKeys.Send("{home}")
        SendKeys.Send("+({end})")  'bis zum Textende markieren
        SendKeys.Send("^(C)") ' Strg + C
    End Sub

    Private Sub EinfügenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinfügenToolStripMenuItem.Click
        SendKeys.Send("{home}")
        SendKeys.Send("+({end})")  'bis zum Textende markieren
        ' The pasted text replaces the whole line selected before it.
        SendKeys.Send("^(V)")
    End Sub

    Private Sub AusschneidenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AusschneidenToolStripMenuItem.Click
        SendKeys.Send("{home}")
        SendKeys.Send("+({end})")  ' bis zum Textende markieren
        SendKeys.Send("^(X)") ' Strg + X
    End Sub

    Private Sub RückgängigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RückgängigToolStripMenuItem.Click
        ' The undo item deletes the last character of the focused control's text.
        SendKeys.Send("{end}")
        SendKeys.Send("{Backspace}")
    End Sub
    Private Sub SonderergebnisA_lostfocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonderergebnisA.LostFocus

    End Sub

    Private Sub rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb4.CheckedChanged, rb3.CheckedChanged
        Try

            ' Both radio buttons raise the handler on one switch, and each call sets the same
            ' state from rb3. Only one of Zinsvortrag and EBITDA_Vortrag stays editable, and the
            ' other is reset to 0.
            If rb3.Checked = True Then
                Zinsvortrag.Enabled = True
                EBITDA_Vortrag.Value = 0
                EBITDA_Vortrag.Enabled = False

            Else
                EBITDA_Vortrag.Enabled = True
                Zinsvortrag.Value = 0
                Zinsvortrag.Enabled = False

            End If

        Catch ex As Exception
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub
    Private Sub WwwdalberacomToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WwwdalberacomToolStripMenuItem.Click
        Try
            ' Any error when starting the default handler for the address is ignored.
            System.Diagnostics.Process.Start("http://www.steuerprogramme.example")
        Catch
        End Try

    End Sub

End Class
