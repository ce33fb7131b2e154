' Stand-in for DevExpress's data grid (GridControl, GridView, GridColumn): a DataGridView over the bound table.
Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly Grid As New DataGridView With {.Dock = DockStyle.Fill, .AutoGenerateColumns = False, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .BackgroundColor = Color.White, .RowHeadersWidth = 24,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Private _source As Object
        Private _view As Views.Base.BaseView
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            Controls.Add(Grid)
            MainView = New GridView
            AddHandler Grid.CellFormatting, AddressOf FormatCell
            AddHandler Grid.CellBeginEdit, Sub(s, e) e.Cancel = Not CType(Grid.Columns(e.ColumnIndex).Tag, GridColumn).OptionsColumn.AllowEdit
            ' Each edited value is committed to its DataRow at once, so the table sees it without the row being left.
            AddHandler Grid.CellEndEdit, Sub(s, e) Grid.BindingContext(Grid.DataSource).EndCurrentEdit()
        End Sub

        Public Property MainView As Views.Base.BaseView
            Get
                Return _view
            End Get
            Set(value As Views.Base.BaseView)
                _view = value
                value.GridControl = Me
                Bind()
            End Set
        End Property

        Friend ReadOnly Property View As GridView
            Get
                Return CType(_view, GridView)
            End Get
        End Property

        ' A DataTable.
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                Bind()
            End Set
        End Property

        Friend ReadOnly Property List As DataView
            Get
                Return TryCast(_source, DataTable)?.DefaultView
            End Get
        End Property

        Private Sub Bind()
            Grid.DataSource = Nothing
            Grid.Columns.Clear()
            If List Is Nothing Then Return
            View.Populate(List.Table)
            For Each c In View.Columns
                Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = c.FieldName, .HeaderText = c.Caption, .Tag = c,
                    .Name = c.FieldName, .SortMode = DataGridViewColumnSortMode.Automatic})
            Next
            Grid.DataSource = List
        End Sub

        ' Every drawn cell shows the view's display text and the colours its RowCellStyle handlers choose.
        Private Sub FormatCell(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex < 0 Then Return
            Dim c As GridColumn = Grid.Columns(e.ColumnIndex).Tag
            e.Value = View.GetRowCellDisplayText(e.RowIndex, c)
            e.FormattingApplied = True
            Dim a = View.CellStyle(e.RowIndex, c, e.CellStyle.ForeColor, e.CellStyle.BackColor)
            e.CellStyle.ForeColor = a.ForeColor
            e.CellStyle.BackColor = a.BackColor
            If a.Font IsNot Nothing Then e.CellStyle.Font = a.Font
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property GridControl As GridControl
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits Base.BaseView
        Public ReadOnly Property Columns As New GridColumnCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public Event RowCellStyle As EventHandler(Of RowCellStyleEventArgs)

        ' Row handles are the rows' positions in the bound view, in the order shown (sorting included).
        Public ReadOnly Property RowCount As Integer
            Get
                Return If(GridControl?.List Is Nothing, 0, GridControl.List.Count)
            End Get
        End Property

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GridControl.List(rowHandle)(column.FieldName)
        End Function

        ' Dates show as short dates; nulls as empty text.
        Public Function GetRowCellDisplayText(rowHandle As Integer, column As GridColumn) As String
            Dim v = GetRowCellValue(rowHandle, column)
            If TypeOf v Is Date Then Return CDate(v).ToString("d")
            Return Convert.ToString(v)
        End Function

        Friend Function CellStyle(rowHandle As Integer, column As GridColumn, fore As Color, back As Color) As AppearanceObject
            Dim e As New RowCellStyleEventArgs With {.RowHandle = rowHandle, .Column = column,
                .Appearance = New AppearanceObject With {.ForeColor = fore, .BackColor = back}}
            RaiseEvent RowCellStyle(Me, e)
            Return e.Appearance
        End Function

        ' The columns follow the bound table's fields, keeping the settings of those that stay.
        Friend Sub Populate(t As DataTable)
            For Each c In Columns.Where(Function(x) Not t.Columns.Contains(x.FieldName)).ToList()
                Columns.Remove(c)
            Next
            For Each dc As DataColumn In t.Columns
                If Columns(dc.ColumnName) Is Nothing Then Columns.Add(New GridColumn With {.FieldName = dc.ColumnName})
            Next
        End Sub
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs
        Public Property RowHandle As Integer
        Public Property Column As GridColumn
        Public Property Appearance As AppearanceObject
    End Class

    Public Class GridOptionsView
        Public Property ShowGroupPanel As Boolean = True
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Public Property FieldName As String
        Public ReadOnly Property OptionsColumn As New OptionsColumn

        Public ReadOnly Property Caption As String
            Get
                Return FieldName
            End Get
        End Property
    End Class

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
    End Class

    Public Class GridColumnCollection
        Inherits ObjectModel.Collection(Of GridColumn)

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return Me.FirstOrDefault(Function(c) c.FieldName = fieldName)
            End Get
        End Property
    End Class
End Namespace
