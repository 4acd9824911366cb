' Shows one randomly chosen memory record in a form whose background, header label and panels are
' painted with vertical or horizontal gradients in the shared color settings. On load the form
' colors its labels and text boxes, builds the gradient bitmaps, then calls GetRandomMemory, which
' loads the list into MemoryTable, picks a row and fills the subject, date and info boxes. The
' Another button repeats that pick, and resizing rebuilds the gradients that depend on size.
' Option Strict Off lets a Control be assigned to a Label or Button variable without an explicit
' cast.
Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D

Public Class frmMemoryOfTheDay
    ''' <summary>
    ''' Index of the row picked last time, so the next pick can avoid it; it starts at 0, so with
    ''' more than one row the first pick also skips row 0.
    ''' </summary>
    Dim LastRow As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Randomize()

    End Sub

    Private Sub PaintGradient()
        Dim OBmp As New Bitmap(Me.Width, Me.Height)
        Dim g As Graphics = Graphics.FromImage(OBmp)

        Dim LGBrush As New LinearGradientBrush(Me.ClientRectangle, clrGadient1, clrGadient2, LinearGradientMode.Vertical)

        g.FillRectangle(LGBrush, Me.ClientRectangle)
        Me.BackgroundImage = OBmp
    End Sub
    Private Sub SetLabel6Gradient()
        ' A Bitmap with a zero width or height throws, so a collapsed control is left untouched.
        If Label6.Width > 0 And Label6.Height > 0 Then

            Dim OBmp As New Bitmap(Label6.Width, Label6.Height)
            Dim RectRgn As New System.Drawing.Rectangle(0, 0, Label6.Width, Label6.Height)
            Dim g As Graphics = Graphics.FromImage(OBmp)

            Dim LGBrush As New LinearGradientBrush(RectRgn, clrGadient2, clrGadient1, LinearGradientMode.Horizontal)

            g.FillRectangle(LGBrush, RectRgn)
            LGBrush.Dispose()
            g.Dispose()
            ' The new bitmap is assigned before the old one is disposed, so the label never holds
            ' a disposed image.
            Dim OldBmp As Image = Label6.BackgroundImage
            Label6.BackgroundImage = OBmp
            If OldBmp IsNot Nothing Then OldBmp.Dispose()

        End If
    End Sub
    Private Sub SetPanel1Gradient()
        If Panel1.Width > 0 And Panel1.Height > 0 Then
            Dim OBmp As New Bitmap(Panel1.Width, Panel1.Height)
            Dim RectRgn As New System.Drawing.Rectangle(0, 0, Panel1.Width, Panel1.Height)
            Dim g As Graphics = Graphics.FromImage(OBmp)

            Dim LGBrush As New LinearGradientBrush(RectRgn, clrGadient1, clrGadient2, LinearGradientMode.Vertical)

            g.FillRectangle(LGBrush, RectRgn)
            LGBrush.Dispose()
            g.Dispose()
            Dim OldBmp As Image = Panel1.BackgroundImage
            Panel1.BackgroundImage = OBmp
            If OldBmp IsNot Nothing Then OldBmp.Dispose()

        End If
    End Sub
    Private Sub SetPanel2Gradient()
        If Panel2.Width > 0 And Panel2.Height > 0 Then
            Dim OBmp As New Bitmap(Panel2.Width, Panel2.Height)
            Dim RectRgn As New System.Drawing.Rectangle(0, 0, Panel2.Width, Panel2.Height)
            Dim g As Graphics = Graphics.FromImage(OBmp)

            Dim LGBrush As New LinearGradientBrush(RectRgn, clrGadient2, clrGadient1, LinearGradientMode.Vertical)

            g.FillRectangle(LGBrush, RectRgn)
            LGBrush.Dispose()
            g.Dispose()
            Panel2.BackgroundImage = OBmp

        End If
    End Sub

    Private Sub frmMemoryOfTheDay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Randomize()
        SetLabelColors()
        txtInfo.BackColor = Papercolor
        txtSubject.BackColor = Papercolor
        txtSubject.ForeColor = clrPaperFont
        txtEnterDate.BackColor = WorkspaceColor
        txtEnterDate.ForeColor = clrWorkSpaceFont

        txtInfo.ScrollBars = RichTextBoxScrollBars.ForcedBoth

        SetLabel6Gradient()
        SetPanel1Gradient()
        SetPanel2Gradient()

        GetRandomMemory()

    End Sub

    ''' <summary>
    ''' Panel2's gradient is built only on load, so only Label6 and Panel1 are rebuilt to the new
    ''' size here.
    ''' </summary>
    Private Sub frmMemoryOfTheDay_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        SetLabel6Gradient()
        SetPanel1Gradient()
    End Sub

    Private Sub GetRandomMemory()
        GetListOfAllMemories()
        ' With no memories there is nothing to show and the form closes.
        If MemoryTable.Rows.Count = 0 Then
            Me.Close()
        Else
            Dim RandomNumber As Integer
            ' Rnd is in [0,1), so Int(Count * Rnd) is a valid index; with 3 rows and Rnd 0.5 it
            ' gives Int(1.5) = 1. The loop rolls again until the index differs from LastRow, which
            ' needs at least two rows or it would never end.
            If MemoryTable.Rows.Count > 1 Then
                Do
                    RandomNumber = Int(MemoryTable.Rows.Count * Rnd)
                Loop Until LastRow <> RandomNumber
            Else
                RandomNumber = 0
            End If
            LastRow = RandomNumber

            MemoryRow = MemoryTable.Rows(RandomNumber)
            GetMemory(MemoryRow("Memory_ID"))
            ' The fields are read from the first row of MemoryTable after GetMemory, so what is
            ' shown is whatever GetMemory leaves in that row.
            MemoryRow = MemoryTable.Rows(0)

            txtEnterDate.Text = CDate(MemoryRow("MemoryDate")).ToShortDateString()

            txtSubject.Text = GetRowString(MemoryRow, "Subject")
            ' Info may hold RTF or plain text; setting Rtf to text that is not valid RTF throws,
            ' so the catch shows it as plain text.
            Try
                txtInfo.Rtf = GetRowString(MemoryRow, "Info")
            Catch ex As Exception
                txtInfo.Text = GetRowString(MemoryRow, "Info")
            End Try


        End If
    End Sub

    Private Sub btnAnother_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnother.Click
        GetRandomMemory()
    End Sub

    ''' <summary>
    ''' Only direct children are visited: labels in Panel2 and on the form, buttons in Panel1;
    ''' controls nested deeper keep their colors.
    ''' </summary>
    Private Sub SetLabelColors()
        Dim ctl As Control
        Dim btn As Button
        Dim lbl As Label

        For Each ctl In Panel2.Controls
            If TypeOf ctl Is Label Then
                lbl = ctl
                lbl.ForeColor = clrLabelFont
            End If
        Next

        For Each ctl In Me.Controls
            If TypeOf ctl Is Label Then
                lbl = ctl
                lbl.ForeColor = clrLabelFont
            End If
        Next

        For Each ctl In Panel1.Controls
            If TypeOf ctl Is Button Then
                btn = ctl
                btn.ForeColor = clrLabelFont
            End If
        Next


    End Sub
End Class
