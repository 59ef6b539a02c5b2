' Handles the form's lifecycle and file menu: startup setup, Enter-key navigation, opening, new,
' save and save-as, and the unsaved-data prompt on close. The save paths share state: Dateiname
' holds the current file, and abbruch records whether the last save attempt was cancelled or
' failed. speichern writes straight to Dateiname when it is set and otherwise goes through
' speichernunter, which asks for a path first. Both paths end in speicherkern. The closing handler
' reads abbruch after calling speichern to decide whether the form may close.
Imports System.io
Imports C1.C1Excel
Imports C1.C1Pdf
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when datenänderung is set; with no pending changes the form closes without a
    ''' prompt.
    ''' </summary>
    Private Sub Form1_formclosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If datenänderung Then
            Dim message As String 'Definition Variable für Meldungstext
            Dim title As String = "Beenden"  'Definition Variable für Titelleiste
            Dim style As MsgBoxStyle 'Definition Variable für Meldungstyp
            ' ControlChars.Cr twice puts a blank line between the warning and the question in the
            ' message box.
            message = "Nicht gespeicherte Daten gehen beim Beenden des Programms verloren." & ControlChars.Cr & ControlChars.Cr & "Möchten Sie Ihre Daten speichern ?" 'Definition Meldungstext
            style = MsgBoxStyle.YesNoCancel 'Definition Message-Box
            Dim antwort = (MsgBox(message, style, title)) 'Abfrage Antwort
            ' There are three outcomes. Cancel keeps the form open. No ends the whole application
            ' at once with End, skipping the remaining close handling and discarding changes. Yes
            ' saves first and closes only if that save succeeded.
            If antwort = MsgBoxResult.Cancel Then 'Bedingung = Abbruch-Button gedrückt
                ' Setting e.Cancel aborts the close, so the form stays open with its data intact.
                e.Cancel = True
            ElseIf antwort = MsgBoxResult.No Then 'Bedingung =  Nein-Button gedrückt
                End
            ElseIf antwort = MsgBoxResult.Yes Then 'Bedingung =  Ja-Button gedrückt
                ' speichern must finish before abbruch is read, because abbruch is set by
                ' speichern or speichernunter during this call.
                speichern()
                ' The close is cancelled only when abbruch is True: the user cancelled Save As, or
                ' the save failed.
                If abbruch = True Then
                    e.Cancel = True
                End If
            End If 'End Antwort
        End If
    End Sub 'Form_FormClosing

    ''' <summary>
    ''' Prepares the data folder, configures tooltips, help and the result grid, resets the form via
    ''' neu, and shows the license state in the status bar. Everything runs in one Try block, so an
    ''' exception skips every later step and only shows a message box.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If no file exists at appdatapath, a directory is created there. DirectoryInfo.Create
            ' does nothing when the directory is already present, so repeated starts are harmless.
            If System.IO.File.Exists(appdatapath) Then
            Else
                Dim _Direktory As New System.IO.DirectoryInfo(appdatapath)
                _Direktory.Create()
            End If
            '--------------------------------------------------------------------------
            Me.Text = "Rechtsformvergleich * beispiel-software.example" ' Titelleiste
            ' KeyPreview lets the form's KeyDown handler see keys before the focused control does;
            ' Form1_Keydown depends on this to turn Enter into Tab.
            Me.KeyPreview = True
            Me.Location = New Point(0, 0)
            ToolTip1.Active = True
            ' Setting AutomaticDelay also resets AutoPopDelay, InitialDelay and ReshowDelay. It
            ' therefore has to come before the three explicit assignments below, or it would
            ' overwrite them.
            ToolTip1.AutomaticDelay = 0
            ' 32000 ms keeps a tooltip visible for about 32 seconds, long enough for the
            ' multi-line explanatory texts set below.
            ToolTip1.AutoPopDelay = 32000
            ToolTip1.InitialDelay = 1
            ToolTip1.ReshowDelay = 1
            ' Every tooltip text uses Chr(13) as a line break to split long explanations over
            ' several lines.
            ToolTip1.SetToolTip(GroupBox15, "Autor:" & Chr(13) & "Dipl.-Kfm. Steuerberater Max Beispiel" & Chr(13) & "www.beispiel-software.example")
            ToolTip1.SetToolTip(nabzBA, "Nicht abzugsfähige Betriebsausgaben ohne Ertragsteueraufwand." & Chr(13) & "Die nicht abzugsfähigen Betriebsausgaben wegen der Beachtung der Zinschranke" & Chr(13) & "werden gesondert ermittelt.")
            ToolTip1.SetToolTip(Gesgehalt, "Nachrichtlich: Die Gesellschaftergehälter in der Gesellschaft. Sie gelten bei PersGes. als Einkünfte aus Gewerbebetrieb." & Chr(13) & "Sofern sie als Aufwand gebucht worden sind, werden sie dem Gewinn wieder hinzugerechnet.")
            ToolTip1.SetToolTip(GesMiete, "Nachrichtlich: Der Miet- Pachtaufwand an die Gesellschafter für die Überlassung von Wirtschaftsgütern." & Chr(13) & "Sie gelten bei PersGes. als Einkünfte aus Gewerbebetrieb. Sofern sie als Aufwand gebucht worden sind," & Chr(13) & "werden sie dem Gewinn wieder hinzugerechnet.")
            ToolTip1.SetToolTip(GesZinsen, "Nachrichtlich: Ihre Zinseinnahmen für Ihr Gesellschafterdarlehen - haben als Aufwand den Jahresüberschuss der Gesellschaft gemindert" & Chr(13) & "Die Zinsen werden automatisch übertragen in das Register 'Privat': Zinseinnahmen aus der Kapitalgesellschaft." & Chr(13) & Chr(13) & "Ab 2009 gilt: Sofern die Beteiligung mindestens 10% beträgt, erfolgt die Tarif-Besteuerung." & Chr(13) & "Ansonsten erfolgt eine Versteuerung mit dem Abgeltungssteuersatz." & Chr(13) & "Das Programm nimmt die Prüfung und Zuordnung automatisch vor.")
            ToolTip1.SetToolTip(SonderergebnisA, "Geben Sie die Gesamtsumme der Sonderbetriebsausgaben aus dieser Gesellschaft ein - also Ausgaben," & Chr(13) & "die den Gesellschaftern im Zusammenhang mit ihrem Mitunternehmeranteil entstanden sind." & Chr(13) & "Bei Kapitalgesellschaften:" & Chr(13) & "Aus Vergleichsgründen sollten Sie im Register ´Privat I´ unter den Werbungskosten zu den Dividenden aus der Kapitalgesellschaft den gleichen Betrag des Gesellschafters einsetzen.")
            ' GroupBox4 and GroupBox5 get tooltips on the group itself, so the hint appears over
            ' the group's free area, not over its child controls.
            ToolTip1.SetToolTip(GroupBox4, "Die Hinzurechnungen / Kürzungen können alternativ über die" & Chr(13) & "Register '§8 GewStG' sowie '§9 GewStG' ermittelt werden.")
            ToolTip1.SetToolTip(GroupBox5, "Geben Sie die Gesamtsumme der Sonderbetriebsausgaben aus dieser Gesellschaft ein - also Ausgaben," & Chr(13) & "die den Gesellschaftern im Zusammenhang mit ihrem Mitunternehmeranteil entstanden sind." & Chr(13) & "Bei Kapitalgesellschaften:" & Chr(13) & "Aus Vergleichsgründen sollten Sie im Register ´Privat I´ unter den Werbungskosten zu den Dividenden aus der Kapitalgesellschaft den gleichen Betrag des Gesellschafters einsetzen.")
            ToolTip1.SetToolTip(SonderErgebnis, "Geben Sie Ihren Anteil am Gesamtbetrag ein. Die Angabe wird benötigt für die" & Chr(13) & "Ermittlung Ihres Anteils bei den Einkünften aus Gewerbebetrieb dieser Firma." & Chr(13) & "Bei Kapitalgesellschaften:" & Chr(13) & "Aus Vergleichsgründen sollten Sie im Register ´Privat I´ unter den Werbungskosten zu den Dividenden aus der Kapitalgesellschaft den gleichen Betrag des Gesellschafters einsetzen.")
            ' Pairs such as Hinzu and HinzuKap, or GesKürzung and GeskürzungKap, share the same
            ' text; changing one usually means changing its partner.
            ToolTip1.SetToolTip(Hinzu, "Die Hinzurechnungen zum Gewerbeertrag können auch im Register '§8 GewStG' ermittelt" & Chr(13) & "und von dort in dieses Feld übertragen werden.")
            ToolTip1.SetToolTip(HinzuKap, "Die Hinzurechnungen zum Gewerbeertrag können auch im Register '§8 GewStG' ermittelt" & Chr(13) & "und von dort in dieses Feld übertragen werden.")
            ToolTip1.SetToolTip(GesKürzung, "Die Kürzungen vom Gewerbeertrag können auch im Register '§9 GewStG' ermittelt" & Chr(13) & "und von dort in dieses Feld übertragen werden.")
            ToolTip1.SetToolTip(GeskürzungKap, "Die Kürzungen vom Gewerbeertrag können auch im Register '§9 GewStG' ermittelt" & Chr(13) & "und von dort in dieses Feld übertragen werden.")
            ToolTip1.SetToolTip(Hebesatz, "Der Hebesatz kann im Fall einer Zerlegung im Register 'Zerlegung' ermittelt" & Chr(13) & "und von dort in dieses Feld übertagen werden.")
            ToolTip1.SetToolTip(GroupBox14, "Angaben sind nur dann erforderlich, wenn die Bestimmungen bezüglich der Zinsschranke in der Gesellschaft zu beachten sind.")
            ToolTip1.SetToolTip(Zinsertrag, "Angaben sind nur dann erforderlich, wenn die Bestimmungen bezüglich der Zinsschranke in der Gesellschaft zu beachten sind.")
            ToolTip1.SetToolTip(Zinsaufwand, "Angaben sind nur dann erforderlich, wenn die Bestimmungen bezüglich der Zinsschranke in der Gesellschaft zu beachten sind." & Chr(13) & "Die Zinsen aus Gesellschafterdarlehen sind bei Personengesellschaften nicht zu berücksichtigen, da sie" & Chr(13) & "das zu versteuernde Einkommen nicht gemindert haben." & Chr(13) & "Bei KapGes. wird der hier eingetragene Zinsaufwand um die Zinsen für Gesellschafterdarlehen erhöht.")
            ToolTip1.SetToolTip(Afa, "Angaben sind nur dann erforderlich, wenn die Bestimmungen bezüglich der Zinsschranke in der Gesellschaft zu beachten sind.")
            ToolTip1.SetToolTip(GroupBox13, "Geben Sie für jede Gemeinde, in der Ihr Betrieb eine Betriebsstätte unterhält," & Chr(13) & "den jeweiligen Gewerbesteuerhebesatz der Gemeinde, die Summe aller Arbeitslöhne in der Betriebsstätte," & Chr(13) & "sowie die an die Gemeinde geleisteten Gewerbesteuervorauszahlungen für das Veranlagungsjahr an." & Chr(13) & "Daraus wird ein gewichteter Hebesatz für die Berechnung der Gewerbesteuer ermittelt." & Chr(13) & "Durch Drücken des Buttons 'übernehmen' wird der ermittelte Hebesatz in das Register 'Firma I'" & Chr(13) & "übertragen und der Berechnung zugrunde gelegt.")
            ToolTip1.SetToolTip(GSE, "Ihre anteiligen Einkünfte aus allen anderen Gewerbebetrieben (Einzelunternehmen u. Personengesellschaften)")
            ToolTip1.SetToolTip(GSEMessbetrag, "Ihr anteiliger Gewerbesteuermessbetrag aus allen anderen Gewerbebetrieben (Einzelunternehmen u. Personengesellschaften)." & Chr(13) & "Der Gewerbesteuermessbetrag wird mit dem Faktor 1,8 (bis 2007) bzw. 3,8 (ab 2008) auf die Einkommensteuer angerechnet.")
            ToolTip1.SetToolTip(antGewSteu, "Ihre anteilige Gewerbesteuer aus allen anderen Einzelunternehmen u. Personengesellschaften." & Chr(13) & "Es kann maximal die Gewerbesteuer auf die Einkommensteuer angerechnet werden.")
            ToolTip1.SetToolTip(ThesrücklageFirma, "Ab 2008 kann für nicht entnommene Gewinneinkünfte (unter weiteren Voraussetzungen)" & Chr(13) & "die Anwendung eines ermäßigten Steuersatzes von 28,25 % zuzüglich Solidaritätszuschlag u. ggf. Kirchensteuer" & Chr(13) & "beantragt werden. Der allgemeine Einkommensteuertarif kommt für diesen Teil der Gewinneinkünfte nicht zur Anwendung." & Chr(13) & "In späteren Jahren findet eine Nachversteuerung des bisher ermäßigt besteuerten Betrages statt.")
            ToolTip1.SetToolTip(übrigeKSO, "Übrige Kapitalerträge, für die die Abgeltungssteuer nicht gilt," & Chr(13) & "sondern der Einkommensteuertarif anzuwenden ist.")
            ToolTip1.SetToolTip(WKübrigeKSO, "Werbungskosten zu den übrigen Kapitalerträgen, für die die Abgeltungssteuer nicht gilt," & Chr(13) & "sondern der normale Einkommensteuertarif anzuwenden ist.")
            ToolTip1.SetToolTip(Zinsenübrige, "übrige Zinsen, die bis 2007 zu 100% tariflich zu versteuern sind und" & Chr(13) & "ab 2008 der Abgeltungssteuer unterliegen.")
            ToolTip1.SetToolTip(WKübrigeZinsen, "Werbungskosten zu den übrigen Zinsen, die bis 2007 zu 100% tariflich zu versteuern sind und" & Chr(13) & "ab 2008 die Abgeltungssteuer gilt. Somit sind ab 2008 keine Werbungskosten abzugsfähig.")
            ToolTip1.SetToolTip(combo4, "Die Kirchensteuer wird begrenzt auf einen maximalen Prozentsatz bezogen auf das zu versteuernde Einkommen.")
            ToolTip1.SetToolTip(Progeinkommen, "Arbeitslosengeld etc. : Die steuerfreien Beträge führen zu einer Erhöhung des Steuersatzes für das übrige zu versteuernde Einkommen." & Chr(13) & "Negative steuerfreie Einkünfte unter Progressionsvorbehalt mindern den Steuersatz für das übrige steuerpflichtige Einkommen.")
            ToolTip1.SetToolTip(combo6, "Erfolgswirksame Verbuchung 'Ja': Der Gewinn wird gem. § 15(1) S. 2 EStG um den gebuchten Aufwand erhöht." & Chr(13) & "Erfolgswirksame Verbuchung 'Nein': Der Gewinn wird nicht korrigiert.")
            ToolTip1.SetToolTip(combo7, "Erfolgswirksame Verbuchung 'Ja': Der Gewinn wird gem. § 15(1) S. 2 EStG um den gebuchten Aufwand erhöht." & Chr(13) & "Erfolgswirksame Verbuchung 'Nein': Der Gewinn wird nicht korrigiert.")
            ToolTip1.SetToolTip(combo8, "Erfolgswirksame Verbuchung 'Ja': Der Gewinn wird gem. § 15(1) S. 2 EStG um den gebuchten Aufwand erhöht." & Chr(13) & "Erfolgswirksame Verbuchung 'Nein': Der Gewinn wird nicht korrigiert.")
            ToolTip1.SetToolTip(GesgehaltA, "Geben Sie Ihren Anteil am Gesamtbetrag ein. Die Angabe wird benötigt für die" & Chr(13) & "Ermittlung Ihres Anteils bei den Einkünften aus Gewerbebetrieb dieser Firma.")
            ToolTip1.SetToolTip(GesMieteA, "Geben Sie Ihren Anteil am Gesamtbetrag ein. Die Angabe wird benötigt für die" & Chr(13) & "Ermittlung Ihres Anteils bei den Einkünften aus Gewerbebetrieb dieser Firma.")
            ToolTip1.SetToolTip(GesZinsenA, "Geben Sie Ihren Anteil am Gesamtbetrag ein. Die Angabe wird benötigt für die" & Chr(13) & "Ermittlung Ihres Anteils bei den Einkünften aus Gewerbebetrieb dieser Firma.")
            ToolTip1.SetToolTip(Gewerbebetrieb, "Die Angaben werden vom Programm für diesen Gewerbebetrieb automatisch berechnet.")
            ToolTip1.SetToolTip(Button2, "Die Hinzurechnungen werden automatisch für die Berechnung der Gewerbesteuer übernommen" & Chr(13) & "und in das Register 'Firma I' übertragen.")
            ToolTip1.SetToolTip(Button3, "Die Kürzungen werden automatisch für die Berechnung der Gewerbesteuer übernommen" & Chr(13) & "und in das Register 'Firma I' übertragen.")
            ToolTip1.SetToolTip(Button1, "Der ermittelte Hebesatz wird automatisch für die Berechnung der Gewerbesteuer übernommen" & Chr(13) & "und in das Register 'Firma I' übertragen.")
            ToolTip1.SetToolTip(combo9, "Optional:" & Chr(13) & "Sofern Sie 'Einkünfte berechnen' eingeben, ist die Direkteingabe der Einkünfte, Gewerbesteuer, anteiliger Messbetrag gesperrt." & Chr(13) & "Die Werte werden berechnet und übernommen.")
            ToolTip1.SetToolTip(GroupBox6, "Berechnen Sie oder geben Sie alternativ direkt ein: Die Einkünfte, Gewerbesteuer, anteiligen Gewerbesteuermessbetrag aus anderen, weiteren Mitunternehmerschaften" & Chr(13) & "Die Angaben werden benötigt für die Berechnung der Einkommensteuer sowie für die Gesamtsteuerbelastung.")
            ToolTip1.SetToolTip(GroupBox12, "Bei Personengesellschaften werden 2 Alternativen berechnet:" & Chr(13) & "a) Thesaurierungsvariante: Der nicht entnommenen Jahresüberschusses wird mit 28,25% besteuert." & Chr(13) & "b) Tarifvariante: Das gesamte Einkommen aus Gewerbebetrieb wird dem Tarifsteuersatz unterworfen.")
            ToolTip1.SetToolTip(DivÜbrige, "Die Dividenden unterliegen bis 2008 dem Halbeinkünfteverfahren." & Chr(13) & "Ab 2009 werden 100% der Einkünfte mit dem Abgeltungssteuersatz von 25% besteuert." & Chr(13) & "Sie können die Option wählen, mit ihrem persönlichen Einkommensteuersatz (tariflich) besteuert zu werden: §32d(4) EStG." & Chr(13) & "Das lohnt sich bei Steuersätzen unter 25%." & Chr(13) & "Die Werbungskosten können jedoch nicht geltend gemacht werden.")
            ToolTip1.SetToolTip(WKDiv, "Bis einschließlich 2008 werden 50% der Werbungskosten aufgrund des Halbeinkünfteverfahrens berücksichtigt." & Chr(13) & "Ab 2009 gilt die Abgeltungssteuer mit Option zur Tarifbesteuerung, sofern diese günstiger ist." & Chr(13) & "In beiden Fällen scheidet der Werbungskostenabzug aus.")
            ToolTip1.SetToolTip(ZinsKap, "Ab 2009 gilt: Sofern die Beteiligung mindestens 10% beträgt, erfolgt die Tarif-Besteuerung." & Chr(13) & "Ansonsten erfolgt eine Versteuerung mit dem Abgeltungssteuersatz." & Chr(13) & "Das Programm nimmt die Prüfung und Zuordnung automatisch vor.")
            ToolTip1.SetToolTip(H1, "Zinsaufwand (ohne Gesellschafterdarlehen) : Geben Sie hier den Zinsaufwand ohne die Zinsen aus dem Gesellschafterdarlehen ein." & Chr(13) & "Die Zinsen aus dem Gesellschfterdarlehen geben Sie gesondert im Register ´Firma I´ ein." & Chr(13) & "Bei der Hinzurechnung werden für die Personengesellschaft die Zinsen aus dem Gesellschafterdarlehen nicht berücksichtigt." & Chr(13) & "Grund: Sie wurden schon bei der Ermittlung des zvE wieder hinzugerechnet." & Chr(13) & "Bei der KapGes. werden die Zinsen aus dem Gesellschafterdarlehen jedoch bei der Gewerbesteuer wieder hinzugerechnet.")
            ToolTip1.SetToolTip(WKDivKap, "Aus Vergleichsgründen sollten Sie bei den Sonderbetriebsausgaben im Register ´Firma I´ einen analogen Betrag einsetzen." & Chr(13) & Chr(13) & "Bis einschließlich 2008 werden 50% der Werbungskosten aufgrund des Halbeinkünfteverfahrens berücksichtigt." & Chr(13) & "Ab 2009 gilt die Abgeltungssteuer mit Option zur Tarifbesteuerung. Die Werbungskosten werden jeweils nicht berücksichtigt." & Chr(13) & "Bei einer Beteiligung ab 25% oder aber einer Beteiligung ab 1% und Gehalt aus der Gesellschaft" & Chr(13) & "ist die Option zur Anwendung des Teileinkünfteverfahrens möglich §32d(2)Nr.3 EStG" & Chr(13) & "Die Optionen können Sie nach Auslösen des Berechnen-Buttons wählen.")
            ' Zinsvortrag and rb3, and likewise EBITDA_Vortrag and rb4, get identical texts, so
            ' the hint appears over both the field and its radio button.
            ToolTip1.SetToolTip(Zinsvortrag, "Die wegen der Zinsschranke in Vorjahren nicht abzugsfähigen Schuldzinsen")
            ToolTip1.SetToolTip(rb3, "Die wegen der Zinsschranke in Vorjahren nicht abzugsfähigen Schuldzinsen")
            ToolTip1.SetToolTip(EBITDA_Vortrag, "30% des steuerlichen EBITDA aus Vorjahren abzüglich der Nettozinsaufwendungen aus Vorjahren")
            ToolTip1.SetToolTip(rb4, "30% des steuerlichen EBITDA aus Vorjahren abzüglich der Nettozinsaufwendungen aus Vorjahren")
            ' The help file is looked up next to the executable, so Firmensteuern.chm must be
            ' installed in the program directory.
            HelpProvider1.HelpNamespace = My.Application.Info.DirectoryPath & "\Firmensteuern.chm"
            Me.Location = New Point(0, 0)
            ' The result grid is read-only; its contents come only from calculations.
            fg.AllowEditing = False
            ' The interest-limit block of rechnen lands in the result grid.
            fgZ = fg
            ' neu runs after all controls are configured and before the version check, so the form
            ' starts from a fresh, empty data set.
            Me.neu()
            'Versionscheck---------------------------------------------------
            Vollversionscheck()
            ' The status bar reads "Testversion" unless Vollversionscheck has set Vollversion.
            ' Otherwise it shows the registration text built from Reg(1) and Reg(2), joined by a
            ' space.
            If Vollversion = False Then
                ToolStripStatusLabel1.Text = "Testversion"
            Else
                ToolStripStatusLabel1.Text = "Registriert für " + Reg(1) + " " + Reg(2)
            End If
        Catch ex As Exception
            ' Only the exception message is shown, and the form still opens. Any setup steps after
            ' the failing statement were not carried out.
            MsgBox("Fehler: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes Enter behave like Tab across the whole form. This works only because KeyPreview is set
    ''' in Form1_Load.
    ''' </summary>
    Private Sub Form1_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' True moves focus forward to the next control in tab order.
            Me.ProcessTabKey(True)
            ' Marking the key as handled stops it from being processed further as a normal Enter
            ' press.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' öffnen loads the data first. The three calls after it then work on the values just loaded,
    ''' so this order has to stay.
    ''' </summary>
    Private Sub ÖffnenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ÖffnenToolStripMenuItem.Click
        öffnen()
        radioAuswahl()
        radioauswahl2()
        IhrAnteil()
    End Sub

    Private Sub ToolStripButtonSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonSpeichern.Click
        ' Moving focus to EG makes the control being edited lose focus, so its leave and
        ' validation handling runs and its value is committed before the data is written.
        EG.Focus()
        speichern()
    End Sub

    Private Sub ToolStripButtonNeu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonNeu.Click
        neu()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        speichern()
    End Sub

    Private Sub SpeichernUnterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeichernUnterToolStripMenuItem.Click
        speichernunter()
    End Sub

    ''' <summary>
    ''' Asks for a target file, stores it as the current file and saves. abbruch records whether the
    ''' user cancelled the dialog or the save failed.
    ''' </summary>
    Private Sub speichernunter()
        Try
            ' Both the description and the pattern are *.RFV, so the dialog lists only files with
            ' that extension.
            SaveFileDialog1.Filter = "(*.RFV)|*.RFV"
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                Dateiname = SaveFileDialog1.FileName
                ' The title joins the fixed program label, Programmname, a few spaces and the full
                ' path, which keeps the current file visible.
                Me.Text = "Rechtsformvergleich" & Programmname & "     " & Dateiname
                ' TTs is the status-bar label that also receives fehlertext on failure, so it
                ' shows either the current file or the last error.
                TTs.Text = Dateiname
                speicherkern()
                ' This is reached only if speicherkern returns without an exception. A failing
                ' save jumps to the catch, which sets abbruch.
                abbruch = False
            Else
                ' A dismissed dialog counts as cancelled. Nothing is written and the earlier
                ' Dateiname is kept.
                abbruch = True
            End If
        Catch
            ' Errors are shown only in the status bar and are not passed on; abbruch tells callers
            ' that nothing was saved.
            TTs.Text = fehlertext
            ' Because this catch handles errors itself, an exception from speicherkern here never
            ' reaches speichern's own catch block.
            abbruch = True
        End Try
    End Sub

    Private Sub NeuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NeuToolStripMenuItem.Click
        neu()
    End Sub

    ''' <summary>
    ''' Saves to the current file without asking if Dateiname is set, and otherwise goes through
    ''' speichernunter. Afterwards abbruch is False if data was written and True if the user
    ''' cancelled or the save failed, which Form1_formclosing relies on.
    ''' </summary>
    Private Sub speichern()
        Try
            If Dateiname <> "" Then
                ' Keeps the dialog's preset name in step with the current file, so a later Save As
                ' opens with that name filled in.
                SaveFileDialog1.FileName = Dateiname
                speicherkern()
                ' Reached only when speicherkern returns normally. An exception skips this line
                ' and sets abbruch in the catch block.
                abbruch = False
            Else
                ' With no current file, the Save As dialog opens with an empty name field.
                SaveFileDialog1.FileName = ""
                speichernunter()
            End If
        Catch
            ' This catch covers failures on the direct-save path. On the Save As path,
            ' speichernunter has already handled any error and set abbruch.
            TTs.Text = fehlertext
            abbruch = True
        End Try
    End Sub

End Class 'Form1
