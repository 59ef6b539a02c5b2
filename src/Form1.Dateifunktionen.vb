Imports C1.C1Excel
Imports C1.Win.C1FlexGrid
Imports C1.C1Pdf
Imports C1.Win.C1Input
Imports Microsoft.Win32
Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  Private Sub neu()
    GroupBox1.Focus()
    Me.Text = "Rechtsformvergleich" & Programmname
    datenänderung = False
    Dateiname = ""
    OpenFileDialog1.FileName = ""
    Try
      ' Defaults are not all zero: combo1 starts at index 11, combo6 to combo8 at index 1, and
      ' AusschüttungProz and BetGSE at 100.
      combo1.SelectedIndex = 11
      Jahresüberschuss.Value = 0
      Gesgehalt.Value = 0
      GesMiete.Value = 0
      GesZinsen.Value = 0
      nabzBA.Value = 0
      stfrErträge.Value = 0
      Bilanzkorrektur.Value = 0
      Hinzu.Value = 0
      HinzuKap.Value = 0
      GesKürzung.Value = 0
      GeskürzungKap.Value = 0
      Gewverlustvortrag.Value = 0
      Hebesatz.Value = 0
      Zinsertrag.Value = 0
      Zinsaufwand.Value = 0
      Afa.Value = 0
      H1.Value = 0
      H2.Value = 0
      H3.Value = 0
      H4.Value = 0
      H5.Value = 0
      H6.Value = 0
      H7.Value = 0
      H1E.Value = 0
      H2E.Value = 0
      H3E.Value = 0
      H4E.Value = 0
      H5E.Value = 0
      H6E.Value = 0
      H7E.Value = 0
      H8E.Value = 0
      SummeH1.Value = 0
      Zinsfreibetrag.Value = 0
      HinzuI.Value = 0
      sonstigeHinzu.Value = 0
      Zwi1.Value = 0
      K1.Value = 0
      K1E.Value = 0
      K2E.Value = 0
      K3E.Value = 0
      K4E.Value = 0
      K5.Value = 0
      K5E.Value = 0
      K7E.Value = 0
      K8E.Value = 0
      Kürzung.Value = 0
      HS1.Value = 0
      HS2.Value = 0
      HS3.Value = 0
      HS4.Value = 0
      HS5.Value = 0
      AL1.Value = 0
      AL2.Value = 0
      AL3.Value = 0
      AL4.Value = 0
      AL5.Value = 0
      VZ1.Value = 0
      VZ2.Value = 0
      VZ3.Value = 0
      VZ4.Value = 0
      VZ5.Value = 0
      GSE.Value = 0
      GSEMessbetrag.Value = 0
      SArbeit.Value = 0
      LuF.Value = 0
      ThesrücklageFirma.Value = 0
      DivÜbrige.Value = 0
      WKDiv.Value = 0
      übrigeKSO.Value = 0
      WKübrigeKSO.Value = 0
      VuVübrige.Value = 0
      sonstigeEinkünfte.Value = 0
      SA.Value = 0
      combo2.SelectedIndex = 0
      combo3.SelectedIndex = 0
      EstVErlustvortrag.Value = 0
      Nübrige.Value = 0
      combo4.SelectedIndex = 0
      HinzuII.Value = 0
      Proz1.Value = 0
      Proz2.Value = 0
      Proz3.Value = 0
      Proz4.Value = 0
      Proz5.Value = 0
      Proz6.Value = 0
      AL6.Value = 0
      VZ6.Value = 0
      Hebsatzzerlegung.Value = 0
      K5E.Value = 0
      antGewSteu.Value = 0
      Zinsenübrige.Value = 0
      WKübrigeZinsen.Value = 0
      Progeinkommen.Value = 0
      DivKap.Value = 0
      WKDivKap.Value = 0
      ZinsKap.Value = 0
      Beteiligung.Value = 0
      GesgehaltA.Value = 0
      GesMieteA.Value = 0
      GesZinsenA.Value = 0
      SonderErgebnis.Value = 0
      SonderergebnisA.Value = 0
      GSEFirma.Value = 0
      GSEMessbetrag.Value = 0
      GesmessbetragFirma.Value = 0
      antGewSteuFirma.Value = 0
      combo6.SelectedIndex = 1
      combo7.SelectedIndex = 1
      combo8.SelectedIndex = 1
      AusschüttungProz.Value = 100
      AusschüttungEuro.Value = 0
      RadioButton1.Checked = True
      NKap.Value = 0
      VuVKap.Value = 0
      combo9.SelectedIndex = 0
      GSEvorGewSt.Value = 0
      GewKorrektur.Value = 0
      HebsatzGSE.Value = 0
      BetGSE.Value = 100
      Zinsvortrag.Value = 0
      EBITDA_Vortrag.Value = 0
      ' Set before radioauswahl2 runs, so the reset always ends with Zinsvortrag editable and
      ' EBITDA_Vortrag zeroed and locked.
      rb3.Checked = True
      TTs.Text = ""

      fg.Visible = False
      combo5.Visible = False
      ' RadioButton1 and rb3 are already set above, so these calls act on the reset selections.
      radioAuswahl()
      radioauswahl2()
      TTs.Text = ""
      fg.Visible = False
      combo5.Visible = False
      TabC.SelectedIndex = 0
    Catch
      ' An exception stops the reset at the failing line, so every field after it keeps its old
      ' value.
      TTs.Text = fehlertext
    End Try
    ' Hidden again outside the Try, so a stale result grid stays hidden even when the reset failed
    ' partway.
    fg.Visible = False
    combo5.Visible = False
  End Sub

  ''' <summary>
  ''' Only one carryforward can hold a value at a time. The field that gets switched off is zeroed,
  ''' so an amount typed before switching does not remain hidden in the saved file.
  ''' </summary>
  Private Sub radioauswahl2()
    If rb3.Checked = True Then
      EBITDA_Vortrag.Value = 0
      Zinsvortrag.Enabled = True
      Zinsvortrag.ReadOnly = False
      EBITDA_Vortrag.Enabled = False
      EBITDA_Vortrag.ReadOnly = True

    Else
      Zinsvortrag.Value = 0
      Zinsvortrag.Enabled = False
      Zinsvortrag.ReadOnly = True
      EBITDA_Vortrag.Enabled = True
      EBITDA_Vortrag.ReadOnly = False

    End If
  End Sub
  ''' <summary>
  ''' Switching the carryforward type changes the inputs, so the shown result no longer matches
  ''' them. The change is flagged and the grid is hidden until it is recalculated.
  ''' </summary>
  Private Sub radiobuttonB_click(sender As Object, e As EventArgs) Handles rb4.Click, rb3.Click
    radioauswahl2()

    datenänderung = True
    fg.Visible = False
    combo5.Visible = False

  End Sub
  Private Sub speicherkern()
    z = 1
    Try
      ' Record numbers are positions in the file: each value goes to the record number z holds at
      ' that moment. Inserting, removing or reordering a line shifts every later record, so files
      ' written before no longer line up with the same order when read back. New values belong
      ' after the last one written here.
      FileOpen(1, SaveFileDialog1.FileName, OpenMode.Random) 'speichern

      ' z starts at 1 above; the combo index is always record 1.
      FilePutObject(1, combo1.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Jahresüberschuss.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, Gesgehalt.Value, z) 'speichern letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GesMiete.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GesZinsen.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, nabzBA.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, stfrErträge.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Bilanzkorrektur.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Hinzu.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GesKürzung.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Gewverlustvortrag.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Hebesatz.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Beteiligung.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, GesgehaltA.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GesMieteA.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GesZinsenA.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, SonderErgebnis.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, SonderergebnisA.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Zinsertrag.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Zinsaufwand.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Afa.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H1.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H2.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H3.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H4.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H5.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H6.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H7.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, H8E.Value, z) ' letzte Nummer dieses Opjects-------
      z = z + 1
      FilePutObject(1, sonstigeHinzu.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, K1.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, K1E.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, K2E.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, K3E.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, K4E.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, K5.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, K5E.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, K7E.Value, z) ' letzte Nummer dieses Opjects-------------
      z = z + 1
      FilePutObject(1, K8E.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, HS1.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, HS2.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, HS3.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, HS4.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, HS5.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AL1.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AL2.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AL3.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AL4.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AL5.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, VZ1.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, VZ2.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, VZ3.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, VZ4.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, VZ5.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GSE.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GSEMessbetrag.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, SArbeit.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, LuF.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, DivÜbrige.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, WKDiv.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, übrigeKSO.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, WKübrigeKSO.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, VuVübrige.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, sonstigeEinkünfte.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, SA.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo2.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo3.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, EstVErlustvortrag.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Nübrige.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, antGewSteu.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo4.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Zinsenübrige.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, WKübrigeZinsen.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, Progeinkommen.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo6.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo7.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo8.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, RadioButton1.Checked, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, RadioButton2.Checked, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AusschüttungProz.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, AusschüttungEuro.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, combo9.SelectedIndex, z) ' letzte Nummer dieses Opjects
      z = z + 1

      FilePutObject(1, GSEvorGewSt.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, GewKorrektur.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, HebsatzGSE.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      ' Values from here to the end were appended after the rest, so older files simply lack these
      ' trailing records.
      FilePutObject(1, HinzuKap.Value, z) ' letzte Nummer letzte Änderung
      z = z + 1
      FilePutObject(1, GeskürzungKap.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      ' Both radio states are written, two records for one choice, and the same goes for
      ' RadioButton1 and RadioButton2.
      FilePutObject(1, rb3.Checked, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, rb4.Checked, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, Zinsvortrag.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1
      FilePutObject(1, EBITDA_Vortrag.Value, z) ' letzte Nummer dieses Opjects
      z = z + 1

    Catch
      ' Any failing write ends the save here; records already written stay in the file, later ones
      ' are not written. The failure is passed on to the caller.
      FileClose(1)
      TTs.Text = fehlertext
      Throw
    End Try
    FileClose(1)
  End Sub
  Private Sub ToolStripButtonDrucken_Click(sender As Object, e As EventArgs) Handles ToolStripButtonDrucken.Click
    ' Formatting runs first so the grid is printed in its print layout.
    Druckformatierung()
    drucken()
  End Sub

  Private Sub drucken()

    Try
      Dim doc As System.Drawing.Printing.PrintDocument = fg.PrintParameters.PrintDocument
      Dim pd As Form = fg.PrintParameters.PrintPreviewDialog
      pd.Text = "Rechtsformvergleich"
      pd.StartPosition = FormStartPosition.Manual ' Set starting location as manual
      pd.WindowState = FormWindowState.Maximized ' Maximied the window.

      ' Resets the selection to the first cell before printing.
      fg.Select(0, 0, 0, 0)
      fg.PrintParameters.HeaderFont = New Font("Tahoma", 12, FontStyle.Bold)

      ' Margins are in hundredths of an inch: 50 is half an inch on the left, 180 is 1.8 inches at
      ' the bottom.
      With doc.DefaultPageSettings
        .Margins.Left = 50
        .Margins.Bottom = 180
        .Landscape = False
      End With
      Kopfzeile = docname

      ' Kopfzeile serves as both the document name and the page header.
      fg.PrintGrid(Kopfzeile, PrintGridFlags.ShowPreviewDialog, Kopfzeile, Fußzeile)
    Catch ex As Exception
      ' Print and preview errors are only reported here; the form stays usable.
      MsgBox("Fehler: " & ex.Message)
    End Try

  End Sub
End Class
