Imports System.IO

''' <summary>
''' Edits the personal word list, one word a line in DIC\Data\user.dic beside the program. The spell-check
''' dictionary loads that file on Initialize, so words kept here are no longer flagged.
''' </summary>
Partial Public Class frmEditUserDic

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Function UserDicPath() As String
        Return Application.StartupPath & "\DIC\Data\user.dic"
    End Function

    ''' <summary>
    ''' Modal: the list is read afresh each time, and written back only by OK.
    ''' </summary>
    Public Sub ShowForm()
        lstWords.Items.Clear()
        If File.Exists(UserDicPath()) Then
            For Each word As String In File.ReadAllLines(UserDicPath())
                If word.Trim() <> "" Then lstWords.Items.Add(word.Trim())
            Next
        End If
        txtWord.Text = ""
        Me.ShowDialog()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim word As String = txtWord.Text.Trim()
        If word <> "" AndAlso Not lstWords.Items.Contains(word) Then lstWords.Items.Add(word)
        txtWord.Text = ""
        ControlSetFocus(txtWord)
    End Sub

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        If lstWords.SelectedIndex >= 0 Then lstWords.Items.RemoveAt(lstWords.SelectedIndex)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim words As New List(Of String)
        For Each word As String In lstWords.Items
            words.Add(word)
        Next
        File.WriteAllLines(UserDicPath(), words)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub frmEditUserDic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PaintGradient()
        SetLabelColors()
        Me.txtWord.BackColor = WorkspaceColor
        Me.txtWord.ForeColor = clrWorkSpaceFont
        Me.lstWords.BackColor = WorkspaceColor
        Me.lstWords.ForeColor = clrWorkSpaceFont
    End Sub

    Private Sub PaintGradient()
        Dim bm As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(bm)
        Dim lgbr As New System.Drawing.Drawing2D.LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, 1)
        g.FillRectangle(lgbr, Me.ClientRectangle)
        lgbr.Dispose()
        g.Dispose()
        Me.BackgroundImage = bm
    End Sub

    ''' <summary>
    ''' Labels and buttons take the theme font colour; the word box and list are set in Load.
    ''' </summary>
    Private Sub SetLabelColors()
        Dim ctrl As Control
        For Each ctrl In Panel1.Controls
            If TypeOf ctrl Is Label Then ctrl.ForeColor = clrLabelFont
        Next
        For Each ctrl In Panel3.Controls
            If TypeOf ctrl Is Label OrElse TypeOf ctrl Is Button Then ctrl.ForeColor = clrLabelFont
        Next
        For Each ctrl In Panel2.Controls
            If TypeOf ctrl Is Button Then ctrl.ForeColor = clrLabelFont
        Next
    End Sub
End Class
