' Stand-in for DevExpress.XtraReports.UI.XtraReport (see README.md): CreateDocument reads the rows of
' the DataSource, keeps those the FilterString picks with the Parameters, and places the detail band
' once per row, in columns across then down, starting a new page when one is full.
Imports DevExpress.Drawing
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Namespace DevExpress.XtraReports.UI

    Public Enum ReportUnit
        HundredthsOfAnInch
        TenthsOfAMillimeter
    End Enum

    Public Class ReportPrintOptions
        ''' <summary>How many empty labels print when the report has no DataSource.</summary>
        Public Property DetailCountOnEmptyDataSource As Integer = 1
    End Class

    Public Class XtraReport
        Inherits XRControl
        Implements System.ComponentModel.ISupportInitialize

        Private unit As ReportUnit

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)
        Public ReadOnly Property ComponentStorage As New List(Of System.ComponentModel.IComponent)
        Public ReadOnly Property Parameters As New List(Of Parameter)
        Public ReadOnly Property ParameterPanelLayoutItems As New List(Of ParameterPanelLayoutItem)
        Public ReadOnly Property ReportPrintOptions As New ReportPrintOptions()
        ''' <summary>A DataSet whose DataMember table the DataAdapter fills, or a SqlDataSource.</summary>
        Public Property DataSource As Object
        Public Property DataMember As String
        ''' <summary>A TableAdapter: its Fill(table) is called, late-bound, for the DataMember table.</summary>
        Public Property DataAdapter As Object
        Public Property FilterString As String
        ''' <summary>Left, right, top and bottom margins, in the report's unit.</summary>
        Public Property Margins As New DXMargins(100, 100, 100, 100)
        Public Property PageWidth As Integer = 850
        Public Property PageHeight As Integer = 1100
        Public Property PaperKind As DevExpress.Drawing.Printing.DXPaperKind
        ''' <summary>The designers give PageWidth and PageHeight already turned.</summary>
        Public Property Landscape As Boolean
        ''' <summary>A continuous roll: one page, as long as its labels.</summary>
        Public Property RollPaper As Boolean
        Public Property SnapGridSize As Single
        Public Property Version As String
        ''' <summary>The document the last CreateDocument built.</summary>
        Public ReadOnly Property Pages As New List(Of Page)

        Public Sub New()
            Dpi = 100
        End Sub

        ''' <summary>Sets the unit of every size and position: Dpi is the units per inch.</summary>
        Public Property ReportUnit As ReportUnit
            Get
                Return unit
            End Get
            Set(value As ReportUnit)
                unit = value
                Dpi = If(value = ReportUnit.TenthsOfAMillimeter, 254, 100)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Sub CreateDocument()
            Pages.Clear()
            Dim detail = Bands.OfType(Of DetailBand)().First()
            For Each band In Bands
                band.Parent = Me
                band.Adopt()
                band.Width = PageWidth - Margins.Left - Margins.Right
            Next
            Dim columns = 1, columnStep = 0F
            If detail.MultiColumn.Mode = MultiColumnMode.UseColumnWidth AndAlso detail.MultiColumn.ColumnWidth > 0 Then
                columnStep = detail.MultiColumn.ColumnWidth + detail.MultiColumn.ColumnSpacing
                columns = Math.Max(1, CInt(Math.Floor((detail.Width + detail.MultiColumn.ColumnSpacing) / columnStep)))
                detail.Width = detail.MultiColumn.ColumnWidth
            End If
            Dim height = detail.HeightF
            Dim firstRows As New List(Of DataRow)
            Dim page As Page = Nothing, line = 0, column = 0
            For Each row In Rows()
                If column = columns Then
                    column = 0
                    line += 1
                End If
                If page Is Nothing OrElse (Not RollPaper AndAlso line > 0 AndAlso Margins.Top + (line + 1) * height > PageHeight - Margins.Bottom) Then
                    page = New Page(New SizeF(PageWidth, PageHeight), Dpi)
                    Pages.Add(page)
                    firstRows.Add(row)
                    line = 0
                    column = 0
                End If
                detail.Render(page, Margins.Left + column * columnStep, Margins.Top + line * height, Lookup(row))
                column += 1
            Next
            If page Is Nothing Then
                Pages.Add(New Page(New SizeF(PageWidth, PageHeight), Dpi))
                firstRows.Add(Nothing)
            ElseIf RollPaper Then
                page.Size = New SizeF(PageWidth, Margins.Top + (line + 1) * height + Margins.Bottom)
            End If
            ' The margin bands print on every page, with the fields of the page's first row.
            For i = 0 To Pages.Count - 1
                Dim lookup = Me.Lookup(firstRows(i))
                For Each band In Bands.OfType(Of TopMarginBand)()
                    band.Render(Pages(i), Margins.Left, 0, lookup)
                Next
                For Each band In Bands.OfType(Of BottomMarginBand)()
                    band.Render(Pages(i), Margins.Left, Pages(i).Size.Height - Margins.Bottom, lookup)
                Next
            Next
        End Sub

        Private Function Rows() As List(Of DataRow)
            Dim table As DataTable
            If DataSource Is Nothing Then
                Return Enumerable.Repeat(Of DataRow)(Nothing, ReportPrintOptions.DetailCountOnEmptyDataSource).ToList()
            ElseIf TypeOf DataSource Is DevExpress.DataAccess.Sql.SqlDataSource Then
                table = CType(DataSource, DevExpress.DataAccess.Sql.SqlDataSource).Fill(Me)
            Else
                table = CType(DataSource, DataSet).Tables(DataMember)
                If table Is Nothing Then Throw New InvalidOperationException("El DataSet no tiene la tabla " & DataMember)
                If DataAdapter IsNot Nothing Then DataAdapter.Fill(table)
            End If
            Return table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted AndAlso Criteria.Passes(FilterString, Lookup(r))).ToList()
        End Function

        ''' <summary>Names for expressions: "Parameters.name" is a report parameter, any other a field of the row.</summary>
        Friend Function Lookup(row As DataRow) As Func(Of String, Object)
            Dim fields = RowLookup(row)
            Return Function(name)
                       If Not name.StartsWith("Parameters.", StringComparison.Ordinal) Then Return fields(name)
                       Dim parameter = Parameters.FirstOrDefault(Function(p) p.Name = name.Substring(11))
                       If parameter Is Nothing Then Throw New ArgumentException("No existe el parámetro " & name.Substring(11))
                       Return parameter.Value
                   End Function
        End Function

        ''' <summary>A row's fields by name; [productoslista.cod_barras] is cod_barras of table productoslista.</summary>
        Friend Shared Function RowLookup(row As DataRow) As Func(Of String, Object)
            Return Function(name)
                       If row Is Nothing Then Return Nothing
                       If Not row.Table.Columns.Contains(name) AndAlso name.Contains(".") Then name = name.Substring(name.IndexOf("."c) + 1)
                       If Not row.Table.Columns.Contains(name) Then Throw New ArgumentException("No existe el campo " & name)
                       Return If(IsDBNull(row(name)), Nothing, row(name))
                   End Function
        End Function
    End Class

End Namespace
