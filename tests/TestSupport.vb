Imports System.IO

''' <summary>
''' Shared test helpers: a fresh MyMemory.mdb beside the runner (Application.StartupPath), and a
''' driver that answers the next modal dialog or message box the code under test opens.
''' </summary>
Public Module TestSupport

    ''' <summary>Replaces MyMemory.mdb beside the runner with a new one made from the schema.</summary>
    Public Function FreshDatabase() As String
        Dim path As String = System.IO.Path.Combine(Application.StartupPath, "MyMemory.mdb")
        If File.Exists(path) Then File.Delete(path)
        Dim schema As String = System.IO.Path.Combine(Application.StartupPath, "MyMemory.sql")
        Dim info As New ProcessStartInfo("sqlite3", """" & path & """")
        info.RedirectStandardInput = True
        info.UseShellExecute = False
        Using p As Process = Process.Start(info)
            p.StandardInput.Write(File.ReadAllText(schema))
            p.StandardInput.Close()
            p.WaitForExit()
        End Using
        Return path
    End Function

    ''' <summary>
    ''' The program started on a fresh database (or on the one there), with the one-time setup that
    ''' frmMain runs on Activated done: Xvfb has no window manager to activate the window.
    ''' </summary>
    Public Function StartedMain(Optional ByVal fresh As Boolean = True) As RememberWhen.frmMain
        If fresh Then FreshDatabase()
        Dim main As New RememberWhen.frmMain
        main.Show()
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {EventArgs.Empty})
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs act, answering each modal form that opens meanwhile with the next of answers (in order):
    ''' each answer gets the form and closes it, e.g. by setting DialogResult or clicking a button.
    ''' Returns the forms' texts (title, then the text of their labels) in the order they opened.
    ''' </summary>
    Public Function WithDialogs(ByVal act As Action, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of String)
        Dim known As New HashSet(Of Form)
        For Each f As Form In Application.OpenForms
            known.Add(f)
        Next
        Dim nextAnswer As Integer = 0
        Dim timer As New Timer()
        timer.Interval = 50
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If Not known.Contains(f) AndAlso f.Visible AndAlso f.Modal Then
                                           known.Add(f)
                                           seen.Add(Describe(f))
                                           If nextAnswer < answers.Length Then
                                               Dim answer As Action(Of Form) = answers(nextAnswer)
                                               nextAnswer += 1
                                               answer(f)
                                           Else
                                               f.Close()
                                           End If
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>An answer that closes the dialog with the given result.</summary>
    Public Function Answer(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f As Form) f.DialogResult = result
    End Function

    Private Function Describe(ByVal f As Form) As String
        Dim text As New System.Text.StringBuilder(f.Text)
        ' Mono's message box draws its text itself, from a private field.
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field IsNot Nothing Then text.Append(" | ").Append(field.GetValue(f))
        AddTexts(f, text)
        Return text.ToString()
    End Function

    Private Sub AddTexts(ByVal parent As Control, ByVal text As System.Text.StringBuilder)
        For Each c As Control In parent.Controls
            If TypeOf c Is Label OrElse TypeOf c Is TextBoxBase Then text.Append(" | ").Append(c.Text)
            AddTexts(c, text)
        Next
    End Sub

End Module
