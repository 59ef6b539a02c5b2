Imports Rechtsformvergleich

''' <summary>
''' Checks that saving and opening .RFV files carry the form's data. Save As goes through a file
''' dialog answered with a temp path, and a later plain save reuses that name without any dialog. A
''' set of saved fields is read back after the form is reset. Private members are reached through
''' UI.SetField, UI.Call_ and UI.Field to skip dialogs where the save path is not what is being
''' tested.
''' </summary>
Public Class FileTests
    Private Shared Function TempFile() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RFV")
    End Function

    <Fact>
    Public Sub SaveAsAsksForTheFileThenSaveWritesWithoutAsking()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   Dim path = TempFile()
                   form.Jahresüberschuss.Value = 70000
                   ' The only dialog seen is the file dialog; afterwards the status text and the
                   ' window title carry the chosen path.
                   Dim seen = UI.Answering(UI.FileDialog(path, "Save"), Sub() form.SpeichernUnterToolStripMenuItem.PerformClick())
                   Assert.Single(seen)
                   Assert.True(IO.File.Exists(path))
                   Assert.Equal(path, form.TTs.Text)
                   Assert.EndsWith(path, form.Text)
                   ' The file is deleted here so that its reappearance proves the next save wrote
                   ' it.
                   IO.File.Delete(path)
                   ' Any dialog would be cancelled; none appears, so the plain save used the
                   ' remembered name.
                   seen = UI.Answering(Function(f) UI.Press(f, "Cancel"), Sub() form.ToolStripButtonSpeichern.PerformClick())
                   Assert.Empty(seen)
                   Assert.True(IO.File.Exists(path))
                   IO.File.Delete(path)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenReadsBackEverySavedField()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   Dim path = TempFile()
                   form.combo1.Text = "2012"
                   form.Jahresüberschuss.Value = 123456.78
                   form.Beteiligung.Value = 40
                   form.H4.Value = 1500
                   form.AL2.Value = 2000
                   form.combo2.SelectedIndex = 1
                   form.combo7.SelectedIndex = 0
                   form.RadioButton2.Checked = True
                   form.AusschüttungEuro.Value = 9000
                   form.combo9.SelectedIndex = 1
                   form.rb4.Checked = True
                   form.EBITDA_Vortrag.Value = 777
                   ' Saving directly with Dateiname set skips the dialog. neu then clears the
                   ' fields, so each assertion below shows a value read from the file.
                   UI.SetField(form, "Dateiname", path)
                   UI.Call_(form, "speichern")
                   UI.Call_(form, "neu")
                   UI.Answering(UI.FileDialog(path, "Open"), Sub() form.ÖffnenToolStripMenuItem.PerformClick())
                   Assert.Equal("2012", form.combo1.Text)
                   Assert.Equal(123456.78, form.Jahresüberschuss.Value)
                   Assert.Equal(40.0, form.Beteiligung.Value)
                   Assert.Equal(1500.0, form.H4.Value)
                   Assert.Equal(2000.0, form.AL2.Value)
                   Assert.Equal(1, form.combo2.SelectedIndex)
                   Assert.Equal(0, form.combo7.SelectedIndex)
                   Assert.True(form.RadioButton2.Checked)
                   Assert.Equal(9000.0, form.AusschüttungEuro.Value)
                   Assert.Equal(1, form.combo9.SelectedIndex)
                   Assert.True(form.rb4.Checked)
                   Assert.Equal(777.0, form.EBITDA_Vortrag.Value)
                   Assert.Equal(path, form.TTs.Text)
                   ' A freshly opened file counts as unchanged.
                   Assert.False(CBool(UI.Field(form, "datenänderung")))
                   IO.File.Delete(path)
               End Sub)
    End Sub
End Class
