' Loads a saved comparison from a random-access file chosen by the user into the form's input
' controls, then recomputes the dependent results. Each control is filled from one record, and the
' record number z rises by one per read. Because of this, the order of the reads is the file
' layout: moving, inserting or removing a read shifts every later field onto the wrong record. Any
' failure during the reads is caught: the file is closed, the file name is cleared and an error
' text is shown instead.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Dateifunktionen"
    Private Sub öffnen()
        ' Random-mode record numbers start at 1, so the first read takes record 1. z is a shared
        ' field, so it must be reset before every load.
        z = 1
        Me.Focus()
        Try
            OpenFileDialog1.Filter = "(*.RFV)|*.RFV"
            ' A cancelled dialog skips all loading and goes straight to the final FileClose. The
            ' form then keeps its current values and file name.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dateiname = OpenFileDialog1.FileName
                ' Title and status text are set before any record is read. If a read then fails,
                ' both are replaced and the file name is dropped, so no later save writes the mixed
                ' fields into this file.
                Me.Text = "Rechtsformvergleich" & Programmname & "     " & Dateiname
                TTs.Text = Dateiname
                TabC.SelectedIndex = 0
                ' File number 1 is hard-coded. The Catch block and the final FileClose rely on
                ' this same number to release the handle.
                Microsoft.VisualBasic.FileSystem.FileOpen(1, OpenFileDialog1.FileName, OpenMode.Random)
                ' FileGetObject takes its value ByRef. Passing a property such as SelectedIndex
                ' makes VB copy the read value back into that property after the call, so the
                ' control itself is updated.
                FileGetObject(1, combo1.SelectedIndex, z) ' 1
                z = z + 1
                ' Each step reads record z, then moves z on by one. Jahresüberschuss is therefore
                ' record 2 and Gesgehalt record 3.
                FileGetObject(1, Jahresüberschuss.Value, z) ' 8.1.
                z = z + 1
                FileGetObject(1, Gesgehalt.Value, z) ' 8.1.1.
                z = z + 1
                FileGetObject(1, GesMiete.Value, z) ' 8.1.2.
                z = z + 1
                FileGetObject(1, GesZinsen.Value, z) ' 8.1.3.
                z = z + 1
                FileGetObject(1, nabzBA.Value, z) ' 8.1.4.
                z = z + 1
                FileGetObject(1, stfrErträge.Value, z) ' 8.1.5.
                z = z + 1
                FileGetObject(1, Bilanzkorrektur.Value, z) ' 8.1.6.
                z = z + 1
                FileGetObject(1, Hinzu.Value, z) ' 8.1.7.
                z = z + 1
                FileGetObject(1, GesKürzung.Value, z) ' 8.1.8.
                z = z + 1
                FileGetObject(1, Gewverlustvortrag.Value, z) ' 8.1.9.
                z = z + 1
                FileGetObject(1, Hebesatz.Value, z) ' 8.1.10.
                z = z + 1
                FileGetObject(1, Beteiligung.Value, z) ' 8.1.11.
                z = z + 1
                ' These three fields carry the same trailing labels as records 5 to 7 but are
                ' separate controls. They occupy records 15 to 17.
                FileGetObject(1, GesgehaltA.Value, z) ' 8.1.1.
                z = z + 1
                FileGetObject(1, GesMieteA.Value, z) ' 8.1.2.
                z = z + 1
                FileGetObject(1, GesZinsenA.Value, z) ' 8.1.3.
                z = z + 1
                ' SonderErgebnis and SonderergebnisA are read as two consecutive records, 18 and
                ' 19.
                FileGetObject(1, SonderErgebnis.Value, z) ' 8.2.
                z = z + 1
                FileGetObject(1, SonderergebnisA.Value, z) ' 8.2.
                z = z + 1
                FileGetObject(1, Zinsertrag.Value, z) ' 8.3.
                z = z + 1
                FileGetObject(1, Zinsaufwand.Value, z)
                z = z + 1
                FileGetObject(1, Afa.Value, z)
                z = z + 1
                ' The H, K, HS, AL and VZ groups follow in fixed order. H1 sits at record 22.
                FileGetObject(1, H1.Value, z) ' 2.
                z = z + 1
                FileGetObject(1, H2.Value, z) ' 3.
                z = z + 1
                FileGetObject(1, H3.Value, z) ' 4.
                z = z + 1
                FileGetObject(1, H4.Value, z) ' 5.
                z = z + 1
                FileGetObject(1, H5.Value, z) ' 6.
                z = z + 1
                FileGetObject(1, H6.Value, z) ' 7.
                z = z + 1
                FileGetObject(1, H7.Value, z) ' 8.
                z = z + 1
                FileGetObject(1, H8E.Value, z) ' 8.
                z = z + 1
                FileGetObject(1, sonstigeHinzu.Value, z) ' 8.
                z = z + 1
                FileGetObject(1, K1.Value, z) ' 2.
                z = z + 1
                FileGetObject(1, K1E.Value, z)
                z = z + 1
                FileGetObject(1, K2E.Value, z)
                z = z + 1
                FileGetObject(1, K3E.Value, z)
                z = z + 1
                FileGetObject(1, K4E.Value, z) ' 3.
                z = z + 1
                FileGetObject(1, K5.Value, z)
                z = z + 1
                FileGetObject(1, K5E.Value, z)
                z = z + 1
                FileGetObject(1, K7E.Value, z)
                z = z + 1
                FileGetObject(1, K8E.Value, z) ' 4.
                z = z + 1
                FileGetObject(1, HS1.Value, z)
                z = z + 1
                FileGetObject(1, HS2.Value, z)
                z = z + 1
                FileGetObject(1, HS3.Value, z)
                z = z + 1
                FileGetObject(1, HS4.Value, z)
                z = z + 1
                FileGetObject(1, HS5.Value, z)
                z = z + 1
                FileGetObject(1, AL1.Value, z)
                z = z + 1
                FileGetObject(1, AL2.Value, z)
                z = z + 1
                FileGetObject(1, AL3.Value, z)
                z = z + 1
                FileGetObject(1, AL4.Value, z)
                z = z + 1
                FileGetObject(1, AL5.Value, z)
                z = z + 1
                FileGetObject(1, VZ1.Value, z)
                z = z + 1
                FileGetObject(1, VZ2.Value, z)
                z = z + 1
                FileGetObject(1, VZ3.Value, z)
                z = z + 1
                FileGetObject(1, VZ4.Value, z)
                z = z + 1
                FileGetObject(1, VZ5.Value, z)
                z = z + 1
                FileGetObject(1, GSE.Value, z)
                z = z + 1
                FileGetObject(1, GSEMessbetrag.Value, z)
                z = z + 1
                FileGetObject(1, SArbeit.Value, z)
                z = z + 1
                FileGetObject(1, LuF.Value, z)
                z = z + 1
                FileGetObject(1, DivÜbrige.Value, z)
                z = z + 1
                FileGetObject(1, WKDiv.Value, z)
                z = z + 1
                FileGetObject(1, übrigeKSO.Value, z)
                z = z + 1
                FileGetObject(1, WKübrigeKSO.Value, z)
                z = z + 1
                FileGetObject(1, VuVübrige.Value, z)
                z = z + 1
                FileGetObject(1, sonstigeEinkünfte.Value, z)
                z = z + 1
                FileGetObject(1, SA.Value, z)
                z = z + 1
                ' Selection indexes for combo2 and combo3 are read into the same record sequence
                ' as the numeric values. A mismatch in type or range surfaces as an exception and
                ' takes the Catch path.
                FileGetObject(1, combo2.SelectedIndex, z)
                z = z + 1
                FileGetObject(1, combo3.SelectedIndex, z)
                z = z + 1
                FileGetObject(1, EstVErlustvortrag.Value, z)
                z = z + 1
                FileGetObject(1, Nübrige.Value, z)
                z = z + 1
                FileGetObject(1, antGewSteu.Value, z)
                z = z + 1
                FileGetObject(1, combo4.SelectedIndex, z)
                z = z + 1
                FileGetObject(1, Zinsenübrige.Value, z)
                z = z + 1
                FileGetObject(1, WKübrigeZinsen.Value, z)
                z = z + 1
                FileGetObject(1, Progeinkommen.Value, z)
                z = z + 1
                FileGetObject(1, combo6.SelectedIndex, z) ' GmbH Gesellschafter
                z = z + 1
                FileGetObject(1, combo7.SelectedIndex, z) ' geringfügige Beteiligung
                z = z + 1
                FileGetObject(1, combo8.SelectedIndex, z) ' 6-Jahres-Beteiligung
                z = z + 1
                ' Checked states of the radio buttons are stored as records of their own. Both
                ' buttons of each pair are read, so the saved states are restored as stored.
                FileGetObject(1, RadioButton1.Checked, z) ' 7.2
                z = z + 1
                FileGetObject(1, RadioButton2.Checked, z) ' 7.2
                z = z + 1
                FileGetObject(1, AusschüttungProz.Value, z) ' 7.2.
                z = z + 1
                FileGetObject(1, AusschüttungEuro.Value, z)
                z = z + 1
                FileGetObject(1, combo9.SelectedIndex, z) ' GSE vor/lfd Jahr
                z = z + 1
                FileGetObject(1, GSEvorGewSt.Value, z)
                z = z + 1
                FileGetObject(1, GewKorrektur.Value, z)
                z = z + 1
                FileGetObject(1, HebsatzGSE.Value, z)
                z = z + 1
                FileGetObject(1, HinzuKap.Value, z)
                z = z + 1
                FileGetObject(1, GeskürzungKap.Value, z)
                z = z + 1
                ' rb3 and rb4 are read the same way as RadioButton1 and RadioButton2.
                FileGetObject(1, rb3.Checked, z)
                z = z + 1
                FileGetObject(1, rb4.Checked, z)
                z = z + 1
                FileGetObject(1, Zinsvortrag.Value, z)
                z = z + 1
                ' This is the last read, record 91. After it z is 92.
                FileGetObject(1, EBITDA_Vortrag.Value, z)
                z = z + 1
                ' fg and combo5 are hidden after every successful load, whatever state they were
                ' in before.
                fg.Visible = False
                combo5.Visible = False
                ' The change flag is cleared only after all records are in place, so the freshly
                ' loaded state starts out as unchanged.
                datenänderung = False
                ' The derived calculations run only after every input is loaded, so they see a
                ' complete, consistent set of values. They run in this fixed order:
                ' hinzurechnungA, then Kürzen, then zerlegung.
                hinzurechnungA()
                Kürzen()
                zerlegung()
            End If
        Catch
            ' The file is closed before the title and status are reset, so the handle is released
            ' even though the reads stopped partway.
            FileClose(1)
            ' The controls may already hold part of the file's data at this point. Clearing the
            ' name unbinds the form from the file that failed to load.
            Dateiname = ""
            Me.Text = "Rechtsformvergleich" & Programmname
            TTs.Text = fehlertext
        End Try
        ' This close runs on every path: after a successful load, after a cancelled dialog and
        ' after the Catch block.
        FileClose(1)
    End Sub
#End Region

End Class
