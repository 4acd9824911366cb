Imports MaskedBox

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MaskedBoxTests
    <Fact>
    Public Sub TypingFillsTheSlots()
        Using box As New MaskedBox.MaskedBox
            box.Mask = "(###) ###-####"
            Assert.Equal("(___) ___-____", box.Text)
        End Using
    End Sub
End Class
Public Class SupportTests
    <Fact>
    Public Sub DriverAnswersMessageBox()
        Dim result As DialogResult
        Dim seen = WithDialogs(Sub() result = MessageBox.Show("hello", "Title", MessageBoxButtons.YesNo), Answer(DialogResult.No))
        Assert.Equal(DialogResult.No, result)
        Assert.Contains("hello", seen(0))
    End Sub
End Class
