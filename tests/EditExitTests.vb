Imports System.Diagnostics
Imports Rechtsformvergleich

''' <summary>
''' Drives the Edit menu and the exit path of the main form through focus, clipboard and dialog
''' answers, pumping the message loop between steps so each change lands before it is checked. The
''' exit tests set the private change flag so closing asks first, then walk through Cancel, a
''' failing save and a working save using UI.Answering. Answering No cannot be tested inside this
''' process, so that case starts the program under mono and sends input with xdotool, waiting on
''' window titles before each step.
''' </summary>
Public Class EditExitTests
    ''' <summary>
    ''' Runs the message loop for about 200 ms (20 rounds of 10 ms) so focus moves, menu clicks and
    ''' clipboard writes are handled before the next step reads them.
    ''' </summary>
    Private Shared Sub Pump()
        For i = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    <Fact>
    Public Sub EditMenuActsOnTheFocusedField()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   form.Activate()
                   form.Jahresüberschuss.Text = "4711"
                   form.Jahresüberschuss.Focus()
                   Pump()
                   form.KopierenToolStripMenuItem.PerformClick()
                   Pump()
                   Assert.Equal("4711", Clipboard.GetText())
                   form.Beteiligung.Focus()
                   Pump()
                   form.EinfügenToolStripMenuItem.PerformClick()
                   Pump()
                   Assert.Equal("4711", form.Beteiligung.Text)
                   form.AusschneidenToolStripMenuItem.PerformClick()
                   Pump()
                   Assert.Equal("", form.Beteiligung.Text)
                   form.Jahresüberschuss.Focus()
                   Pump()
                   form.RückgängigToolStripMenuItem.PerformClick()
                   Pump()
                   ' Undo acts on the refocused Jahresüberschuss, not on Beteiligung, which the
                   ' cut just emptied.
                   Assert.Equal("471", form.Jahresüberschuss.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitWithChangesCancelStaysAndYesSavesFirst()
        UI.Run(Sub()
                   Dim form = UI.MainForm()
                   Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".RFV")
                   ' Sets the private change flag by reflection so closing has a question to ask.
                   UI.SetField(form, "datenänderung", True)
                   Dim seen = UI.Answering(Function(f) UI.Press(f, "Cancel"), Sub() form.BeendenToolStripMenuItem.PerformClick())
                   Assert.StartsWith("Beenden|", seen.Single())
                   Assert.True(form.Visible)

                   ' A failed save keeps the program open, to the known file or through Save As.
                   Dim missing = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"), "x.RFV")
                   ' abbruch is reset before each close attempt so that a value left by the
                   ' previous attempt cannot decide this one.
                   UI.SetField(form, "abbruch", False)
                   ' Yes answers the exit question, and the Save As dialog gets a path in a folder
                   ' that does not exist; two dialogs are seen and the form is not disposed.
                   seen = UI.Answering(Function(f) UI.Press(f, "Yes") OrElse UI.FileDialog(missing, "Save")(f), Sub() form.Close())
                   Assert.Equal(2, seen.Count)
                   Assert.False(form.IsDisposed)
                   UI.SetField(form, "abbruch", False)
                   UI.Answering(Function(f) UI.Press(f, "Yes"), Sub() form.Close())
                   Assert.False(form.IsDisposed)

                   ' With a writable known file name, Yes saves without a file dialog and the
                   ' close completes, which disposes the form.
                   UI.SetField(form, "Dateiname", path)
                   UI.Answering(Function(f) UI.Press(f, "Yes"), Sub() form.Close())
                   Assert.True(IO.File.Exists(path))
                   Assert.True(form.IsDisposed)
                   IO.File.Delete(path)
               End Sub)
    End Sub

    ''' <summary>No ends the program (VB's End), so it runs as its own process, driven as a user
    ''' drives it (xdotool): change a field, Datei > Beenden, answer No.</summary>
    <Fact>
    Public Sub ExitWithChangesNoEndsTheProgram()
        ' The test's own main form would carry the same title.
        UI.Run(Sub()
                   ' Setting a My.Forms entry to Nothing disposes that default instance, and
                   ' DoEvents lets the window go before xdotool searches the titles.
                   Rechtsformvergleich.My.MyProject.Forms.Form1 = Nothing
                   Application.DoEvents()
               End Sub)
        Dim start As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Rechtsformvergleich.exe") & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("LANG") = "de_DE.UTF-8"
        Using program = Process.Start(start)
            Try
                ' --sync blocks until a window title matches; the output lists one id per line,
                ' and the first one is used.
                Dim window = Xdo("search --sync --name ^Rechtsformvergleich").Split(ChrW(10))(0)
                Xdo("windowactivate --sync " & window & " sleep 2")
                ' The mouse positions are relative to the found window, so they depend on the
                ' form's layout; ctrl+a replaces the field's text before typing.
                Xdo("mousemove --window " & window & " 250 190 click 1 key ctrl+a type 4711")
                Xdo("key Tab mousemove --window " & window & " 37 14 click 1 sleep 1 mousemove --window " & window & " 80 163 click 1")
                Dim dialog = Xdo("search --sync --name ^Beenden$").Split(ChrW(10))(0)
                Xdo("windowactivate --sync " & dialog & " key Tab space")
                ' This is true only if answering the dialog ended the process within 10 s.
                Assert.True(program.WaitForExit(10000))
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    Private Shared Function Xdo(args As String) As String
        ' Output is read only after the tool exits; a hung xdotool is killed after 30 s.
        Using tool = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            If Not tool.WaitForExit(30000) Then tool.Kill()
            Dim output = tool.StandardOutput.ReadToEnd()
            Return output.Trim()
        End Using
    End Function
End Class
