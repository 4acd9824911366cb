' Routes the main form's toolbar buttons and menu items to shared action routines, so a button and
' its matching menu item both call the same method. Resize handlers rebuild gradient bitmaps for
' three panels and two labels from the shared colors _Public.clrGadient1 and clrGadient2.
' mnuConfigure_Click pushes those colors and the others back onto the controls after the
' properties form closes. Selection, mouse and focus events keep the formatting buttons in step
' with the text under the caret, drawn flat when a style is on. Spell checking copies the subject
' and body into NetSpell checkers, with an undo point recorded first.
#Region " Imports "

Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Windows.Forms.Form
Imports System.Data.OleDb
Imports NetSpell.SpellChecker
Imports NetSpell.SpellChecker.Data
Imports System.Runtime.InteropServices
Imports KMMenuDesignerComponent.KMMenuDesignerComponent 'The KMMenuDesignerComponent
Imports KMMenuDesignerComponent.KMMenuDesignerComponent.CustomMenuBarDrawing 'The Paint Menu Bar Components
Imports System.Drawing.Drawing2D

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Font bar code     "

    ''' <summary>
    ''' Passes its own sender and event arguments on unchanged, so Delete_Click receives the menu
    ''' item as sender.
    ''' </summary>
    Private Sub mnuEditDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditDelete.Click
        Delete_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Repaints the custom menu bar through CustomMenuBarDrawing each time the form paints, so the
    ''' bar keeps its look after the form is invalidated.
    ''' </summary>
    Private Sub frmMain_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        CustomMenuBarDrawing.Paint_MenuBar(Me, MainMenu1)
    End Sub

    ''' <summary>
    ''' Recreates the menu bar brush on each resize as a horizontal gradient from the skinner's
    ''' MenuBarColor to LightSeaGreen; for MyBase.Resize the sender is the form itself.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        CustomMenuBarDrawing.CreateBrush(sender, CustomMenuBarDrawing.BrushStyle.Gradient, KmMenuSkinner1.MenuBarColor, Color.LightSeaGreen, Drawing2D.LinearGradientMode.Horizontal)
    End Sub

    ''' <summary>
    ''' Releases the brush object held by CustomMenuBarDrawing once the form has closed.
    ''' </summary>
    Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        CustomMenuBarDrawing.DeleteBrushObject()
    End Sub

    ''' <summary>
    ''' The gradient bitmap is sized to the panel, so it must be rebuilt whenever the panel changes
    ''' size or it would be stretched or tiled.
    ''' </summary>
    Private Sub Panel1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Resize
        SetPanel1Gradient()
    End Sub

    ''' <summary>
    ''' Paints a vertical gradient into a bitmap the size of Panel1 and makes it the background: for
    ''' a 200 by 40 panel the brush spans (0,0,200,40), with clrGadient2 on the top row and
    ''' clrGadient1 on the bottom.
    ''' </summary>
    Private Sub SetPanel1Gradient()
        ' A minimized or collapsed control reports a width or height of zero, and the Bitmap
        ' constructor throws ArgumentException for a zero size, so nothing is rebuilt in that
        ' case.
        If Panel1.Width > 0 And Panel1.Height > 0 Then
            Dim backimage As New Bitmap(Panel1.Width, Panel1.Height)
            Dim rectBackImage As New Rectangle(0, 0, Panel1.Width, Panel1.Height)
            Dim myGraph As Graphics = Graphics.FromImage(backimage)
            Dim GradientToPaint As New Drawing2D.LinearGradientBrush(rectBackImage, _Public.clrGadient2, _Public.clrGadient1, Drawing2D.LinearGradientMode.Vertical)
            myGraph.FillRectangle(GradientToPaint, rectBackImage) ' fill back in
            GradientToPaint.Dispose()
            myGraph.Dispose()
            ' The old image is kept until the new one is assigned, so the panel never points at a
            ' disposed bitmap; disposing it afterwards frees the previous gradient's memory on
            ' every resize.
            Dim oldImage As Image = Panel1.BackgroundImage
            Panel1.BackgroundImage = backimage
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the same kind of vertical gradient as SetPanel1Gradient, but with the colors
    ''' reversed: clrGadient1 at the top and clrGadient2 at the bottom.
    ''' </summary>
    Private Sub SetPanel3Gradient()
        If Panel3.Width > 0 And Panel3.Height > 0 Then
            Dim backimage As New Bitmap(Panel3.Width, Panel3.Height)
            Dim rectBackImage As New Rectangle(0, 0, Panel3.Width, Panel3.Height)
            Dim myGraph As Graphics = Graphics.FromImage(backimage)
            Dim GradientToPaint As New Drawing2D.LinearGradientBrush(rectBackImage, _Public.clrGadient1, _Public.clrGadient2, Drawing2D.LinearGradientMode.Vertical)
            myGraph.FillRectangle(GradientToPaint, rectBackImage) ' fill back in
            GradientToPaint.Dispose()
            myGraph.Dispose()
            Dim oldImage As Image = Panel3.BackgroundImage
            Panel3.BackgroundImage = backimage
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds Panel5's background as a horizontal gradient, running from clrGadient2 at the left
    ''' edge to clrGadient1 at the right.
    ''' </summary>
    Private Sub SetPanel5Gradient()
        If Panel5.Width > 0 And Panel5.Height > 0 Then
            Dim backimage As New Bitmap(Panel5.Width, Panel5.Height)
            Dim rectBackImage As New Rectangle(0, 0, Panel5.Width, Panel5.Height)
            Dim myGraph As Graphics = Graphics.FromImage(backimage)
            Dim GradientToPaint As New Drawing2D.LinearGradientBrush(rectBackImage, _Public.clrGadient2, _Public.clrGadient1, Drawing2D.LinearGradientMode.Horizontal)
            myGraph.FillRectangle(GradientToPaint, rectBackImage) ' fill back in
            GradientToPaint.Dispose()
            myGraph.Dispose()
            Dim oldImage As Image = Panel5.BackgroundImage
            Panel5.BackgroundImage = backimage
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds Label6's background as a horizontal gradient from clrGadient1 at the left to
    ''' clrGadient2 at the right, with the same zero-size guard and dispose order as the panel
    ''' routines.
    ''' </summary>
    Private Sub SetLabel6Gradient()
        If Label6.Width > 0 And Label6.Height > 0 Then
            Dim backimage As New Bitmap(Label6.Width, Label6.Height)
            Dim rectBackImage As New Rectangle(0, 0, Label6.Width, Label6.Height)
            Dim myGraph As Graphics = Graphics.FromImage(backimage)
            Dim GradientToPaint As New Drawing2D.LinearGradientBrush(rectBackImage, _Public.clrGadient1, _Public.clrGadient2, Drawing2D.LinearGradientMode.Horizontal)
            myGraph.FillRectangle(GradientToPaint, rectBackImage) ' fill back in
            GradientToPaint.Dispose()
            myGraph.Dispose()
            Dim oldImage As Image = Label6.BackgroundImage
            Label6.BackgroundImage = backimage
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Builds the same gradient as SetLabel6Gradient, for Label3.
    ''' </summary>
    Private Sub SetLabel3Gradient()
        If Label3.Width > 0 And Label3.Height > 0 Then
            Dim backimage As New Bitmap(Label3.Width, Label3.Height)
            Dim rectBackImage As New Rectangle(0, 0, Label3.Width, Label3.Height)
            Dim myGraph As Graphics = Graphics.FromImage(backimage)
            Dim GradientToPaint As New Drawing2D.LinearGradientBrush(rectBackImage, _Public.clrGadient1, _Public.clrGadient2, Drawing2D.LinearGradientMode.Horizontal)
            myGraph.FillRectangle(GradientToPaint, rectBackImage) ' fill back in
            GradientToPaint.Dispose()
            myGraph.Dispose()
            Dim oldImage As Image = Label3.BackgroundImage
            Label3.BackgroundImage = backimage
            If oldImage IsNot Nothing Then oldImage.Dispose()
        End If
    End Sub

    Private Sub Panel3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.Resize
        SetPanel3Gradient()
    End Sub

    Private Sub Panel5_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel5.Resize
        SetPanel5Gradient()
    End Sub

    ''' <summary>
    ''' One ToolTip instance serves every toolbar button: a tip appears after 1000 ms of hovering,
    ''' stays for 5000 ms, and takes 500 ms to show when the pointer moves to another button;
    ''' ShowAlways shows tips even while the form is not active.
    ''' </summary>
    Private Sub SetupHintBoxes()
        Dim tip As New ToolTip

        tip.AutoPopDelay = 5000
        tip.InitialDelay = 1000
        tip.ReshowDelay = 500
        tip.ShowAlways = True

        tip.SetToolTip(btnCopy, "Copy")
        tip.SetToolTip(btnCut, "Cut")
        tip.SetToolTip(btnDate, "Change Date")
        tip.SetToolTip(btnFind, "Find Memory")
        tip.SetToolTip(btnNew, "New Memory")
        tip.SetToolTip(btnOpen, "Open Memory")
        tip.SetToolTip(btnPaste, "Paste")
        tip.SetToolTip(btnSave, "Save Memory")
        tip.SetToolTip(btnFontBold, "Bold")
        tip.SetToolTip(btnFontItalic, "Italic")
        tip.SetToolTip(btnFontUnderline, "Underline")
        tip.SetToolTip(btnFont, "Change Font")
        tip.SetToolTip(btnBullet, "Bullets")
        tip.SetToolTip(btnMoveLeft, "Move Left")
        tip.SetToolTip(btnMoveRight, "Move Right")
        tip.SetToolTip(btnJustCenter, "Justify Center")
        tip.SetToolTip(btnJustLeft, "Justify Left")
        tip.SetToolTip(btnJustRight, "Justify Right")
        tip.SetToolTip(btnImgae, "Insert Image")
        tip.SetToolTip(btnHyperLink, "Insert Hyperlink")
        tip.SetToolTip(btnPrint, "Print Memory")
        tip.SetToolTip(btnCalendar, "Calendar View")
        tip.SetToolTip(btnSpellCheck, "Spell Checker")
    End Sub

    ''' <summary>
    ''' Each formatting button and its Format menu item call the same routine, so a change in
    ''' behavior belongs in that routine rather than in these handlers.
    ''' </summary>
    Private Sub btnFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFont.Click
        Font_Click()
    End Sub

    Private Sub btnFontBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontBold.Click
        FontBold_Click()
    End Sub

    Private Sub btnFontItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontItalic.Click
        FontItalic_Click()
    End Sub

    Private Sub btnFontUnderline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFontUnderline.Click
        FontUnderline_Click()
    End Sub

    Private Sub btnBullet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBullet.Click
        Bullet_Click()
    End Sub

    Private Sub btnMoveLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveLeft.Click
        MoveLeft_Click()
    End Sub

    Private Sub btnMoveRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveRight.Click
        MoveRight_Click()
    End Sub

    Private Sub btnJustLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJustLeft.Click
        JustLeft_Click()
    End Sub

    Private Sub btnJustCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJustCenter.Click
        JustCenter_Click()
    End Sub

    Private Sub btnJustRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJustRight.Click
        JustRight_Click()
    End Sub

    Private Sub txtInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles txtInfo.LinkClicked
        ' The link text goes to xdg-open, which opens it with whatever handler the desktop has for
        ' it (Mono cannot hand a URL to the shell itself).
        Process.Start("xdg-open", e.LinkText)
    End Sub

    ''' <summary>
    ''' The toolbar button and mnuInsertPicture both go through InsertImage_Click.
    ''' </summary>
    Private Sub btnImgae_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImgae.Click
        InsertImage_Click()
    End Sub

    Private Sub btnHyperLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHyperLink.Click
        InsertHyperlink_Click()
    End Sub

    Private Sub mnuInsertPicture_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertPicture.Click
        InsertImage_Click()
    End Sub

    Private Sub mnuInsertHyperlink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertHyperlink.Click
        InsertHyperlink_Click()
    End Sub

    Private Sub mnuFormatFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatFont.Click
        Font_Click()
    End Sub

    Private Sub mnuFormatBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatBold.Click
        FontBold_Click()
    End Sub

    Private Sub mnuFormatItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatItalic.Click
        FontItalic_Click()
    End Sub

    Private Sub mnuFormatUnderlin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatUnderlin.Click
        FontUnderline_Click()
    End Sub

    Private Sub mnuFormatBullets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatBullets.Click
        Bullet_Click()
    End Sub

    Private Sub mnuFormatMoveLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatMoveLeft.Click
        MoveLeft_Click()
    End Sub

    Private Sub mnuFormatMoveRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatMoveRight.Click
        MoveRight_Click()
    End Sub

    Private Sub mnuFormatAlignLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatAlignLeft.Click
        JustLeft_Click()
    End Sub

    Private Sub mnuFormatAlignCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatAlignCenter.Click
        JustCenter_Click()
    End Sub

    Private Sub mnuFormatAlignRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFormatAlignRight.Click
        JustRight_Click()
    End Sub

    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        Find_Click()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Print_Click()
    End Sub

    Private Sub mnuPageSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPageSetup.Click
        ' The chosen settings stay in PageSetupDialog1.PageSettings; mnuPrintPreview_Click copies
        ' them onto PrintDocument1.
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        Print_Click()
    End Sub

    ''' <summary>
    ''' Assigns the page setup to PrintDocument1 before the preview opens, so it carries the
    ''' settings chosen in mnuPageSetup_Click.
    ''' </summary>
    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        'set the document's default page settings
        PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings

        'bail out if the user clicks cancel
        If PrintPreviewDialog1.ShowDialog() = DialogResult.OK Then Print_Click()
    End Sub

    Private Sub btnCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalendar.Click
        CalendarView_Click()
    End Sub

    Private Sub mnuCalendarView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCalendarView.Click
        CalendarView_Click()
    End Sub

    Private Sub mnuFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFind.Click
        Find_Click()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        formAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the help page in the desktop's browser through xdg-open, as links in a memory open
    ''' (Mono cannot hand a file to the shell itself). The call returns at once.
    ''' </summary>
    Private Sub mnuContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuContents.Click
        ' Application.StartupPath has no trailing separator, so the slash is added before the file
        ' name.
        Process.Start("xdg-open", Application.StartupPath & "/RememberWhen.html")
    End Sub

    Private Sub mnuRandomMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRandomMemory.Click
        ' A fresh window is created on each click, so it does not keep any state from an earlier
        ' showing.
        Dim formMemoryOfTheDay As New frmMemoryOfTheDay
        ' The window reloads MemoryTable and MemoryRow; the memory on screen gets its own back.
        Dim OnScreenTable As DataTable = MemoryTable, OnScreenRow As DataRow = MemoryRow
        ' ShowDialog blocks until the window closes, so the saved table and row are restored only
        ' after it has finished with them.
        formMemoryOfTheDay.ShowDialog()
        MemoryTable = OnScreenTable : MemoryRow = OnScreenRow
    End Sub

    Private Sub mnuBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBrowse.Click
        Open_Click()
    End Sub

    Private Sub Label6_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label6.Resize
        SetLabel6Gradient()
    End Sub

    Private Sub Label3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.Resize
        SetLabel3Gradient()
    End Sub

    ''' <summary>
    ''' Records an undo point first, so the whole check can be undone as one step, then runs the
    ''' body text through Spelling2 and the subject through Spelling1; SetSaveButtons(True) runs
    ''' afterwards whether or not anything was corrected.
    ''' </summary>
    Private Sub SpellOrGrammarCheck_Click()
        AddUndoInfo()

        ' The checker receives txtInfo's plain Text, not its rich text, so no formatting is passed
        ' to it.
        Spelling2.Text = txtInfo.Text
        Spelling2.SpellCheck()

        Spelling1.Text = txtSubject.Text
        Spelling1.SpellCheck()

        SetSaveButtons(True)
    End Sub

    ''' <summary>
    ''' Automates a hidden Word instance through late binding: each non-empty box is copied through
    ''' the clipboard into a new document, checked, and copied back over the box's selection. The
    ''' subject gets a spelling check only; the body gets spelling and grammar. The clipboard's
    ''' earlier contents are lost.
    ''' </summary>
    Private Sub SpellOrGrammarCheck()
        Dim ObjNewDoc As Object
        Dim WordApp As Object '(Microsoft Word 11.0 Object Library)

        Try
            WordApp = New Word.Application

            With WordApp

                .Visible = False
                .WindowState = 0
                .Top = -3000    'hide word

                If txtSubject.Text <> "" Then
                    ObjNewDoc = WordApp.Documents.Add

                    ' With no selection the whole box is checked and replaced; with a selection,
                    ' only the selected part is sent to Word and only that part is overwritten
                    ' when the result is pasted back.
                    If txtSubject.SelectedText = "" Then
                        txtSubject.SelectAll()
                    End If

                    txtSubject.Copy()
                    ObjNewDoc.Content.Paste()
                    ObjNewDoc.Activate()
                    ObjNewDoc.CheckSpelling()
                    ObjNewDoc.Content.Copy()
                    ' Paste replaces the current selection, which is still the text that was
                    ' copied out, so the corrected text lands in the same place.
                    txtSubject.Paste()
                    ' Marking the document saved lets Close run without asking whether to save the
                    ' temporary document.
                    ObjNewDoc.Saved = True
                    ObjNewDoc.Close()
                End If

                If txtInfo.Text <> "" Then
                    ObjNewDoc = WordApp.Documents.Add

                    ' Same selection rule as for the subject: nothing selected means the whole
                    ' body is checked.
                    If txtInfo.SelectedText = "" Then
                        txtInfo.SelectAll()
                    End If

                    txtInfo.Copy()
                    ObjNewDoc.Content.Paste()
                    ObjNewDoc.Activate()
                    ObjNewDoc.CheckSpelling()
                    ObjNewDoc.CheckGrammar()
                    ObjNewDoc.Content.Copy()
                    'set up undo before applying changes.
                    AddUndoInfo()
                    txtInfo.Paste()
                    ObjNewDoc.Saved = True
                    ObjNewDoc.Close()
                End If

                ' Word is closed before the completion message, so the message does not appear
                ' while the hidden instance is still running.
                WordApp.Quit()
                MessageBox.Show("The spelling check is complete.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End With

        Catch ex As System.Runtime.InteropServices.COMException
            ' COM failures, including failure to create the Word application, show the install
            ' message; any other exception shows the generic one.
            MessageBox.Show("Microsoft Word must be installed for Spell/Grammer Check to run.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show("An error has occured.", "Spell Checker", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

        ' Runs after success and after either catch, so the save buttons are enabled in every
        ' outcome.
        SetSaveButtons(True)
    End Sub


    Private Sub btnSpellCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpellCheck.Click
        SpellOrGrammarCheck_Click()
    End Sub

    Private Sub mnuSpellChecker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSpellChecker.Click
        SpellOrGrammarCheck_Click()
    End Sub

    ''' <summary>
    ''' After the properties form closes, every color it may change is applied back to the controls.
    ''' The five gradient routines are called directly because they otherwise run only on resize,
    ''' and no resize happens here.
    ''' </summary>
    Private Sub mnuConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConfigure.Click
        formProperties.ShowForm()

        SetLabelColors()
        SetPanel1Gradient()
        SetPanel3Gradient()
        SetPanel5Gradient()
        SetLabel3Gradient()
        SetLabel6Gradient()

        txtInfo.BackColor = Papercolor
        txtInfo.ForeColor = clrPaperFont
        txtSubject.BackColor = Papercolor
        txtSubject.ForeColor = clrPaperFont
        TreeView1.BackColor = WorkspaceColor
        TreeView1.ForeColor = clrWorkSpaceFont
        lbMemCat.BackColor = WorkspaceColor
        lbMemCat.ForeColor = clrWorkSpaceFont
        txtEnterDate.BackColor = WorkspaceColor
        txtEnterDate.ForeColor = clrWorkSpaceFont

        ' Setting DictionaryFile alone does not load the words; Initialize must follow, so a
        ' language chosen in the properties form takes effect.
        WordDictionary1.DictionaryFile = SpellCheckLanuage
        WordDictionary1.Initialize()
    End Sub

    Private Sub mnuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUpdate.Click
        formUpgrade.ShowForm()
        ' GetCDKey runs only when the upgrade form closes with DialogResult OK; any other result
        ' leaves the current key as it is.
        If formUpgrade.DialogResult = Windows.Forms.DialogResult.OK Then GetCDKey()
    End Sub

    ''' <summary>
    ''' Enter in the subject line moves focus to the body instead of being typed, and Handled keeps
    ''' the key from reaching the subject box.
    ''' </summary>
    Private Sub txtSubject_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSubject.KeyDown
        If e.KeyCode = Keys.Enter Then
            ControlSetFocus(txtInfo)
            e.Handled = True
        End If
    End Sub

    Private Sub frmMain_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Keys.Enter converts to the carriage-return character, so any Enter key press that
        ' reaches the form's KeyPress is marked handled here.
        If e.KeyChar = Convert.ToChar(Keys.Enter) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Moving the caret or changing the selection refreshes the formatting buttons to match the new
    ''' position.
    ''' </summary>
    Private Sub txtInfo_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInfo.SelectionChanged
        SetFontButtons()
    End Sub

    ''' <summary>
    ''' Shows each style as on (Flat) or off (Standard) from the current selection. For a selection
    ''' inside bold, centered text, Bold and Justify Center turn flat and every other button is
    ''' standard. SelectionFont is Nothing when the selection spans more than one font, and then all
    ''' seven buttons are reset, including bullet and alignment.
    ''' </summary>
    Private Sub SetFontButtons()
        If txtInfo.SelectionFont IsNot Nothing Then
            If txtInfo.SelectionFont.Bold = True Then
                btnFontBold.FlatStyle = FlatStyle.Flat
            Else
                btnFontBold.FlatStyle = FlatStyle.Standard
            End If

            If txtInfo.SelectionFont.Italic = True Then
                btnFontItalic.FlatStyle = FlatStyle.Flat
            Else
                btnFontItalic.FlatStyle = FlatStyle.Standard
            End If

            If txtInfo.SelectionFont.Underline = True Then
                btnFontUnderline.FlatStyle = FlatStyle.Flat
            Else
                btnFontUnderline.FlatStyle = FlatStyle.Standard
            End If

            If txtInfo.SelectionBullet = True Then
                btnBullet.FlatStyle = FlatStyle.Flat
            Else
                btnBullet.FlatStyle = FlatStyle.Standard
            End If

            ' The three alignment tests are exclusive, so at most one justify button is flat at a
            ' time.
            If txtInfo.SelectionAlignment = HorizontalAlignment.Left Then
                btnJustLeft.FlatStyle = FlatStyle.Flat
            Else
                btnJustLeft.FlatStyle = FlatStyle.Standard
            End If

            If txtInfo.SelectionAlignment = HorizontalAlignment.Right Then
                btnJustRight.FlatStyle = FlatStyle.Flat
            Else
                btnJustRight.FlatStyle = FlatStyle.Standard
            End If

            If txtInfo.SelectionAlignment = HorizontalAlignment.Center Then
                btnJustCenter.FlatStyle = FlatStyle.Flat
            Else
                btnJustCenter.FlatStyle = FlatStyle.Standard
            End If
        Else
            btnFontBold.FlatStyle = FlatStyle.Standard
            btnFontItalic.FlatStyle = FlatStyle.Standard
            btnFontUnderline.FlatStyle = FlatStyle.Standard
            btnBullet.FlatStyle = FlatStyle.Standard
            btnJustLeft.FlatStyle = FlatStyle.Standard
            btnJustRight.FlatStyle = FlatStyle.Standard
            btnJustCenter.FlatStyle = FlatStyle.Standard
        End If
    End Sub

    ''' <summary>
    ''' Puts all seven formatting buttons back to Standard; the same reset as the Nothing branch of
    ''' SetFontButtons, without reading the selection.
    ''' </summary>
    Private Sub ClearFontButtons()
        btnFontBold.FlatStyle = FlatStyle.Standard
        btnFontItalic.FlatStyle = FlatStyle.Standard
        btnFontUnderline.FlatStyle = FlatStyle.Standard
        btnBullet.FlatStyle = FlatStyle.Standard
        btnJustLeft.FlatStyle = FlatStyle.Standard
        btnJustRight.FlatStyle = FlatStyle.Standard
        btnJustCenter.FlatStyle = FlatStyle.Standard
    End Sub

    ''' <summary>
    ''' Refreshes on mouse down as well as on selection change, so the buttons update when the click
    ''' leaves the selection where it was.
    ''' </summary>
    Private Sub txtInfo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtInfo.MouseDown
        SetFontButtons()
    End Sub

    ''' <summary>
    ''' Regaining focus restores the button states that ClearFontButtons removed when the box lost
    ''' focus.
    ''' </summary>
    Private Sub txtInfo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInfo.GotFocus
        SetFontButtons()
    End Sub

    Private Sub txtInfo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInfo.LostFocus
        ' Once the body loses focus the buttons no longer reflect its selection, so they are all
        ' shown as off.
        ClearFontButtons()
    End Sub

#End Region

End Class
