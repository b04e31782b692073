' Stand-in for the third-party MultiRow grid (GcMultiRow) used by this program, built on DataGridView: the cells and the numeric editor.
Namespace GrapeCity.Win.MultiRow

    Public Class Cell
        Inherits DataGridViewTextBoxCell
        ' The value of a template cell, and the value a new grid row starts with.
        Private mobjValue As Object
        Public Property Name As String
        Public Property Location As Point
        Public Shadows Property Size As Size
        Public Shadows Property Style As New CellStyle
        Public Property TabIndex As Integer
        Public Property TabStop As Boolean = True
        Public Property Selectable As Boolean = True

        Public Shadows Property Value As Object
            Get
                If DataGridView Is Nothing Then
                    Return mobjValue
                End If
                Return MyBase.Value
            End Get
            Set(ByVal value As Object)
                If DataGridView Is Nothing Then
                    mobjValue = value
                Else
                    MyBase.Value = value
                End If
            End Set
        End Property

        Friend Sub SetDefaultValue()
            MyBase.Value = mobjValue
        End Sub

        Public Overrides Function Clone() As Object
            Dim objCell As Cell = CType(MyBase.Clone(), Cell)
            objCell.Name = Name
            objCell.TabStop = TabStop
            objCell.Selectable = Selectable
            objCell.Style = Style.Copy()
            objCell.mobjValue = mobjValue
            Return objCell
        End Function

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            Dim objStyle As New DataGridViewCellStyle(cellStyle)
            Dim objAlt As CellStyle = CType(DataGridView, GcMultiRow).AlternatingRowsDefaultCellStyle
            objStyle.BackColor = Style.BackColor
            If rowIndex Mod 2 = 1 AndAlso Style.GradientStyle = 0 AndAlso objAlt.GradientColors IsNot Nothing Then
                objStyle.BackColor = objAlt.GradientColors(0)
            End If
            objStyle.ForeColor = Style.ForeColor
            objStyle.Font = Style.Font
            objStyle.Alignment = CType(Style.TextAlign, DataGridViewContentAlignment)
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, formattedValue, errorText, objStyle, advancedBorderStyle, paintParts)
        End Sub
    End Class

    Public Class LabelCell
        Inherits Cell
        Public Shadows Property [ReadOnly] As Boolean
    End Class

    Public Class ColumnHeaderCell
        Inherits Cell
        Public Property FlatStyle As FlatStyle
        Public Property HoverDirection As HoverDirection
        Public Property ResizeMode As ResizeMode
        Public Property SelectionMode As MultiRowSelectionMode
    End Class

    Public Class RowHeaderCell
        Inherits Cell
        Public Property ShowIndicator As Boolean
        Public Property ValueFormat As String

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            ' ValueFormat and ShowIndicator are ignored. The header always shows the 1-based row
            ' number (row index 0 shows 1) with no current-row indicator, whereas the real row
            ' header cell formats its text by ValueFormat.
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, CStr(rowIndex + 1), errorText, cellStyle, advancedBorderStyle, paintParts)
        End Sub
    End Class

    Public Class CheckBoxCell
        Inherits Cell
        Public Property CheckAlign As ContentAlignment
        Public Property Text As String

        Protected Overrides Sub Paint(ByVal graphics As Graphics, ByVal clipBounds As Rectangle, ByVal cellBounds As Rectangle, ByVal rowIndex As Integer, ByVal cellState As DataGridViewElementStates, ByVal value As Object, ByVal formattedValue As Object, ByVal errorText As String, ByVal cellStyle As DataGridViewCellStyle, ByVal advancedBorderStyle As DataGridViewAdvancedBorderStyle, ByVal paintParts As DataGridViewPaintParts)
            ' Text and CheckAlign are ignored: a fixed 13-pixel box is drawn centred in the cell
            ' with no caption. The real check box cell draws its Text beside the box, placed by
            ' CheckAlign.
            MyBase.Paint(graphics, clipBounds, cellBounds, rowIndex, cellState, value, "", errorText, cellStyle, advancedBorderStyle, paintParts)
            ControlPaint.DrawCheckBox(graphics, cellBounds.X + (cellBounds.Width - 13) \ 2, cellBounds.Y + (cellBounds.Height - 13) \ 2, 13, 13, If(CBool(value), ButtonState.Checked, ButtonState.Normal))
        End Sub
    End Class

    Public Class NumericUpDownCell
        Inherits Cell
        ''' <summary>
        ''' These settings are only stored. The editor is a plain text box with no spin button, and
        ''' none of Increment, DecimalPlaces, ThousandsSeparator, Minimum or Maximum shapes the text
        ''' or limits the committed value. The real numeric cell keeps its value within Minimum and
        ''' Maximum.
        ''' </summary>
        Public Property HighlightText As Boolean
        Public Property Increment As Decimal
        Public Property InterceptArrowKeys As Boolean
        Public Property ShowSpinButton As CellButtonVisibility
        Public Property ShowSpinButtonInEditState As Boolean
        Public Property ThousandsSeparator As Boolean
        ' Wide enough for a 13-digit JAN code.
        Public Property Maximum As Decimal = 9999999999999D
        Public Property Minimum As Decimal
        Public Property DecimalPlaces As Integer

        Public Overrides ReadOnly Property EditType As Type
            Get
                Return GetType(NumericUpDownEditingControl)
            End Get
        End Property

        ' Not the text box cell's own set-up, which puts its own editor in place of EditType's.
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, ByVal dataGridViewCellStyle As DataGridViewCellStyle)
            DataGridView.EditingControl.Text = CStr(initialFormattedValue)
        End Sub

        ' Blank or unreadable text commits as 0.
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Dim decValue As Decimal
            Decimal.TryParse(CStr(formattedValue), Globalization.NumberStyles.Number, Nothing, decValue)
            Return decValue
        End Function
    End Class

    Public Class NumericUpDownEditingControl
        Inherits DataGridViewTextBoxEditingControl

        Public WriteOnly Property Value As Decimal
            Set(ByVal value As Decimal)
                Text = value.ToString()
            End Set
        End Property

        ' Home and, where the text allows, Left and Right stay in the editor. Mono's grid keeps other
        ' keys the editor wants from the form's key preview, so the editor claims no others.
        Public Overrides Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean
            Select Case keyData
                Case Keys.Home
                    Return True
                Case Keys.Left, Keys.Right
                    Return MyBase.EditingControlWantsInputKey(keyData, dataGridViewWantsInputKey)
            End Select
            Return False
        End Function

        Friend Sub RaiseKeyDown(ByVal e As KeyEventArgs)
            OnKeyDown(e)
        End Sub

        Friend Sub RaiseDoubleClick()
            OnDoubleClick(EventArgs.Empty)
        End Sub
    End Class

    Public Class CellPosition
        Friend ReadOnly RowIndex As Integer
        Friend ReadOnly CellName As String

        Public Sub New(ByVal intRow As Integer, ByVal strName As String)
            RowIndex = intRow
            CellName = strName
        End Sub
    End Class

    Public Class CellValidatingEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public ReadOnly Property RowIndex As Integer
        Public ReadOnly Property CellName As String
        Public ReadOnly Property FormattedValue As Object

        Friend Sub New(ByVal intRow As Integer, ByVal strName As String, ByVal objValue As Object)
            RowIndex = intRow
            CellName = strName
            FormattedValue = objValue
        End Sub
    End Class

    Public Class EditingControlShowingEventArgs
        Inherits EventArgs
        Public ReadOnly Property Control As Control

        Friend Sub New(ByVal ctl As Control)
            Control = ctl
        End Sub
    End Class

End Namespace
