Imports RememberWhen

''' <summary>The program's small dialogs, each reached through frmMain's menus.</summary>
Public Class FormsTests

    ''' <summary>
    ''' Runs steps once the dialog's own message loop is running again, so a box that the steps open
    ''' is answered by the next answer (the driver's timer does not fire while an answer runs).
    ''' </summary>
    Private Function Later(ByVal steps As Action(Of Form)) As Action(Of Form)
        ' BeginInvoke returns before the steps run, so the handler finishes at once and the queued
        ' steps run from the dialog's own message loop.
        Return Sub(f As Form) f.BeginInvoke(Sub() steps(f))
    End Function

    Private Sub Close(ByVal main As Form)
        WithDialogs(Sub() main.Close(), Answer(DialogResult.No))
    End Sub

    <Fact>
    Public Sub CategoryAddRefusesABlankNameThenAddsUnderTheSelectedNodeWithTheChosenIcon()
        Dim main = StartedMain()
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(0)
        ' The handlers are used in order: the add dialog's steps, then OK for the box that the
        ' blank name raises, then a click on the third picture in the icon dialog.
        Dim seen = WithDialogs(Sub() main.mnuCategoryAdd.PerformClick(),
                               Later(Sub(f As Form)
                                         Dim add = CType(f, frmCatAdd)
                                         ' The first OK has a blank name and must be refused.
                                         add.btnOK.PerformClick()
                                         add.txtNewCategory.Text = "Holidays"
                                         ' The image button opens the icon dialog, whose
                                         ' PictureBox3 click goes through the Protected OnClick.
                                         add.btnImage.PerformClick()
                                         add.btnOK.PerformClick()
                                     End Sub),
                               Answer(DialogResult.OK),
                               Sub(f As Form) GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(CType(f, frmSelectIcon).PictureBox3, {EventArgs.Empty}))
        Assert.StartsWith("Add a category", seen(0))
        ' The add dialog names the selected parent, All, between its other texts.
        Assert.Contains("| All |", seen(0))
        Assert.Contains("Category name cannot be blank", seen(1))
        Dim node = main.TreeView1.Nodes(0).Nodes(0)
        Assert.Equal("Holidays", node.Text)
        ' The third picture gives image index 2.
        Assert.Equal(2, node.ImageIndex)
        Close(main)
    End Sub

    <Fact>
    Public Sub CategoryDeleteShowsThePathAndOnlyOkDeletes()
        Dim main = StartedMain()
        AddCategory("Holidays", 0, 0, main.TreeView1)
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(0).Nodes(0)
        ' Cancel on the delete question must leave the category in place.
        Dim seen = WithDialogs(Sub() main.mnuCategoryDelete.PerformClick(), Answer(DialogResult.Cancel))
        ' The question names the category by its full path.
        Assert.Contains("All.Holidays", seen(0))
        Assert.Equal(1, main.TreeView1.Nodes(0).Nodes.Count)
        WithDialogs(Sub() main.mnuCategoryDelete.PerformClick(), Sub(f As Form) CType(f, frmCatDelete).btnOK.PerformClick())
        Assert.Equal(0, main.TreeView1.Nodes(0).Nodes.Count)
        Close(main)
    End Sub

    <Fact>
    Public Sub NewOpenFindAndCalendarAskAboutAnUnsavedMemoryAndCancelKeepsIt()
        Dim main = StartedMain()
        main.txtSubject.Text = "Picnic"
        ' Each of the four commands must ask once about the unsaved Picnic, and Cancel must leave
        ' it on screen.
        For Each item As MenuItem In {main.mnuFileNew, main.mnuFileOpen, main.mnuFind, main.mnuCalendarView}
            Dim seen = WithDialogs(Sub() item.PerformClick(), Answer(DialogResult.Cancel))
            Assert.Contains("save it before going on?", seen.Single())
            Assert.Equal("Picnic", main.txtSubject.Text)
        Next
        ' No drops the unsaved memory and clears the form.
        WithDialogs(Sub() main.mnuFileNew.PerformClick(), Sub(f As Form) CType(f, frmNotSavedContinue).btnNo.PerformClick())
        Assert.Equal("", main.txtSubject.Text)
        ' A stored memory whose save fails stays open: the calendar does not open over it.
        main.txtSubject.Text = "Picnic"
        main.txtInfo.Text = "Sandwiches"
        main.mnuFileSave.PerformClick()
        ' Clearing the subject of the stored memory makes the next save fail.
        main.txtSubject.Text = ""
        Dim refused = WithDialogs(Sub() main.mnuCalendarView.PerformClick(), Answer(DialogResult.OK))
        ' The refusal must be the only dialog, so the calendar did not open.
        Assert.Contains("A subject is required", refused.Single())
        Close(main)
    End Sub

    <Fact>
    Public Sub YesSavesTheMemoryBeforeANewOne()
        Dim main = StartedMain()
        main.txtSubject.Text = "Picnic"
        WithDialogs(Sub() main.mnuFileNew.PerformClick(), Sub(f As Form) CType(f, frmNotSavedContinue).btnYes.PerformClick())
        Assert.Equal("", main.txtSubject.Text)
        ' Yes wrote Picnic as the one memory row before the form was cleared.
        Assert.Equal(1, CInt(New OleDbCommand("select count(*) from Memory", cn).ExecuteScalar()))
        Close(main)
    End Sub

    <Fact>
    Public Sub ClosingAsksAboutAnUnsavedMemoryAndCancelKeepsTheWindowOpen()
        Dim main = StartedMain()
        main.txtSubject.Text = "Picnic"
        Dim seen = WithDialogs(Sub() main.Close(), Sub(f As Form) CType(f, frmNotSaved).btnCancel.PerformClick())
        Assert.Contains("save it before closing?", seen.Single())
        ' Cancel keeps the window open, and the later Close then disposes it.
        Assert.True(main.Visible)
        Close(main)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Dim main = StartedMain()
        Dim seen = WithDialogs(Sub() main.mnuAbout.PerformClick(), Sub(f As Form) CType(f, frmAbout).btnOK.PerformClick())
        ' The dialog's texts are read in the order title, version and name, and the version is
        ' taken from frmMain's assembly.
        Assert.Equal("About RememberWhen | Version " & GetType(frmMain).Assembly.GetName().Version.ToString & " | RememberWhen", seen.Single())
        Close(main)
    End Sub

    <Fact>
    Public Sub InsertHyperlinkPutsTheLinkIntoTheMemory()
        Dim main = StartedMain()
        WithDialogs(Sub() main.mnuInsertHyperlink.PerformClick(),
                    Sub(f As Form)
                        CType(f, frmInsertHyperLink).txtHyperLink.Text = "http://example.com"
                        CType(f, frmInsertHyperLink).btnOK.PerformClick()
                    End Sub)
        Assert.Contains("http://example.com", main.txtInfo.Text)
        ' Inserting a link marks the memory as changed.
        Assert.True(main.btnSave.Enabled)
        Close(main)
    End Sub

    <Fact>
    Public Sub UpdateRefusesTheKeyAndTheDemoStays()
        Dim main = StartedMain()
        ' The upgrade dialog's steps run later so that the refusal box raised by OK is answered
        ' OK, after which Cancel closes the dialog.
        Dim seen = WithDialogs(Sub() main.mnuUpdate.PerformClick(),
                               Later(Sub(f As Form)
                                         CType(f, frmUpgrade).txtCDKey.Text = "ABCD-1234-EFGH"
                                         CType(f, frmUpgrade).btnOK.PerformClick()
                                         CType(f, frmUpgrade).btnCancel.PerformClick()
                                     End Sub),
                               Answer(DialogResult.OK))
        ' seen(0) is the upgrade dialog, so the refusal is second.
        Assert.Contains("The CD key is not valid", seen(1))
        Assert.True(DemoVersion)
        ' The demo marker stays in the window title.
        Assert.EndsWith("... DEMO", main.Text)
        Close(main)
    End Sub

    <Fact>
    Public Sub HelpContentsOpensThePageInTheBrowserAndTheProgramStaysOpen()
        ' xdg-open hands an existing page to $BROWSER, here tests/browser, which writes it to $OPENED;
        ' XDG_DATA_DIRS hides the installed browsers' desktop files, which xdg-open would take first.
        Dim opened As String = IO.Path.Combine(Application.StartupPath, "opened")
        ' Any file left from an earlier run is deleted so the wait below cannot find a stale one.
        IO.File.Delete(opened)
        Environment.SetEnvironmentVariable("OPENED", opened)
        Environment.SetEnvironmentVariable("XDG_DATA_DIRS", Application.StartupPath)
        ' The browser script is located relative to the program's folder.
        Environment.SetEnvironmentVariable("BROWSER", IO.Path.GetFullPath(IO.Path.Combine(Application.StartupPath, "../../../browser")))
        Dim main = StartedMain()
        main.mnuContents.PerformClick()
        Dim wait As Stopwatch = Stopwatch.StartNew()
        ' The browser runs as a separate process, so the file is polled for up to 5 seconds.
        Do Until IO.File.Exists(opened) OrElse wait.ElapsedMilliseconds > 5000
            Threading.Thread.Sleep(100)
        Loop
        ' Help opens the page RememberWhen.html that sits next to the program.
        Assert.Equal(IO.Path.Combine(Application.StartupPath, "RememberWhen.html"), IO.File.ReadAllText(opened).Trim())
        Assert.True(main.Visible)
        Close(main)
    End Sub

End Class
