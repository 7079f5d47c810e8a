' Provides a DataGridView column whose cells draw a centred radio button over a Boolean value. A
' click or a space key on a cell walks every radio column with the same GroupName and sets the
' clicked row to True and all other rows to False in each of them. Values are read through a
' tolerant Boolean conversion that formatting and painting share, so DBNull, Nothing or
' unconvertible values show as unchecked.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class DataGridViewRadioButtonColumn
	Inherits DataGridViewColumn
	Private _groupName As String
	Public Sub New()
		MyBase.New(New DataGridViewRadioButtonCell())
	End Sub
	Public Overrides Function Clone() As Object
		' The base clone knows nothing of GroupName, so it is copied here; without it a cloned
		' column would fall out of its group.
		Dim dataGridViewColumn As DataGridViewRadioButtonColumn = DirectCast(MyBase.Clone(), DataGridViewRadioButtonColumn)
		dataGridViewColumn.GroupName = GroupName
		Return dataGridViewColumn
	End Function
	Public Overrides Property CellTemplate() As DataGridViewCell
		Get
			Return MyBase.CellTemplate
		End Get
        Set(value As DataGridViewCell)
			' Nothing is accepted; otherwise the value's runtime type must be one that a
			' DataGridViewRadioButtonCell can be assigned to, or InvalidCastException is thrown.
			If value IsNot Nothing AndAlso Not value.[GetType]().IsAssignableFrom(GetType(DataGridViewRadioButtonCell)) Then
				Throw New InvalidCastException("Must be a DataGridViewRadioButtonCell")
			End If
			MyBase.CellTemplate = value
		End Set
	End Property

	''' <summary>
	''' Columns whose GroupName values are equal under VB string comparison act as one group, and
	''' Nothing and an empty string compare equal there.
	''' </summary>
	<Browsable(True)> _
	<DefaultValue(GetType(String), "defaultGroup")> _
	Public Property GroupName() As String
		Get
			Return _groupName
		End Get
		Set
			_groupName = Value
		End Set
	End Property
End Class


Public Class DataGridViewRadioButtonCell
	Inherits DataGridViewCell
	Private Const RADIO_SIZE As Integer = 16
	Public Overrides Function Clone() As Object
		Return DirectCast(MyBase.Clone(), DataGridViewRadioButtonCell)
	End Function

	Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, _
		ByVal valueTypeConverter As TypeConverter, ByVal formattedValueTypeConverter As TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
		Return IsChecked(value)
	End Function

    Private Shared Function IsChecked(v As Object) As Boolean
        Try
            ' DBNull and Nothing count as unchecked; anything Convert.ToBoolean rejects, such as
            ' the string "abc", also yields False, while 1 or "True" yields True.
            Return (Not IsDBNull(v)) AndAlso (Not IsNothing(v)) AndAlso Convert.ToBoolean(v)
        Catch ex As Exception
            Return False
        End Try
    End Function

	Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, _
		ByVal elementState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, _
        ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
		MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, elementState, value, formattedValue, errorText, cellStyle, _
			advancedBorderStyle, paintParts)

		' Paint the background
		If (paintParts And DataGridViewPaintParts.Background) = DataGridViewPaintParts.Background Then
            Dim cellBackground As New SolidBrush(If((elementState And DataGridViewElementStates.[Selected]) <> 0, cellStyle.SelectionBackColor, cellStyle.BackColor))
			graphics.FillRectangle(cellBackground, cellBounds)
			cellBackground.Dispose()
		End If

		' Paint the borders
		If (paintParts And DataGridViewPaintParts.Border) = DataGridViewPaintParts.Border Then
			PaintBorder(graphics, clipBounds, cellBounds, cellStyle, advancedBorderStyle)
		End If

		' Draw the radio
		If cellBounds.Width >= RADIO_SIZE AndAlso cellBounds.Height >= RADIO_SIZE Then
            ' Centring uses floating division rounded by CInt: a cell 25 wide at x 0 gives
            ' (25-16)/2 = 4.5, which rounds to 4. Cells smaller than 16 in either direction get no
            ' radio.
            Dim radioBounds As New Rectangle(New Point(CInt(cellBounds.Left + (cellBounds.Width - RADIO_SIZE) / 2), CInt(cellBounds.Top + (cellBounds.Height - RADIO_SIZE) / 2)), New Size(RADIO_SIZE, RADIO_SIZE))
            Dim _radio As Boolean = DataGridViewRadioButtonCell.IsChecked(value)
			ControlPaint.DrawRadioButton(graphics, radioBounds, If(_radio, ButtonState.Checked, ButtonState.Inactive))
		End If
	End Sub

	Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs, ByVal rowIndex As Integer)
		MyBase.OnKeyPress(e, rowIndex)
		If (Not [ReadOnly]) AndAlso e.KeyChar = " "c Then
			' Space acts like a click; the column comes from the grid's current cell because the
			' key event supplies only the row.
			UpdateValues(Me.DataGridView.CurrentCell.ColumnIndex, rowIndex)
		End If
	End Sub


	Protected Overrides Sub OnClick(ByVal e As DataGridViewCellEventArgs)
		MyBase.OnClick(e)
		If (Not [ReadOnly]) Then
			UpdateValues(e.ColumnIndex, e.RowIndex)
		End If
	End Sub

	Private Sub UpdateValues(ByVal columnIndex As Integer, ByVal rowIndex As Integer)
		Dim selectedColumn As DataGridViewRadioButtonColumn = TryCast(DataGridView.Columns(columnIndex), DataGridViewRadioButtonColumn)
		For Each column As DataGridViewColumn In DataGridView.Columns
			' Every radio column in the clicked column's group is reset, so the clicked row ends
			' up checked in all of them, not only in the clicked column.
			If TypeOf column Is DataGridViewRadioButtonColumn AndAlso (TryCast(column, DataGridViewRadioButtonColumn)).GroupName = selectedColumn.GroupName Then
				For Each row As DataGridViewRow In DataGridView.Rows
					Dim currentCell As DataGridViewCell = row.Cells(column.Index)
                    Dim currentCheckedValue As Boolean = If(row.Index = rowIndex, True, False)
                    ' Only cells whose checked state differs are written, so clicking an already
                    ' checked cell raises no events.
                    If Not IsChecked(currentCell.Value) = currentCheckedValue Then
                        currentCell.Value = currentCheckedValue
                        ' The event carries the clicked cell's coordinates even when the changed
                        ' cell lies in another row or column.
                        Dim e As New DataGridViewCellEventArgs(columnIndex, rowIndex)
                        RaiseCellValueChanged(e)
                        DataGridView.InvalidateCell(currentCell)
                    End If
                Next
				' Marks the current cell dirty once for each group column, so the grid treats the
				' change as an edit waiting to be committed.
				DataGridView.NotifyCurrentCellDirty(True)
			End If
		Next
	End Sub

	Public Overrides ReadOnly Property DefaultNewRowValue() As Object
		Get
			Return False
		End Get
	End Property

	Public Overrides Property ValueType() As Type
		Get
			Return GetType(Boolean)
		End Get
		Set
			' The value type is fixed to Boolean, and any attempt to change it throws.
			Throw New InvalidOperationException()
		End Set
	End Property
	Public Overrides ReadOnly Property FormattedValueType() As Type
		Get
			Return GetType(Boolean)
		End Get
	End Property
End Class
