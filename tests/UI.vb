Imports System.Collections.Concurrent
Imports System.Globalization
Imports System.Threading
Imports Rechtsformvergleich

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test body on one long-lived thread in the de-DE culture, as the program runs: the
''' forms' default instances (My.Forms) belong to the thread that made them.
''' </summary>
Public Module UI
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                                Thread.CurrentThread.CurrentUICulture = New CultureInfo("de-DE")
                                For Each job In Work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The main form as the start makes it: My.Forms.Form1, shown and reset with Neu.</summary>
    Public Function MainForm() As Form1
        Dim form = Rechtsformvergleich.My.MyProject.Forms.Form1
        If Not form.Visible Then form.Show()
        Call_(form, "neu")
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Calls a private member of the form, as its handlers do.</summary>
    Public Function Call_(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public).Invoke(target, args)
    End Function

    ''' <summary>A private field of the form.</summary>
    Public Function Field(target As Object, name As String) As Object
        Return target.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(target)
    End Function

    Public Sub SetField(target As Object, name As String, value As Object)
        target.GetType().GetField(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(target, value)
    End Sub

    ''' <summary>Brings the tab page that holds the control to the front, as a user does.</summary>
    Public Sub ShowTab(c As Control)
        While Not TypeOf c Is TabPage
            c = c.Parent
        End While
        DirectCast(c.Parent, TabControl).SelectedTab = DirectCast(c, TabPage)
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the dialog's button with that text; True where there is one.</summary>
    Public Function Press(dialog As Control, text As String) As Boolean
        For Each c As Control In dialog.Controls
            If TypeOf c Is Button AndAlso c.Text = text Then
                DirectCast(c, Button).PerformClick()
                Return True
            End If
            If Press(c, text) Then Return True
        Next
        Return False
    End Function

    ''' <summary>Answers a file dialog: types the path as its file name and presses the button.</summary>
    Public Function FileDialog(path As String, button As String) As Func(Of Form, Boolean)
        Return Function(f)
                   For Each c As Control In f.Controls
                       If c.GetType() Is GetType(ComboBox) AndAlso DirectCast(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = path
                   Next
                   Return Press(f, button)
               End Function
    End Function

    ''' <summary>
    ''' Answers the next modal dialogs: each time one opens, answer gets it and closes it. Returns
    ''' the titles and texts of the dialogs it saw.
    ''' </summary>
    Public Function Answering(answer As Func(Of Form, Boolean), body As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible Then
                                           seen.Add(f.Text & "|" & DialogText(f))
                                           If answer(f) Then Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Function DialogText(f As Control) As String
        Dim text = ""
        For Each c As Control In f.Controls
            If TypeOf c Is Label Then text &= c.Text
            text &= DialogText(c)
        Next
        Return text
    End Function
End Module
