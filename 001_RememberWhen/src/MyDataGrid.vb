Option Strict On

Imports System.Windows.Forms
Imports System.Drawing

Module MyDataGrid

	Public Class RowSelectGrid
		Inherits System.Windows.Forms.DataGrid

	    Private Const OFFSET As Integer = 5
	    Public aBackColorMask As VScrollBar
	    Public aBackColorMask2 As HScrollBar

	    ''' <summary>
	    ''' -1 means no row is remembered; HitTest also reports -1 for clicks outside the rows.
	    ''' </summary>
	    Private oldSelectedRow As Integer = -1

		''' <summary>
		''' Enter is swallowed and sent on as Alt+O to the control with that mnemonic. WParam holds
		''' only the key code, so Ctrl+Enter or Shift+Enter match too.
		''' </summary>
		Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
		    If msg.WParam.ToInt32 = CType(Keys.Enter, Integer) Then
		        SendKeys.Send("%O")
				Return True 
			End If
			Return MyBase.ProcessCmdKey(msg, keyData)
		End Function

		Protected Overrides Sub OnCurrentCellChanged(ByVal e As EventArgs)
		    MyBase.OnCurrentCellChanged(e)

		    Dim rect1 As Rectangle = MyBase.GetCellBounds(MyBase.CurrentCell)
		    ' A left click is synthesised near the row's left edge so keyboard navigation selects
		    ' the whole row, as a click does.
		    Dim args1 As MouseEventArgs = New MouseEventArgs(MouseButtons.Left, 0, OFFSET, (rect1.Y + OFFSET), 0)
		    MyBase.OnMouseDown(args1)
		End Sub

		''' <summary>
		''' Left-button drags never reach the base grid, so dragging cannot extend the selection.
		''' </summary>
		Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
		    If (e.Button <> MouseButtons.Left) Then
				MyBase.OnMouseMove(e)
			End If
		End Sub

		Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
		    Dim info1 As DataGrid.HitTestInfo = MyBase.HitTest(e.X, e.Y)
		    ' With only Shift or only Control held, the click is ignored; both together read
		    ' "Shift, Control" and go through.
		    If Control.ModifierKeys.ToString <> "Shift" AndAlso Control.ModifierKeys.ToString <> "Control" Then
		        If Me.oldSelectedRow > -1 Then
		            UnSelect(Me.oldSelectedRow)
		        End If
		        Me.oldSelectedRow = info1.Row

		        If info1.Type = DataGrid.HitTestType.Cell Then
		            ' Cell clicks are moved to x = OFFSET so the base grid handles them as a click
		            ' at the row's left edge.
		            Dim args1 As MouseEventArgs = New MouseEventArgs(e.Button, e.Clicks, OFFSET, e.Y, e.Delta)
		            MyBase.OnMouseDown(args1)
		        ElseIf Me.Cursor Is Cursors.Default Or Me.Cursor Is Cursors.SizeWE Then
		            MyBase.OnMouseDown(e)
		        End If
		    End If
		End Sub

		Public Sub SetBarColors()
			VertScrollBar.BackColor = Color.Red
			VertScrollBar.ForeColor = Color.Green
			HorizScrollBar.BackColor = Color.Red
			HorizScrollBar.ForeColor = Color.Green
		End Sub
		Public Property BackColorMask() As VScrollBar
			Get
                Return CType(VertScrollBar, VScrollBar)
			End Get
			Set(ByVal Value As VScrollBar)
				aBackColorMask = Value
				If Not Value Is Nothing Then
					VertScrollBar.BackColor = Value.BackColor
					VertScrollBar.ForeColor = Value.ForeColor
				End If
			End Set
		End Property

        Public Property BackColorMask2() As HScrollBar
            Get
                Return CType(HorizScrollBar, HScrollBar)
            End Get
            Set(ByVal Value As HScrollBar)
                aBackColorMask2 = Value
                If Not Value Is Nothing Then
                    HorizScrollBar.BackColor = Value.BackColor
                    HorizScrollBar.ForeColor = Value.ForeColor
                End If
            End Set
        End Property

        Protected Overrides Sub OnDataSourceChanged(ByVal e As System.EventArgs)
            ' reset variable when dataset is changed
            Me.oldSelectedRow = -1

        End Sub

        ''' <summary>
        ''' Mono's DataGrid keeps the selected rows when the list is replaced, so the old row stayed
        ''' highlighted while OK opened row 0 (or, past the end of a shorter list, the next click
        ''' threw). The selection is cleared here, while the old rows still exist; by the time
        ''' OnDataSourceChanged runs, the new rows have replaced them.
        ''' </summary>
        Public Shadows Sub SetDataBinding(ByVal dataSource As Object, ByVal dataMember As String)
            MyBase.ResetSelection()
            MyBase.SetDataBinding(dataSource, dataMember)
        End Sub

        ''' <summary>
        ''' Mono's DataGrid gives row 0, not -1, when the list is empty, so the forms' "> -1" test
        ''' let OK and a double click read a row that is not there.
        ''' </summary>
        Public Shadows ReadOnly Property CurrentRowIndex() As Integer
            Get
                If MyBase.ListManager Is Nothing OrElse MyBase.ListManager.Count = 0 Then Return -1
                Return MyBase.CurrentRowIndex
            End Get
        End Property

        ''' <summary>
        ''' Mono's DataGrid starts editing row 0 when it gets the focus and throws when a read-only
        ''' grid's list is empty, so a click or double click on an empty list closed every window.
        ''' </summary>
        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            If Me.CurrentRowIndex > -1 Then
                MyBase.OnEnter(e)
            End If
        End Sub

        ''' <summary>
        ''' Mono's DataGridBoolColumn starts with its edited row at 0, not -1, and so draws row 0's
        ''' box from an empty edit state instead of the row's flag; -1 says no row is being edited.
        ''' </summary>
        Public Shared Sub NoRowEdited(ByVal column As DataGridBoolColumn)
            Dim EditingRow As Reflection.FieldInfo = GetType(DataGridBoolColumn).GetField("editing_row", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If EditingRow IsNot Nothing Then EditingRow.SetValue(column, -1)
        End Sub

    End Class
End Module
