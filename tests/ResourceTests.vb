Imports RememberWhen

''' <summary>The forms' resources (placeholder images, icons and image lists) and the icon picker.</summary>
Public Class ResourceTests

    <Fact>
    Public Sub ChangeIconShowsTheCategoryIconsAndReturnsTheOneClicked()
        FreshDatabase()
        Dim main As New frmMain
        main.Show()
        ' Without a window manager the window is never activated, so Activated is raised here.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {EventArgs.Empty})
        AddCategory("Holidays", 0, 0, main.TreeView1)
        main.TreeView1.SelectedNode = main.TreeView1.Nodes(0).Nodes(0)
        Dim shown As Integer
        ' Category > Rename > Change Icon; the rename dialog's steps run once its loop runs again,
        ' so the picker they open gets the next answer: a click on the 230th icon.
        WithDialogs(Sub() main.mnuCategoryRename.PerformClick(),
                    Sub(f As Form) f.BeginInvoke(Sub()
                                                     Try
                                                         CType(f, frmCatRename).btnImage.PerformClick()
                                                     Finally
                                                         CType(f, frmCatRename).btnOK.PerformClick()
                                                     End Try
                                                 End Sub),
                    Sub(f As Form)
                        For Each frame As Control In f.Controls
                            For Each box As Control In frame.Controls
                                If TypeOf box Is PictureBox AndAlso CType(box, PictureBox).Image IsNot Nothing Then shown += 1
                            Next
                        Next
                        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(CType(f, frmSelectIcon).PictureBox230, {EventArgs.Empty})
                    End Sub)
        Assert.Equal(234, shown)
        Assert.Equal(229, main.TreeView1.Nodes(0).Nodes(0).ImageIndex)
        WithDialogs(Sub() main.Close(), Answer(DialogResult.No))
    End Sub

End Class
