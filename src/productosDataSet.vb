' The typed DataSet productosDataSet (the tables of productos.mdb) and its TableAdapters, which read
' and write the database through OleDb on My.Settings.productosConnectionString.

<Global.System.ComponentModel.DesignerCategory("code")>
Partial Public Class productosDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        DataSetName = "productosDataSet"
        ' Tables(1) must be productos: frmAgregarItemList reads Tables(1) after filling productos.
        Tables.AddRange(New DataTable() {New listasDataTable(), New productosDataTable(), New productoslistaDataTable(),
                         New plantillasDataTable(), New RubrosDataTable(), New SubrubrosDataTable(),
                         New listasparaimpDataTable()})
    End Sub

    Public ReadOnly Property listas As listasDataTable
        Get
            Return Tables("listas")
        End Get
    End Property

    Public ReadOnly Property productos As productosDataTable
        Get
            Return Tables("productos")
        End Get
    End Property

    Public ReadOnly Property productoslista As productoslistaDataTable
        Get
            Return Tables("productoslista")
        End Get
    End Property

    Public ReadOnly Property plantillas As plantillasDataTable
        Get
            Return Tables("plantillas")
        End Get
    End Property

    Public ReadOnly Property Rubros As RubrosDataTable
        Get
            Return Tables("Rubros")
        End Get
    End Property

    Public ReadOnly Property Subrubros As SubrubrosDataTable
        Get
            Return Tables("Subrubros")
        End Get
    End Property

    Public ReadOnly Property listasparaimp As listasparaimpDataTable
        Get
            Return Tables("listasparaimp")
        End Get
    End Property

    ''' <summary>
    ''' Adds the columns named in spec to table. spec lists "name:type" separated by spaces, type
    ''' one of K (autoincrement Integer key), I (Integer), D (Decimal), F (Date), B (Boolean);
    ''' a name without a type is String.
    ''' </summary>
    Friend Shared Sub AddColumns(table As DataTable, spec As String)
        Dim types As New Dictionary(Of String, Type) From {
            {"K", GetType(Integer)}, {"I", GetType(Integer)}, {"D", GetType(Decimal)},
            {"F", GetType(Date)}, {"B", GetType(Boolean)}, {"", GetType(String)}}
        For Each item In spec.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts = (item & ":").Split(":"c)
            Dim column = table.Columns.Add(parts(0), types(parts(1)))
            If parts(1) = "K" Then
                column.AutoIncrement = True
                column.AutoIncrementSeed = -1
                column.AutoIncrementStep = -1
                table.PrimaryKey = {column}
            End If
        Next
    End Sub

    Public Class listasDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("listas")
            AddColumns(Me, "IdLista:K NombreLista EsOferta:B ConImagen:B ConTexto:B ConPromo:B TextoGlobal ImagenGlobal")
        End Sub
    End Class

    Public Class productosDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("productos")
            AddColumns(Me, "IdProducto:K codigo_de_barras descripcion precio:D rubro subrubro tipo_producto imagen " &
                       "precio_x_unidad:D unidad_medida empresa direccion_empresa codigo_interno rne rnpa code marca " &
                       "modelo color size dato1")
        End Sub
    End Class

    Public Class productoslistaDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("productoslista")
            AddColumns(Me, "IdItem:K IdLista cod_barras descripcion precio:D precio2:D precio3:D texto_especial " &
                       "ruta_imagen ruta_cobarras precioPeso unidadMedida valor fechaElaboracion:F lote1 " &
                       "fechaVencimiento:F nomEmpresa1 direccion1 codigo_interno1 rne1 rnpa1 coderopa marcaropa " &
                       "modeloropa colorropa sizeropa rubro subrubro idproducto:I cant2:I cant3:I precio4:D cant4:I " &
                       "unidad_medida")
        End Sub
    End Class

    Public Class plantillasDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("plantillas")
            AddColumns(Me, "IdPlantilla:K nombrep observaciones1")
        End Sub
    End Class

    Public Class RubrosDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Rubros")
            AddColumns(Me, "IdRubro:K rubro")
        End Sub
    End Class

    Public Class SubrubrosDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("Subrubros")
            AddColumns(Me, "IdSubrubro:K subrubro")
        End Sub
    End Class

    Public Class listasparaimpDataTable
        Inherits DataTable
        Public Sub New()
            MyBase.New("listasparaimp")
            AddColumns(Me, "Id:K IdLista")
        End Sub
    End Class
End Class

Namespace productosDataSetTableAdapters

    ''' <summary>
    ''' What every TableAdapter shares: Fill of the whole table, Update of a table's changes, and
    ''' running its own SQL with the values bound by position.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategory("code")>
    Public MustInherit Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly tableName As String

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(tableName As String)
            Me.tableName = tableName
        End Sub

        Private Function NewAdapter(where As String, values() As Object) As Global.System.Data.OleDb.OleDbDataAdapter
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter("SELECT * FROM " & tableName & where,
                New Global.System.Data.OleDb.OleDbConnection(My.Settings.productosConnectionString))
            For Each value In values
                adapter.SelectCommand.Parameters.AddWithValue("?", value)
            Next
            Return adapter
        End Function

        ''' <summary>Fills table with the rows that match where; returns how many were read.</summary>
        Protected Function FillWhere(table As DataTable, where As String, ParamArray values() As Object) As Integer
            If ClearBeforeFill Then table.Clear()
            Using adapter = NewAdapter(where, values)
                Return adapter.Fill(table)
            End Using
        End Function

        Public Function Fill(table As DataTable) As Integer
            Return FillWhere(table, "")
        End Function

        ''' <summary>Saves the rows' additions, changes and deletions; returns how many were saved.</summary>
        Public Function Update(rows() As DataRow) As Integer
            Using adapter = NewAdapter("", {}), builder As New Global.System.Data.OleDb.OleDbCommandBuilder(adapter)
                Return adapter.Update(rows)
            End Using
        End Function

        Public Function Update(table As DataTable) As Integer
            Return Update(table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        Protected Function Execute(sql As String, ParamArray values() As Object) As Integer
            Using connection As New Global.System.Data.OleDb.OleDbConnection(My.Settings.productosConnectionString),
                  command As New Global.System.Data.OleDb.OleDbCommand(sql, connection)
                For Each value In values
                    command.Parameters.AddWithValue("?", value)
                Next
                connection.Open()
                Return command.ExecuteNonQuery()
            End Using
        End Function
    End Class

    Public Class productosTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("productos")
        End Sub

        Public Function FillByCod_Barras(table As productosDataSet.productosDataTable, codigo_de_barras As String) As Integer
            Return FillWhere(table, " WHERE codigo_de_barras = ?", codigo_de_barras)
        End Function

        Public Function FillByDescripcion(table As productosDataSet.productosDataTable, descripcion As String) As Integer
            Return FillWhere(table, " WHERE descripcion = ?", descripcion)
        End Function

        Public Function FillByIdContacto(table As productosDataSet.productosDataTable, IdProducto As Integer) As Integer
            Return FillWhere(table, " WHERE IdProducto = ?", IdProducto)
        End Function

        Public Function DeleteProducto(IdProducto As Integer) As Integer
            Return Execute("DELETE FROM productos WHERE IdProducto = ?", IdProducto)
        End Function

        Public Function DeleteTodosProductos() As Integer
            Return Execute("DELETE FROM productos")
        End Function
    End Class

    Public Class productoslistaTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("productoslista")
        End Sub

        ''' <summary>
        ''' Adds one row to a list. Callers pass "" for precio2 and precio3, which are stored as
        ''' NULL; any other value must convert to Decimal.
        ''' </summary>
        Public Function InsertArticulo(IdLista As String, cod_barras As String, descripcion As String, precio As Decimal,
                                       precio2 As Object, precio3 As Object, texto_especial As String,
                                       ruta_imagen As String, ruta_cobarras As String, precioPeso As String,
                                       unidadMedida As String, valor As String, fechaElaboracion As Date, lote1 As String,
                                       fechaVencimiento As Date, nomEmpresa1 As String, direccion1 As String,
                                       codigo_interno1 As String, rne1 As String, rnpa1 As String, coderopa As String,
                                       marcaropa As String, modeloropa As String, colorropa As String,
                                       sizeropa As String) As Integer
            Return Execute("INSERT INTO productoslista (IdLista, cod_barras, descripcion, precio, precio2, precio3, " &
                           "texto_especial, ruta_imagen, ruta_cobarras, precioPeso, unidadMedida, valor, " &
                           "fechaElaboracion, lote1, fechaVencimiento, nomEmpresa1, direccion1, codigo_interno1, " &
                           "rne1, rnpa1, coderopa, marcaropa, modeloropa, colorropa, sizeropa) VALUES " &
                           "(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)",
                           IdLista, cod_barras, descripcion, precio, OptionalPrice(precio2), OptionalPrice(precio3),
                           texto_especial, ruta_imagen, ruta_cobarras, precioPeso, unidadMedida, valor,
                           fechaElaboracion, lote1, fechaVencimiento, nomEmpresa1, direccion1, codigo_interno1,
                           rne1, rnpa1, coderopa, marcaropa, modeloropa, colorropa, sizeropa)
        End Function

        Private Shared Function OptionalPrice(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull OrElse value.ToString() = "" Then Return DBNull.Value
            Return CDec(value)
        End Function

        Public Function InsertArticuloPrecioModificado(IdLista As String, cod_barras As String, descripcion As String,
                                                       precio As Decimal) As Integer
            Return Execute("INSERT INTO productoslista (IdLista, cod_barras, descripcion, precio) VALUES (?, ?, ?, ?)",
                           IdLista, cod_barras, descripcion, precio)
        End Function
    End Class

    Public Class listasTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("listas")
        End Sub

        Public Function FillByIdLista(table As productosDataSet.listasDataTable, IdLista As Integer) As Integer
            Return FillWhere(table, " WHERE IdLista = ?", IdLista)
        End Function

        Public Function FillByNombreLista(table As productosDataSet.listasDataTable, NombreLista As String) As Integer
            Return FillWhere(table, " WHERE NombreLista LIKE ?", "%" & NombreLista & "%")
        End Function

        Public Function InsertarLista(NombreLista As String) As Integer
            Return Execute("INSERT INTO listas (NombreLista) VALUES (?)", NombreLista)
        End Function
    End Class

    Public Class plantillasTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("plantillas")
        End Sub
    End Class

    Public Class RubrosTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Rubros")
        End Sub
    End Class

    Public Class SubrubrosTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("Subrubros")
        End Sub
    End Class

    Public Class listasparaimpTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("listasparaimp")
        End Sub
    End Class

    ''' <summary>
    ''' Saves the changes of a whole productosDataSet through the adapters it has been given, in
    ''' the order UpdateOrder names.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategory("code")>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property listasTableAdapter As listasTableAdapter
        Public Property productosTableAdapter As productosTableAdapter
        Public Property productoslistaTableAdapter As productoslistaTableAdapter
        Public Property plantillasTableAdapter As plantillasTableAdapter
        Public Property RubrosTableAdapter As RubrosTableAdapter
        Public Property SubrubrosTableAdapter As SubrubrosTableAdapter
        Public Property listasparaimpTableAdapter As listasparaimpTableAdapter
        ' Tables the database no longer has; designers only set these to Nothing.
        Public Property marcasTableAdapter As Object
        Public Property plantillaspimprimirTableAdapter As Object

        ''' <summary>
        ''' Saves each table's changes through its adapter (tables without one keep theirs) and
        ''' returns how many rows were saved. With BackupDataSetBeforeUpdate a failure puts the
        ''' dataset back as it was.
        ''' </summary>
        Public Function UpdateAll(dataSet As productosDataSet) As Integer
            If dataSet Is Nothing Then Throw New ArgumentNullException("dataSet")
            If Not dataSet.HasChanges() Then Return 0
            Dim backup As DataSet = If(BackupDataSetBeforeUpdate, dataSet.Copy(), Nothing)
            Dim pairs = {New KeyValuePair(Of TableAdapterBase, DataTable)(listasTableAdapter, dataSet.listas),
                         New KeyValuePair(Of TableAdapterBase, DataTable)(productosTableAdapter, dataSet.productos),
                         New KeyValuePair(Of TableAdapterBase, DataTable)(productoslistaTableAdapter, dataSet.productoslista),
                         New KeyValuePair(Of TableAdapterBase, DataTable)(plantillasTableAdapter, dataSet.plantillas),
                         New KeyValuePair(Of TableAdapterBase, DataTable)(RubrosTableAdapter, dataSet.Rubros),
                         New KeyValuePair(Of TableAdapterBase, DataTable)(SubrubrosTableAdapter, dataSet.Subrubros),
                         New KeyValuePair(Of TableAdapterBase, DataTable)(listasparaimpTableAdapter, dataSet.listasparaimp)}
            Dim states = If(UpdateOrder = UpdateOrderOption.InsertUpdateDelete,
                            {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted},
                            {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted})
            Dim saved As Integer = 0
            Try
                For Each state In states
                    For Each pair In pairs
                        If pair.Key Is Nothing Then Continue For
                        Dim rows = pair.Value.Select("", "", state)
                        If rows.Length > 0 Then saved += pair.Key.Update(rows)
                    Next
                Next
            Catch
                If backup IsNot Nothing Then
                    dataSet.Clear()
                    dataSet.Merge(backup)
                End If
                Throw
            End Try
            Return saved
        End Function
    End Class
End Namespace
