' Stand-in for Telerik's WinForms controls: RadGridView, built on one DataGridView, with the
' template, columns, rows, cells and event arguments the program uses.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Telerik.WinControls.UI

    ''' <summary>
    ''' A grid of text cells. Controls(0) is the DataGridView that shows and edits them. The selected
    ''' cell is the DataGridView's current cell; pressing Delete in the grid asks UserDeletingRow
    ''' before the current row goes.
    ''' </summary>
    Public Class RadGridView
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Grid As New DataGridView With {
            .Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False,
            .RowHeadersVisible = False, .SelectionMode = DataGridViewSelectionMode.CellSelect, .MultiSelect = False}
        Private editCell As DataGridViewCell
        Private editOld As String

        Public ReadOnly Property MasterTemplate As New GridViewTemplate(Me)
        Public ReadOnly Property Rows As New GridViewRowCollection(Me)
        Public Property ThemeName As String

        Public Event SelectionChanged As EventHandler
        Public Event CellValueChanged(sender As Object, e As GridViewCellEventArgs)
        Public Event UserDeletingRow(sender As Object, e As GridViewRowCancelEventArgs)
        Public Event RowsChanged(sender As Object, e As GridViewCollectionChangedEventArgs)

        Public Sub New()
            Controls.Add(Grid)
            AddHandler Grid.CurrentCellChanged, Sub() RaiseEvent SelectionChanged(Me, EventArgs.Empty)
            AddHandler Grid.RowsAdded, Sub() RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs)
            AddHandler Grid.RowsRemoved, Sub()
                                             RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs)
                                             ' Mono raises CurrentCellChanged while the removed row is still in the
                                             ' grid: tell of the current cell again, now that its index is final.
                                             RaiseEvent SelectionChanged(Me, EventArgs.Empty)
                                         End Sub
            AddHandler Grid.CellBeginEdit, Sub(s, e)
                                               editCell = Grid(e.ColumnIndex, e.RowIndex)
                                               editOld = Convert.ToString(editCell.Value)
                                           End Sub
            AddHandler Grid.CellEndEdit, Sub() editCell = Nothing
            AddHandler Grid.CellValueChanged, AddressOf Grid_CellValueChanged
            AddHandler Grid.KeyDown, AddressOf Grid_KeyDown
        End Sub

        ''' <summary>Holds the current cell, or nothing when there is none.</summary>
        Public ReadOnly Property SelectedCells As ReadOnlyCollection(Of GridViewCellInfo)
            Get
                Dim cells As New List(Of GridViewCellInfo)
                Dim cell = Grid.CurrentCell
                If cell IsNot Nothing Then cells.Add(Rows(cell.RowIndex).Cells(cell.ColumnIndex))
                Return cells.AsReadOnly()
            End Get
        End Property

        Private Sub Grid_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 Then Return
            ' A user's edit that ends with the text it started with changes nothing.
            Dim cell = Grid(e.ColumnIndex, e.RowIndex)
            If cell Is editCell AndAlso editOld = Convert.ToString(cell.Value) Then Return
            RaiseEvent CellValueChanged(Me, New GridViewCellEventArgs)
        End Sub

        Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs)
            Dim row = Grid.CurrentRow
            If e.KeyCode <> Keys.Delete OrElse row Is Nothing Then Return
            e.Handled = True
            Dim args As New GridViewRowCancelEventArgs
            RaiseEvent UserDeletingRow(Me, args)
            ' The handler may have removed the row itself.
            If Not args.Cancel AndAlso row.DataGridView Is Grid Then Grid.Rows.Remove(row)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GridViewTemplate
        Implements ISupportInitialize

        Public ReadOnly Property Columns As RadCollection(Of GridViewDataColumn)

        Friend Sub New(owner As RadGridView)
            Columns = New RadCollection(Of GridViewDataColumn)(Sub(c) owner.Grid.Columns.Add(c.Column))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A column of text cells; Index is its position in the grid.</summary>
    Public Class GridViewDataColumn
        Friend ReadOnly Column As New DataGridViewTextBoxColumn With {
            .ValueType = GetType(String), .SortMode = DataGridViewColumnSortMode.NotSortable}

        Public Property HeaderText As String
            Get
                Return Column.HeaderText
            End Get
            Set(value As String)
                Column.HeaderText = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return Column.Name
            End Get
            Set(value As String)
                Column.Name = value
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Column.Width
            End Get
            Set(value As Integer)
                Column.Width = value
            End Set
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return Column.Index
            End Get
        End Property
    End Class

    Public Class GridViewTextBoxColumn
        Inherits GridViewDataColumn
    End Class

    Public Class GridViewRowCollection
        Private ReadOnly owner As RadGridView

        Friend Sub New(owner As RadGridView)
            Me.owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return owner.Grid.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As GridViewRowInfo
            Get
                Return New GridViewRowInfo(owner, owner.Grid.Rows(index))
            End Get
        End Property

        ''' <summary>Adds a row whose cells hold the values as text.</summary>
        Public Sub Add(ParamArray values() As Object)
            ' Filled before it joins the grid, so no CellValueChanged is raised for it.
            Dim row As New DataGridViewRow
            row.CreateCells(owner.Grid, Array.ConvertAll(values, Function(v) CObj(Convert.ToString(v))))
            owner.Grid.Rows.Add(row)
        End Sub

        Public Sub Clear()
            owner.Grid.Rows.Clear()
        End Sub
    End Class

    Public Class GridViewRowInfo
        Private ReadOnly owner As RadGridView
        Friend ReadOnly Row As DataGridViewRow

        Friend Sub New(owner As RadGridView, row As DataGridViewRow)
            Me.owner = owner
            Me.Row = row
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return Row.Index
            End Get
        End Property

        Public ReadOnly Property Cells(index As Integer) As GridViewCellInfo
            Get
                Return New GridViewCellInfo(Me, owner.MasterTemplate.Columns(index))
            End Get
        End Property

        Public Sub Delete()
            If Row.DataGridView IsNot Nothing Then Row.DataGridView.Rows.Remove(Row)
        End Sub
    End Class

    Public Class GridViewCellInfo
        Public ReadOnly Property RowInfo As GridViewRowInfo
        Public ReadOnly Property ColumnInfo As GridViewDataColumn

        Friend Sub New(row As GridViewRowInfo, column As GridViewDataColumn)
            RowInfo = row
            ColumnInfo = column
        End Sub

        ''' <summary>
        ''' The cell's text. Setting stores the value as text and raises CellValueChanged only when
        ''' that text differs from the one held.
        ''' </summary>
        Public Property Value As Object
            Get
                Return RowInfo.Row.Cells(ColumnInfo.Index).Value
            End Get
            Set(value As Object)
                Dim text = Convert.ToString(value)
                Dim cell = RowInfo.Row.Cells(ColumnInfo.Index)
                If Convert.ToString(cell.Value) <> text Then cell.Value = text
            End Set
        End Property
    End Class

    Public Class GridViewCellEventArgs
        Inherits EventArgs
    End Class

    Public Class GridViewRowCancelEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class GridViewCollectionChangedEventArgs
        Inherits EventArgs
    End Class

End Namespace
