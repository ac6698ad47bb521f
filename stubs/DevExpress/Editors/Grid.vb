' Stand-in for DevExpress.XtraGrid (see README.md): GridControl is a DataGridView that shows its
' DataSource through its MainView's columns (field, caption, visibility, order) and sorts the bound
' list as the view says. A cell edited in the grid goes to its bound row as DataGridView does it.
Namespace DevExpress.XtraGrid

    Public Class GridControl
        Inherits DataGridView

        Private mainViewValue As Views.Base.BaseView

        ''' <summary>A white ground, with no row for new items.</summary>
        Public Sub New()
            AllowUserToAddRows = False
            BackgroundColor = SystemColors.Window
        End Sub

        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Property MainView As Views.Base.BaseView
            Get
                Return mainViewValue
            End Get
            Set(value As Views.Base.BaseView)
                mainViewValue = value
                value.GridControl = Me
            End Set
        End Property

        ''' <summary>Lays out the generated columns as the view's GridColumns say, then sorts.</summary>
        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            Dim view = TryCast(mainViewValue, Views.Grid.GridView)
            If view Is Nothing OrElse view.Columns.Count = 0 Then Return
            For Each c As DataGridViewColumn In Columns
                Dim gc = view.Columns(c.DataPropertyName)
                c.Visible = gc IsNot Nothing AndAlso gc.Visible
                If gc IsNot Nothing AndAlso Not String.IsNullOrEmpty(gc.Caption) Then c.HeaderText = gc.Caption
            Next
            Dim shown = view.Columns.Where(Function(gc) gc.Visible AndAlso Columns.Contains(gc.FieldName)).OrderBy(Function(gc) gc.VisibleIndex).ToList()
            For i = 0 To shown.Count - 1
                Columns(shown(i).FieldName).DisplayIndex = i
                Columns(shown(i).FieldName).Width = Math.Max(60, (ClientSize.Width - RowHeadersWidth - 20) \ shown.Count)
            Next
            ApplySort()
        End Sub

        ''' <summary>Leaving the grid ends the edit of its current row as well as of its cell (Mono's DataGridView only
        ''' ends the cell's), so that a save clicked next finds the row changed.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            MyBase.OnLeave(e)
            TryCast(CurrentRow?.DataBoundItem, ComponentModel.IEditableObject)?.EndEdit()
        End Sub

        ''' <summary>Sorts the bound list (a DataView or BindingSource) by the view's sorted column.</summary>
        Friend Sub ApplySort()
            Dim view = TryCast(mainViewValue, Views.Grid.GridView)
            If view Is Nothing OrElse DataSource Is Nothing OrElse BindingContext Is Nothing Then Return
            Dim list = TryCast(CType(BindingContext(DataSource, DataMember), CurrencyManager).List, ComponentModel.IBindingList)
            If list Is Nothing OrElse Not list.SupportsSorting Then Return
            Dim sorted = view.Columns.FirstOrDefault(Function(gc) gc.SortOrder <> Data.ColumnSortOrder.None)
            If sorted Is Nothing Then
                If list.IsSorted Then list.RemoveSort()
                Return
            End If
            Dim prop = ListBindingHelper.GetListItemProperties(list).Find(sorted.FieldName, True)
            Dim direction = If(sorted.SortOrder = Data.ColumnSortOrder.Descending, ComponentModel.ListSortDirection.Descending, ComponentModel.ListSortDirection.Ascending)
            If prop Is Nothing OrElse list.IsSorted AndAlso list.SortProperty?.Name = prop.Name AndAlso list.SortDirection = direction Then Return
            list.ApplySort(prop, direction)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Public Property Name As String
        Public Property GridControl As GridControl

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridView
        Inherits Base.BaseView

        Private sorting As Boolean

        Public Sub New()
            Columns = New XtraGrid.Columns.GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As XtraGrid.Columns.GridColumnCollection
        Public Property GroupPanelText As String

        ''' <summary>Row shown at the grid's current cell, or -1 when there is none.</summary>
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                If GridControl Is Nothing OrElse GridControl.CurrentCell Is Nothing Then Return -1
                Return GridControl.CurrentCell.RowIndex
            End Get
        End Property

        ''' <summary>Value of a field of the row shown at rowHandle, or Nothing for no such row.</summary>
        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            If GridControl Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= GridControl.Rows.Count Then Return Nothing
            Dim item = GridControl.Rows(rowHandle).DataBoundItem
            If item Is Nothing Then Return Nothing
            Dim prop = ComponentModel.TypeDescriptor.GetProperties(item).Find(fieldName, True)
            Return If(prop Is Nothing, Nothing, prop.GetValue(item))
        End Function

        Public Sub BeginSort()
            sorting = True
        End Sub

        Public Sub ClearSorting()
            For Each c In Columns
                c.SortOrderValue = Data.ColumnSortOrder.None
            Next
            SortChanged()
        End Sub

        Public Sub EndSort()
            sorting = False
            SortChanged()
        End Sub

        Friend Sub SortChanged()
            If Not sorting AndAlso GridControl IsNot Nothing Then GridControl.ApplySort()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    ''' <summary>A column of a view: which field it shows, under what caption, where, and its sort.</summary>
    Public Class GridColumn
        Inherits ComponentModel.Component

        Friend View As Views.Grid.GridView
        Friend SortOrderValue As Data.ColumnSortOrder

        Public Property Name As String
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer = -1
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo
        Public ReadOnly Property GroupFormat As New Utils.FormatInfo

        ''' <summary>Sorting by one column: setting it clears the others' sort.</summary>
        Public Property SortOrder As Data.ColumnSortOrder
            Get
                Return SortOrderValue
            End Get
            Set(value As Data.ColumnSortOrder)
                If View IsNot Nothing Then
                    For Each c In View.Columns
                        c.SortOrderValue = Data.ColumnSortOrder.None
                    Next
                End If
                SortOrderValue = value
                If View IsNot Nothing Then View.SortChanged()
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits List(Of GridColumn)

        Private ReadOnly view As Views.Grid.GridView

        Friend Sub New(view As Views.Grid.GridView)
            Me.view = view
        End Sub

        Public Overloads Sub AddRange(columns As GridColumn())
            For Each c In columns
                c.View = view
                Add(c)
            Next
        End Sub

        ''' <summary>The column showing fieldName, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Find(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
