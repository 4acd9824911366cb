''' <summary>Example: a form holding a MaskedBox for a phone number, showing its Value.</summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clause on ShowValue attach to this box's TextChanged
    ''' event.
    ''' </summary>
    Private WithEvents Phone As New MaskedBox.MaskedBox
    Private ValueLabel As New Label

    Public Sub New()
        Text = "MaskedBox example"
        ClientSize = New Size(300, 80)
        Phone.Mask = "(###) ###-####"
        Phone.SetBounds(12, 12, 160, 20)
        ValueLabel.SetBounds(12, 44, 270, 20)
        Controls.Add(Phone)
        Controls.Add(ValueLabel)
        ' Fills the label before any typing; after that, ShowValue runs on every TextChanged of
        ' Phone.
        ShowValue()
    End Sub

    Private Sub ShowValue() Handles Phone.TextChanged
        ValueLabel.Text = "Value: " & Phone.Value
    End Sub

    Public Shared Sub Main()
        Application.Run(New ExampleForm)
    End Sub
End Class
