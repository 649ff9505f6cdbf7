' Stand-in for the Infragistics Windows Forms controls: drop-down list and grid of a data table (Infragistics.Win.UltraWinGrid, Infragistics.Win.UltraWinScrollBar).
Imports System.ComponentModel

Namespace Infragistics.Win.UltraWinGrid

    Friend Module Binding
        ''' <summary>The table behind a DataSet with a table name, a BindingSource or a DataTable.</summary>
        Friend Function TableOf(source As Object, member As String) As DataTable
            If TypeOf source Is BindingSource Then Return TableOf(CType(source, BindingSource).DataSource, CType(source, BindingSource).DataMember)
            If TypeOf source Is DataSet Then Return CType(source, DataSet).Tables(member)
            Return CType(source, DataTable)
        End Function
    End Module

    ''' <summary>
    ''' A combo box listing the rows of its table, in the Sort order of a BindingSource, by their
    ''' DisplayMember. Value is the ValueMember of the chosen row and Text its DisplayMember; a Value
    ''' or Text that matches no row is kept as set and shown as text. ReadOnly stops the user, not
    ''' the code, from changing it.
    ''' </summary>
    Public Class UltraCombo
        Inherits ComboBox
        Implements ISupportInitialize, ICellEditor
        Private table As DataTable
        Private stale As Boolean = True
        Private busy As Boolean
        Private current As Object
        Private listOnly As Boolean
        Private style As UltraComboStyle
        Public Shadows Property DataSource As Object
        Public Property DataMember As String = ""
        Public Shadows Property DisplayMember As String
        Public Shadows Property ValueMember As String
        Public ReadOnly Property DisplayLayout As New UltraGridLayout(Nothing)
        Public Property CharacterCasing As CharacterCasing
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property LimitToList As Boolean
        Public Property [ReadOnly] As Boolean

        ''' <summary>DropDownList lets the user pick a row but not type.</summary>
        Public Shadows Property DropDownStyle As UltraComboStyle
            Get
                Return style
            End Get
            Set(value As UltraComboStyle)
                style = value
                listOnly = value = UltraComboStyle.DropDownList
            End Set
        End Property

        Public Property Value As Object
            Get
                Return current
            End Get
            Set(value As Object)
                current = value
                LoadRows()
                ShowCurrent()
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                LoadRows()
                Dim index = Find(value, True)
                current = If(index < 0, value, Row(index).DataValue)
                ShowCurrent()
            End Set
        End Property

        ''' <summary>Reads the rows of the table again.</summary>
        Public Sub DataBind()
            stale = True
            LoadRows()
        End Sub

        Private Function Row(index As Integer) As ValueListItem
            Return CType(Items(index), ValueListItem)
        End Function

        ''' <summary>The index of the row whose value, or with byText its display text in any case, is key; -1 when none.</summary>
        Private Function Find(key As Object, byText As Boolean) As Integer
            For index = 0 To Items.Count - 1
                If String.Compare(Convert.ToString(If(byText, Row(index).DisplayText, Row(index).DataValue)), Convert.ToString(key), byText) = 0 Then Return index
            Next
            Return -1
        End Function

        ''' <summary>Fills the list from the table when its rows changed since the last time, keeping Value.</summary>
        Private Sub LoadRows()
            If Not stale Then Return
            stale = False
            Dim source = If(DataSource Is Nothing, Nothing, TableOf(DataSource, DataMember))
            If source IsNot table Then
                table = source
                AddHandler table.RowChanged, AddressOf TableChanged
                AddHandler table.RowDeleted, AddressOf TableChanged
                AddHandler table.TableCleared, AddressOf TableChanged
            End If
            busy = True
            BeginUpdate()
            Items.Clear()
            If table IsNot Nothing Then
                For Each data As DataRow In table.Select("", If(TypeOf DataSource Is BindingSource, CType(DataSource, BindingSource).Sort, ""))
                    Items.Add(New ValueListItem With {.DataValue = data(ValueMember), .DisplayText = Convert.ToString(data(DisplayMember))})
                Next
            End If
            EndUpdate()
            busy = False
            ShowCurrent()
        End Sub

        Private Sub TableChanged(sender As Object, e As EventArgs)
            stale = True
        End Sub

        ''' <summary>Chooses the row of Value, or shows Value as text when no row has it.</summary>
        Private Sub ShowCurrent()
            busy = True
            SelectedIndex = Find(current, False)
            If SelectedIndex < 0 Then MyBase.Text = Convert.ToString(current)
            busy = False
        End Sub

        ''' <summary>The display texts of the rows, for the drop-down of a grid column that uses this combo.</summary>
        Friend Function Texts() As String()
            LoadRows()
            Return Items.Cast(Of ValueListItem).Select(Function(item) item.DisplayText).ToArray()
        End Function

        ''' <summary>The display text of the row with this value, else the value as text.</summary>
        Friend Function TextOf(value As Object) As String Implements ICellEditor.TextOf
            LoadRows()
            Dim index = Find(value, False)
            Return If(index < 0, Convert.ToString(value), Row(index).DisplayText)
        End Function

        ''' <summary>The value of the row with this display text, else the text.</summary>
        Friend Function ValueOf(text As String) As Object Implements ICellEditor.ValueOf
            LoadRows()
            Dim index = Find(text, True)
            Return If(index < 0, text, Row(index).DataValue)
        End Function

        Protected Overrides Sub OnDropDown(e As EventArgs)
            LoadRows()
            MyBase.OnDropDown(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            If Not busy AndAlso SelectedIndex >= 0 Then
                If [ReadOnly] Then
                    ShowCurrent()
                    Return
                End If
                current = Row(SelectedIndex).DataValue
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not busy AndAlso SelectedIndex < 0 Then current = MyBase.Text
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            If [ReadOnly] OrElse listOnly Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If [ReadOnly] OrElse listOnly AndAlso e.KeyCode = Keys.Delete Then e.Handled = True
            MyBase.OnKeyDown(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A DataGridView showing the rows of the table named by DataSource and DataMember, with its
    ''' columns set as DisplayLayout.BandsSerializer describes them. Each grid row holds its DataRow
    ''' in Tag and shows its values as text: a column's EditorControl (an UltraCombo or an
    ''' UltraDateTimeEditor) gives the text for a value and the value for edited text, and an
    ''' UltraCombo also gives the column its drop-down list. Changes to the table are shown; values
    ''' the user edits are written into the table, a row the user adds becoming a new DataRow.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView
        Implements ISupportInitialize
        Private table As DataTable
        Private loading As Boolean
        Private editing As DataGridViewRow
        Public Shadows Property DataSource As Object
        Public Shadows Property DataMember As String = ""
        Public ReadOnly Property DisplayLayout As UltraGridLayout
        Public Event AfterCellUpdate(sender As Object, e As CellEventArgs)
        Public Event AfterRowInsert(sender As Object, e As RowEventArgs)
        Public Event AfterExitEditMode(sender As Object, e As EventArgs)

        Public Sub New()
            AllowUserToAddRows = False
            DisplayLayout = New UltraGridLayout(Me)
        End Sub

        ''' <summary>The data rows, without the row for adding one.</summary>
        Public Shadows ReadOnly Property Rows As List(Of UltraGridRow)
            Get
                Dim list As New List(Of UltraGridRow)
                For Each shown As DataGridViewRow In MyBase.Rows
                    If Not shown.IsNewRow Then list.Add(New UltraGridRow(shown))
                Next
                Return list
            End Get
        End Property

        ''' <summary>The row whose AfterCellUpdate is being raised, else the current row.</summary>
        Public ReadOnly Property ActiveRow As UltraGridRow
            Get
                Dim shown = If(editing, CurrentRow)
                Return If(shown Is Nothing, Nothing, New UltraGridRow(shown))
            End Get
        End Property

        ''' <summary>Makes one column per table column, in VisiblePosition order, with the band's caption, width, hiding and editor.</summary>
        Private Sub MakeColumns()
            table = TableOf(DataSource, DataMember)
            AddHandler table.RowChanged, AddressOf TableChanged
            AddHandler table.RowDeleted, AddressOf TableChanged
            AddHandler table.TableCleared, AddressOf TableChanged
            Dim band = DisplayLayout.BandsSerializer.Find(Function(b) b.Key = table.TableName)
            Dim list As New List(Of UltraGridColumn)
            For Each data As DataColumn In table.Columns
                Dim column = If(band Is Nothing, Nothing, band.Columns.Find(Function(c) c.Key = data.ColumnName))
                list.Add(If(column, New UltraGridColumn(data.ColumnName)))
            Next
            Columns.Clear()
            For Each column In list.OrderBy(Function(c) c.Header.VisiblePosition)
                Dim shown = If(TypeOf column.EditorControl Is UltraCombo, New DataGridViewComboBoxColumn, CType(New DataGridViewTextBoxColumn, DataGridViewColumn))
                shown.Name = column.Key
                shown.HeaderText = column.Header.Caption
                shown.Visible = Not column.Hidden
                shown.Tag = column
                If column.Width > 0 Then shown.Width = column.Width
                Columns.Add(shown)
            Next
            LoadRows()
        End Sub

        Private Sub TableChanged(sender As Object, e As EventArgs)
            If Not loading Then LoadRows()
        End Sub

        ''' <summary>Shows the rows of the table.</summary>
        Private Sub LoadRows()
            loading = True
            MyBase.Rows.Clear()
            For Each data As DataRow In table.Select()
                Dim shown = MyBase.Rows(MyBase.Rows.Add())
                shown.Tag = data
                For Each column As DataGridViewColumn In Columns
                    shown.Cells(column.Index).Value = TextOf(column.Index, data(column.Name))
                Next
            Next
            loading = False
        End Sub

        Private Function EditorOf(columnIndex As Integer) As ICellEditor
            Return TryCast(CType(Columns(columnIndex).Tag, UltraGridColumn).EditorControl, ICellEditor)
        End Function

        Private Function TextOf(columnIndex As Integer, value As Object) As String
            Return If(EditorOf(columnIndex) Is Nothing, Convert.ToString(value), EditorOf(columnIndex).TextOf(value))
        End Function

        ''' <summary>The value a cell stands for: its DataRow's, or for a row not yet in the table the value of its text.</summary>
        Friend Function ValueAt(cell As DataGridViewCell) As Object
            Dim data = TryCast(cell.OwningRow.Tag, DataRow)
            If data IsNot Nothing Then Return data(cell.OwningColumn.Name)
            Return If(EditorOf(cell.ColumnIndex) Is Nothing, cell.Value, EditorOf(cell.ColumnIndex).ValueOf(Convert.ToString(cell.Value)))
        End Function

        ''' <summary>
        ''' Writes the value into the row's DataRow, adding one to the table for a row the user added,
        ''' and shows it; when the value changed, raises AfterCellUpdate.
        ''' </summary>
        Friend Sub SetValue(cell As DataGridViewCell, value As Object)
            loading = True
            If cell.OwningRow.Tag Is Nothing Then cell.OwningRow.Tag = table.Rows.Add()
            Dim data = CType(cell.OwningRow.Tag, DataRow)
            Dim changed = Not Equals(data(cell.OwningColumn.Name), value)
            data(cell.OwningColumn.Name) = value
            cell.Value = TextOf(cell.ColumnIndex, value)
            loading = False
            If Not changed Then Return
            Dim before = editing
            editing = cell.OwningRow
            RaiseEvent AfterCellUpdate(Me, New CellEventArgs(New UltraGridCell(cell)))
            editing = before
        End Sub

        ''' <summary>Writes the value of the text the user left in a cell, when it is not the text of the value already there.</summary>
        Private Sub Store(rowIndex As Integer, columnIndex As Integer)
            If rowIndex < 0 OrElse rowIndex >= MyBase.Rows.Count OrElse MyBase.Rows(rowIndex).IsNewRow Then Return
            Dim cell = MyBase.Rows(rowIndex).Cells(columnIndex)
            Dim text = Convert.ToString(cell.Value)
            If cell.OwningRow.Tag IsNot Nothing AndAlso text = TextOf(columnIndex, ValueAt(cell)) Then Return
            Dim value = If(EditorOf(columnIndex) Is Nothing, text, EditorOf(columnIndex).ValueOf(text))
            SetValue(cell, If(Convert.ToString(value) = "", DBNull.Value, value))
        End Sub

        Protected Overrides Sub OnCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            Dim combo = TryCast(EditorOf(e.ColumnIndex), UltraCombo)
            If combo IsNot Nothing Then CType(MyBase.Rows(e.RowIndex).Cells(e.ColumnIndex), DataGridViewComboBoxCell).DataSource = combo.Texts()
            MyBase.OnCellBeginEdit(e)
        End Sub

        ''' <summary>Stores a cell the user changed once the change is done: Mono raises this for a new row before it keeps the edited text.</summary>
        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If Not loading Then BeginInvoke(New Action(Sub() Store(e.RowIndex, e.ColumnIndex)))
        End Sub

        Protected Overrides Sub OnCellEndEdit(e As DataGridViewCellEventArgs)
            MyBase.OnCellEndEdit(e)
            BeginInvoke(New Action(Sub() Store(e.RowIndex, e.ColumnIndex)))
            RaiseEvent AfterExitEditMode(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnUserDeletingRow(e As DataGridViewRowCancelEventArgs)
            MyBase.OnUserDeletingRow(e)
            If e.Cancel OrElse e.Row.Tag Is Nothing Then Return
            loading = True
            CType(e.Row.Tag, DataRow).Delete()
            loading = False
        End Sub

        Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
            MyBase.OnUserAddedRow(e)
            RaiseEvent AfterRowInsert(Me, New RowEventArgs(ActiveRow))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            MakeColumns()
        End Sub
    End Class

    Public Class UltraGridRow
        Private ReadOnly data As DataGridViewRow

        Friend Sub New(data As DataGridViewRow)
            Me.data = data
        End Sub

        Public ReadOnly Property Cells(key As String) As UltraGridCell
            Get
                Return New UltraGridCell(data.Cells(key))
            End Get
        End Property
    End Class

    Public Class UltraGridCell
        Private ReadOnly data As DataGridViewCell

        Friend Sub New(data As DataGridViewCell)
            Me.data = data
        End Sub

        ''' <summary>The value in the row's DataRow; setting it writes there and raises the grid's AfterCellUpdate.</summary>
        Public Property Value As Object
            Get
                Return CType(data.DataGridView, UltraGrid).ValueAt(data)
            End Get
            Set(value As Object)
                CType(data.DataGridView, UltraGrid).SetValue(data, value)
            End Set
        End Property

        ''' <summary>The text shown: what the column's EditorControl gives for Value (an UltraCombo its display text), else Value as text.</summary>
        Public ReadOnly Property Text As String
            Get
                Return Convert.ToString(data.Value)
            End Get
        End Property

        Public ReadOnly Property Row As UltraGridRow
            Get
                Return New UltraGridRow(data.OwningRow)
            End Get
        End Property

        Public ReadOnly Property Column As UltraGridColumn
            Get
                Return CType(data.OwningColumn.Tag, UltraGridColumn)
            End Get
        End Property
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New UltraGridColumnList

        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
        End Sub
    End Class

    Public Class UltraGridColumnList
        Inherits List(Of UltraGridColumn)

        Public Overloads Sub AddRange(columns As Object())
            For Each column As UltraGridColumn In columns
                Add(column)
            Next
        End Sub
    End Class

    Public Class UltraGridColumn
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As UltraGridHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer
        Public Property EditorControl As Control
        Public Property SortIndicator As SortIndicator

        Public Sub New(key As String)
            Me.Key = key
            Header = New UltraGridHeader With {.Caption = key}
        End Sub

        Public Sub New(key As String, index As Integer, editor As Object, sortPosition As Integer, sortIndicator As SortIndicator, hidden As Boolean)
            Me.New(key)
            Me.SortIndicator = sortIndicator
            Me.Hidden = hidden
        End Sub
    End Class

    Public Class UltraGridHeader
        Public Property Caption As String
        Public Property VisiblePosition As Integer
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property Cell As UltraGridCell

        Public Sub New(cell As UltraGridCell)
            Me.Cell = cell
        End Sub
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
        Public ReadOnly Property Row As UltraGridRow

        Public Sub New(row As UltraGridRow)
            Me.Row = row
        End Sub
    End Class

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Look and behaviour settings of a grid or combo; Override.AllowUpdate and AllowAddNew act on the grid.</summary>
    Public Class UltraGridLayout
        Public ReadOnly Property AddNewBox As New AddNewBox
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionAppearance As Appearance
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As UltraGridOverride
        Public Property ScrollBarLook As UltraWinScrollBar.ScrollBarLook
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand

        Friend Sub New(grid As DataGridView)
            Override = New UltraGridOverride(grid)
        End Sub
    End Class

    Public Class AddNewBox
        Public Property Appearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonAppearance As Appearance
        Public Property ButtonConnectorColor As Color
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property Prompt As String
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonBorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class UltraGridOverride
        Private ReadOnly grid As DataGridView
        Private update As DefaultableBoolean
        Private addNew As AllowAddNew
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowRowSummaries As AllowRowSummaries
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellButtonAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property FilterCellAppearance As Appearance
        Public Property FilterClearButtonAppearance As Appearance
        Public Property FilterRowPromptAppearance As Appearance
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAlternateAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property SelectedCellAppearance As Appearance
        Public Property SelectedRowAppearance As Appearance
        Public Property SelectTypeRow As SelectType
        Public Property TemplateAddRowAppearance As Appearance

        Friend Sub New(grid As DataGridView)
            Me.grid = grid
        End Sub

        ''' <summary>False makes the grid read-only.</summary>
        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return update
            End Get
            Set(value As DefaultableBoolean)
                update = value
                If grid IsNot Nothing Then grid.ReadOnly = value = DefaultableBoolean.False
            End Set
        End Property

        ''' <summary>TemplateOnTopWithTabRepeat lets the user add rows.</summary>
        Public Property AllowAddNew As AllowAddNew
            Get
                Return addNew
            End Get
            Set(value As AllowAddNew)
                addNew = value
                If grid IsNot Nothing Then grid.AllowUserToAddRows = value = AllowAddNew.TemplateOnTopWithTabRepeat
            End Set
        End Property
    End Class

    Public Enum UltraComboStyle
        DropDownList
    End Enum

    Public Enum AllowAddNew
        TemplateOnTopWithTabRepeat
    End Enum

    Public Enum AllowRowSummaries
        [False]
    End Enum

    Public Enum CellClickAction
        EditAndSelectText
        RowSelect
    End Enum

    Public Enum HeaderClickAction
        SortMulti
    End Enum

    Public Enum ScrollBounds
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        Immediate
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy
    End Enum

    Public Enum SelectType
        Extended
    End Enum

    Public Enum SortIndicator
        Ascending
    End Enum

End Namespace

Namespace Infragistics.Win.UltraWinScrollBar

    Public Class ScrollBarLook
        Public Property Appearance As Appearance
        Public Property AppearanceHorizontal As Appearance
        Public Property AppearanceVertical As Appearance
        Public Property TrackAppearanceHorizontal As Appearance
        Public Property TrackAppearanceVertical As Appearance
    End Class

End Namespace
