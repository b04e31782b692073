' Stand-in for the third-party MultiRow grid (GcMultiRow) used by this program, built on DataGridView: the grid, its key actions and events.
Namespace GrapeCity.Win.MultiRow

    Public Class GcMultiRow
        Inherits DataGridView
        Private mblnValidating As Boolean
        Public ReadOnly Property ShortcutKeyManager As New ShortcutKeyManager
        Public Shadows ReadOnly Property AlternatingRowsDefaultCellStyle As New CellStyle
        Public Shadows Property EditMode As EditMode
        Public Shadows Event CellValidating As EventHandler(Of CellValidatingEventArgs)
        Public Shadows Event EditingControlShowing As EventHandler(Of EditingControlShowingEventArgs)

        Public Sub New()
            RowHeadersVisible = False
            EnableHeadersVisualStyles = False
        End Sub

        ' The row cells become the columns, left to right by X; a header cell at the same X gives
        ' the caption.
        Public WriteOnly Property Template As Template
            Set(ByVal value As Template)
                Dim lstCells As New List(Of Cell)(value.Row.Cells)
                lstCells.Sort(Function(a, b) a.Location.X.CompareTo(b.Location.X))
                Columns.Clear()
                For Each objCell As Cell In lstCells
                    Dim col As New DataGridViewColumn(CType(objCell.Clone(), Cell))
                    col.Name = objCell.Name
                    col.SortMode = DataGridViewColumnSortMode.NotSortable
                    col.Visible = objCell.Size.Width > 0
                    col.Width = Math.Max(objCell.Size.Width, col.MinimumWidth)
                    For Each objSection As ColumnHeaderSection In value.ColumnHeaders
                        For Each objHead As Cell In objSection.Cells
                            If objHead.Location.X = objCell.Location.X Then
                                col.HeaderText = CStr(objHead.Value)
                                col.HeaderCell.Style.BackColor = objHead.Style.BackColor
                                col.HeaderCell.Style.ForeColor = objHead.Style.ForeColor
                                col.HeaderCell.Style.Font = objHead.Style.Font
                            End If
                        Next
                        ColumnHeadersHeight = objSection.Height
                    Next
                    Columns.Add(col)
                Next
                RowTemplate.Height = value.Row.Height
            End Set
        End Property

        Default Public Shadows ReadOnly Property Item(ByVal intRow As Integer, ByVal strName As String) As Cell
            Get
                Return CType(Rows(intRow).Cells(strName), Cell)
            End Get
        End Property

        Public Shadows ReadOnly Property CurrentCell As Cell
            Get
                Return CType(MyBase.CurrentCell, Cell)
            End Get
        End Property

        Public WriteOnly Property CurrentCellPosition As CellPosition
            Set(ByVal value As CellPosition)
                MyBase.CurrentCell = Rows(value.RowIndex).Cells(value.CellName)
            End Set
        End Property

        ' New rows start with the template cells' values.
        Public Shadows Property RowCount As Integer
            Get
                Return MyBase.RowCount
            End Get
            Set(ByVal value As Integer)
                Dim intOld As Integer = MyBase.RowCount
                MyBase.RowCount = value
                For intRow As Integer = intOld To value - 1
                    For Each objCell As Cell In Rows(intRow).Cells
                        objCell.SetDefaultValue()
                    Next
                Next
            End Set
        End Property

        ' The form calls this from its CellValidating handler, where the edit is being committed
        ' already.
        Public Shadows Sub EndEdit()
            If Not mblnValidating Then
                MyBase.EndEdit()
            End If
        End Sub

        ' Next cell in the row with TabStop and Selectable, then the next row's first one.
        Friend Sub MoveToNextCell()
            If MyBase.CurrentCell Is Nothing Then
                Return
            End If
            Dim intCol As Integer = MyBase.CurrentCell.ColumnIndex
            Dim intRow As Integer = MyBase.CurrentCell.RowIndex
            Do
                intCol += 1
                If intCol = Columns.Count Then
                    intCol = 0
                    intRow += 1
                End If
                If intRow = RowCount Then
                    MyBase.EndEdit()
                    Return
                End If
                Dim objCell As Cell = CType(Rows(intRow).Cells(intCol), Cell)
                If objCell.Visible AndAlso objCell.TabStop AndAlso objCell.Selectable AndAlso Not TypeOf objCell Is RowHeaderCell Then
                    MyBase.CurrentCell = objCell
                    Return
                End If
            Loop
        End Sub

        ' The row header cell is never current; its row's next cell is taken instead. A click on the
        ' current cell does not open its editor as Mono's grid would, so a double click reaches the grid.
        Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
            If columnIndex >= 0 AndAlso TypeOf Columns(columnIndex).CellTemplate Is RowHeaderCell Then
                columnIndex += 1
            End If
            ' Losing the current cell (rows cleared) drops an open edit without validating it.
            If rowIndex < 0 AndAlso IsCurrentCellInEditMode Then
                CancelEdit()
            End If
            Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick AndAlso New Point(columnIndex, rowIndex) <> CurrentCellAddress)
        End Function

        Protected Overrides Function ProcessDataGridViewKey(ByVal e As KeyEventArgs) As Boolean
            If ShortcutKeyManager.Execute(Me, e.KeyData) Then
                Return True
            End If
            Dim objCell As Cell = CurrentCell
            If e.KeyData = Keys.Space AndAlso TypeOf objCell Is CheckBoxCell Then
                objCell.Value = Not CBool(objCell.Value)
                Return True
            End If
            ' Home on a number cell opens its editor and goes to the editor's KeyDown.
            If e.KeyData = Keys.Home AndAlso TypeOf objCell Is NumericUpDownCell AndAlso BeginEdit(True) Then
                CType(EditingControl, NumericUpDownEditingControl).RaiseKeyDown(e)
                Return True
            End If
            Return MyBase.ProcessDataGridViewKey(e)
        End Function

        Protected Overrides Sub OnCellMouseClick(ByVal e As DataGridViewCellMouseEventArgs)
            MyBase.OnCellMouseClick(e)
            If e.RowIndex >= 0 AndAlso TypeOf CurrentCell Is CheckBoxCell AndAlso CurrentCell.ColumnIndex = e.ColumnIndex Then
                CurrentCell.Value = Not CBool(CurrentCell.Value)
            End If
        End Sub

        Protected Overrides Sub OnCellDoubleClick(ByVal e As DataGridViewCellEventArgs)
            MyBase.OnCellDoubleClick(e)
            If TypeOf CurrentCell Is NumericUpDownCell AndAlso (IsCurrentCellInEditMode OrElse BeginEdit(True)) Then
                CType(EditingControl, NumericUpDownEditingControl).RaiseDoubleClick()
            End If
        End Sub

        ' Only number cells are edited as text; labels, check boxes and row headers are not.
        Protected Overrides Sub OnCellBeginEdit(ByVal e As DataGridViewCellCancelEventArgs)
            e.Cancel = Not TypeOf Rows(e.RowIndex).Cells(e.ColumnIndex) Is NumericUpDownCell
        End Sub

        Protected Overrides Sub OnCellValidating(ByVal e As DataGridViewCellValidatingEventArgs)
            ' Mono passes the parsed value in e; the handler gets the typed text.
            Dim objArgs As New CellValidatingEventArgs(e.RowIndex, Columns(e.ColumnIndex).Name, MyBase.CurrentCell.EditedFormattedValue)
            mblnValidating = True
            RaiseEvent CellValidating(Me, objArgs)
            mblnValidating = False
            e.Cancel = objArgs.Cancel
        End Sub

        ' Mono's grid does not take the focus back when it drops a focused editor.
        Protected Overrides Sub OnControlRemoved(ByVal e As ControlEventArgs)
            MyBase.OnControlRemoved(e)
            If e.Control.Focused Then
                Focus()
            End If
        End Sub

        Protected Overrides Sub OnEditingControlShowing(ByVal e As DataGridViewEditingControlShowingEventArgs)
            RaiseEvent EditingControlShowing(Me, New EditingControlShowingEventArgs(e.Control))
        End Sub
    End Class

    Public Class ShortcutKeyManager
        Private ReadOnly mdicActions As New Dictionary(Of Keys, SelectionAction)

        Public Sub Register(ByVal objAction As SelectionAction, ByVal key As Keys)
            mdicActions(key) = objAction
        End Sub

        Friend Function Execute(ByVal grid As GcMultiRow, ByVal key As Keys) As Boolean
            Dim objAction As SelectionAction = Nothing
            If Not mdicActions.TryGetValue(key, objAction) Then
                Return False
            End If
            objAction.Execute(grid)
            Return True
        End Function
    End Class

    Public Class SelectionAction
        Public Sub Execute(ByVal grid As GcMultiRow)
            grid.MoveToNextCell()
        End Sub
    End Class

    Public NotInheritable Class SelectionActions
        Public Shared ReadOnly MoveToNextCell As New SelectionAction
    End Class

End Namespace
