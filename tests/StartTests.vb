Imports Rechtsformvergleich

Public Class StartTests
    <Fact>
    Public Sub StartShowsTrialVersionAndDefaults()
        UI.Run(Sub()
                   ' Setting the My.Forms default instance to Nothing disposes any Form1 left by
                   ' an earlier test on the shared worker thread, so the next access builds a
                   ' fresh one.
                   Rechtsformvergleich.My.MyProject.Forms.Form1 = Nothing
                   Dim form = Rechtsformvergleich.My.MyProject.Forms.Form1
                   form.Show()
                   ' Pumps pending window messages so that work queued by showing the form has
                   ' finished before the asserts read it.
                   Application.DoEvents()
                   Assert.Equal("Testversion", form.ToolStripStatusLabel1.Text)
                   Assert.Equal("2015", form.combo1.Text)
                   Assert.Equal("0", form.Jahresüberschuss.Text)
                   Assert.Equal(8, form.TabC.TabPages.Count)
                   Assert.Equal(New Drawing.Point(0, 0), form.Location)
                   Assert.False(Vollversion)
               End Sub)
    End Sub

    <Fact>
    Public Sub NeuResetsChangedFieldsAndHidesGrid()
        UI.Run(Sub()
                   ' MainForm reuses the same default instance and resets it through neu, so the
                   ' changes below start from the defaults.
                   Dim form = UI.MainForm()
                   form.combo1.SelectedIndex = 3
                   form.Jahresüberschuss.Value = 5000
                   form.AusschüttungProz.Value = 40
                   form.BetGSE.Value = 20
                   form.combo6.SelectedIndex = 0
                   form.fg.Visible = True
                   ' PerformClick runs the menu's Click handler synchronously on this thread, so
                   ' the asserts below see its result directly.
                   form.NeuToolStripMenuItem.PerformClick()
                   Assert.Equal("2015", form.combo1.Text)
                   Assert.Equal(0.0, form.Jahresüberschuss.Value)
                   Assert.Equal(100.0, form.AusschüttungProz.Value)
                   Assert.Equal(100.0, form.BetGSE.Value)
                   Assert.Equal("Ja", form.combo6.Text)
                   Assert.False(form.fg.Visible)
               End Sub)
    End Sub
End Class
