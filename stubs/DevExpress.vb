' Stand-in for the DevExpress WinForms controls (XtraEditors, XtraGrid), which no package registry
' serves. It holds only the members the program's forms use, built on plain Windows Forms
' controls. The grid is a DataGridView that shows its DataSource through the view's visible
' columns.

Namespace DevExpress.Data
    Public Enum SummaryItemType
        Count
    End Enum
End Namespace

Namespace DevExpress.Utils
    Public Enum EditorShowMode
        [Default]
        Click
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseFont As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property Font As Font
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class GroupControl
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        ''' <summary>
        ''' Appearance is only stored here: nothing copies its BackColor or Font onto the label,
        ''' whereas a DevExpress LabelControl draws itself with the appearance it is given.
        ''' </summary>
        Public ReadOnly Property Appearance As New Utils.AppearanceObject
    End Class

    ''' <summary>A number box; EditValue and Text show the same value.</summary>
    Public Class SpinEdit
        Inherits TextBox

        Public ReadOnly Property Properties As New Repository.RepositoryItemSpinEdit

        ''' <summary>
        ''' EditValue hands back the Text string, so a caller always reads a String here and nothing
        ''' checks that the text is a number, whereas the DevExpress SpinEdit keeps a numeric
        ''' (Decimal) value in EditValue.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value)
            End Set
        End Property
    End Class

    Namespace Controls
        Public Class EditorButton
        End Class
    End Namespace

    Namespace Repository
        Public Class RepositoryItemSpinEdit
            Implements System.ComponentModel.ISupportInitialize

            Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)

            Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            End Sub

            Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            End Sub
        End Class
    End Namespace
End Namespace

Namespace DevExpress.XtraGrid
    Public Class GridSummaryItem
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        ''' <summary>
        ''' The summary type, field name and display format are all dropped, so no column summary is
        ''' ever computed or shown, unlike DevExpress, where the item keeps them and the view's
        ''' footer shows the summary.
        ''' </summary>
        Public Sub New(summaryType As Data.SummaryItemType, fieldName As String, displayFormat As String)
        End Sub
    End Class

    ''' <summary>
    ''' Shows the DataSource (a DataTable) through the main view's visible columns. Row handles are
    ''' the positions of the rows that pass the view's filter, as the grid shows them.
    ''' </summary>
    Public Class GridControl
        Inherits DataGridView

        Private m_DataSource As Object
        Friend Rows_ As DataView

        Public Property MainView As Views.Grid.GridView
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return m_DataSource
            End Get
            Set(value As Object)
                m_DataSource = value
                Rows_ = If(TypeOf value Is DataTable, New DataView(DirectCast(value, DataTable)), Nothing)
                Refresh_()
            End Set
        End Property

        ''' <summary>Builds the shown columns from the view and applies its filter.</summary>
        Friend Sub Refresh_()
            If MainView Is Nothing Then Return
            MultiSelect = MainView.OptionsSelection.MultiSelect
            ' Unbound first: Mono's grid rebinds on each added column and keeps the old current row.
            MyBase.DataSource = Nothing
            Columns.Clear()
            For Each column In MainView.Columns.Where(Function(c) c.VisibleIndex >= 0).OrderBy(Function(c) c.VisibleIndex)
                Dim shown As New DataGridViewTextBoxColumn With {
                    .DataPropertyName = column.FieldName,
                    .HeaderText = If(String.IsNullOrEmpty(column.Caption), column.FieldName, column.Caption),
                    .Name = column.FieldName,
                    .ReadOnly = column.OptionsColumn.ReadOnly,
                    .Tag = column}
                shown.DefaultCellStyle.Format = column.DisplayFormat.FormatString
                If column.AppearanceCell.Options.UseBackColor Then shown.DefaultCellStyle.BackColor = column.AppearanceCell.BackColor
                Columns.Add(shown)
            Next
            If Rows_ IsNot Nothing Then
                Rows_.RowFilter = If(MainView.ActiveFilterEnabled, MainView.Filter(), "")
                MyBase.DataSource = Rows_
            Else
                MyBase.DataSource = m_DataSource
            End If
        End Sub

        ''' <summary>Set while CellValueChanged runs: Mono's grid reports the edit again when a handler ends it.</summary>
        Private m_Raising As Boolean

        Protected Overrides Sub OnCellValueChanged(e As DataGridViewCellEventArgs)
            MyBase.OnCellValueChanged(e)
            If Not m_Raising AndAlso IsCurrentCellInEditMode AndAlso MainView IsNot Nothing AndAlso e.RowIndex >= 0 Then
                m_Raising = True
                Try
                    ' The value passed on is the editor's formatted value (for these text box
                    ' columns, the typed text), where DevExpress passes the cell's new value in
                    ' its own type.
                    MainView.RaiseCellValueChanged(e.RowIndex, DirectCast(Columns(e.ColumnIndex).Tag, Columns.GridColumn), CurrentCell.EditedFormattedValue)
                Finally
                    m_Raising = False
                End Try
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    ''' <summary>A filter of the form "[Field] = value".</summary>
    Public Class ColumnFilterInfo
        Public ReadOnly Property FilterString As String

        Public Sub New(filterString As String)
            Me.FilterString = filterString
        End Sub
    End Class

    Public Class OptionsColumn
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridColumn
        Private m_FilterInfo As ColumnFilterInfo

        Friend View As Views.Grid.GridView
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property VisibleIndex As Integer = -1
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property AppearanceCell As New Utils.AppearanceObject
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)

        ''' <summary>Showing a hidden column puts it after the visible ones.</summary>
        Public Property Visible As Boolean
            Get
                Return VisibleIndex >= 0
            End Get
            Set(value As Boolean)
                If value = Visible Then Return
                VisibleIndex = If(value, If(View Is Nothing, 0, View.Columns.Max(Function(c) c.VisibleIndex) + 1), -1)
                If View IsNot Nothing Then View.Changed()
            End Set
        End Property

        Public Property FilterInfo As ColumnFilterInfo
            Get
                Return m_FilterInfo
            End Get
            Set(value As ColumnFilterInfo)
                m_FilterInfo = value
                If View IsNot Nothing Then View.Changed()
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)

        Private ReadOnly m_View As Views.Grid.GridView

        Friend Sub New(view As Views.Grid.GridView)
            m_View = view
        End Sub

        ''' <summary>Nothing when no column has that field name or name.</summary>
        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName OrElse c.Name = fieldName)
            End Get
        End Property

        Public Sub AddRange(columns As GridColumn())
            For Each column In columns
                Add(column)
            Next
        End Sub

        Public Function AddField(fieldName As String) As GridColumn
            Dim column As New GridColumn With {.FieldName = fieldName, .Name = fieldName}
            Add(column)
            Return column
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            item.View = m_View
            MyBase.InsertItem(index, item)
            m_View.Changed()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property Value As Object

        Public Sub New(rowHandle As Integer, column As Columns.GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

    Public Delegate Sub CellValueChangedEventHandler(sender As Object, e As CellValueChangedEventArgs)

    Public Class BaseView
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Property Name As String

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        None
        RowFocus
    End Enum

    Public Class AppearanceEmpty
        Public ReadOnly Property Empty As New Utils.AppearanceObject
    End Class

    Public Class OptionsBehavior
        Public Property EditorShowMode As Utils.EditorShowMode
    End Class

    Public Class OptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
    End Class

    Public Class OptionsSelection
        Public Property MultiSelect As Boolean
    End Class

    Public Class OptionsView
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowIndicator As Boolean = True
    End Class

    Public Class GridView
        Inherits Base.BaseView

        Private m_ActiveFilterEnabled As Boolean = True

        Public ReadOnly Property Columns As Columns.GridColumnCollection
        Public Property GridControl As GridControl
        ''' <summary>
        ''' Of the view-level settings, only OptionsSelection.MultiSelect reaches the grid, in
        ''' Refresh_. Appearance, FocusRectStyle, GroupPanelText, OptionsBehavior,
        ''' OptionsCustomization and OptionsView are kept but change nothing here, while DevExpress
        ''' uses them to show the footer, auto-filter row, group panel and row indicator.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceEmpty
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupPanelText As String
        Public ReadOnly Property OptionsBehavior As New OptionsBehavior
        Public ReadOnly Property OptionsCustomization As New OptionsCustomization
        Public ReadOnly Property OptionsSelection As New OptionsSelection
        Public ReadOnly Property OptionsView As New OptionsView

        Public Event CellValueChanged As Base.CellValueChangedEventHandler

        Public Sub New()
            Columns = New Columns.GridColumnCollection(Me)
        End Sub

        Friend Sub Changed()
            If GridControl IsNot Nothing Then GridControl.Refresh_()
        End Sub

        Friend Sub RaiseCellValueChanged(rowHandle As Integer, column As Columns.GridColumn, value As Object)
            RaiseEvent CellValueChanged(Me, New Base.CellValueChangedEventArgs(rowHandle, column, value))
        End Sub

        ''' <summary>The row filter of the columns' "[Field] = value" filters.</summary>
        Friend Function Filter() As String
            Dim parts As New List(Of String)
            For Each column In Columns.Where(Function(c) c.FilterInfo IsNot Nothing)
                ' Only a FilterString of exactly the form [word] = digits survives; any other
                ' filter is skipped without an error, so it restricts no rows, whereas DevExpress
                ' parses its full criteria language. A filter also applies only when the
                ' DataSource is a DataTable.
                Dim m = System.Text.RegularExpressions.Regex.Match(column.FilterInfo.FilterString, "^\[(\w+)\] = (\d+)$")
                If m.Success Then parts.Add(String.Format("[{0}] = {1}", m.Groups(1).Value, m.Groups(2).Value))
            Next
            Return String.Join(" AND ", parts)
        End Function

        Public Property ActiveFilterEnabled As Boolean
            Get
                Return m_ActiveFilterEnabled
            End Get
            Set(value As Boolean)
                m_ActiveFilterEnabled = value
                Changed()
            End Set
        End Property

        Public Sub ClearColumnsFilter()
            For Each column In Columns
                column.FilterInfo = Nothing
            Next
        End Sub

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(GridControl Is Nothing, 0, GridControl.Rows.Count)
            End Get
        End Property

        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                Return If(GridControl Is Nothing OrElse GridControl.CurrentCell Is Nothing, -1, GridControl.CurrentCell.RowIndex)
            End Get
        End Property

        Public Function GetSelectedRows() As Integer()
            If GridControl Is Nothing Then Return New Integer() {}
            Dim rows = GridControl.SelectedCells.Cast(Of DataGridViewCell).Select(Function(c) c.RowIndex).Concat(GridControl.SelectedRows.Cast(Of DataGridViewRow).Select(Function(r) r.Index))
            If FocusedRowHandle >= 0 Then rows = rows.Concat({FocusedRowHandle})
            Return rows.Distinct.ToArray()
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            If GridControl Is Nothing OrElse GridControl.Rows_ Is Nothing OrElse rowHandle < 0 OrElse rowHandle >= GridControl.Rows_.Count Then Return Nothing
            Return GridControl.Rows_(rowHandle).Row
        End Function

        ''' <summary>Ends the cell edit so that its value stands in the row.</summary>
        Public Sub PostEditor()
            If GridControl IsNot Nothing Then GridControl.EndEdit()
        End Sub
    End Class
End Namespace
