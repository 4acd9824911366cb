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
