' Lists products from a local database in a grid and lets the user edit, delete, search by
' barcode, import, or bulk-delete them. Each load or search replaces the shared fields dtProductos
' and adapterProductos, so the save button writes back through whichever query ran last.
' Single-product edits and creation go to the default frmArticulo instance, which receives
' EsNuevo1 and, for edits, IdArticulo1 before ShowDialog. When a save changes prices, the changed
' rows and the highest IdLista are handed to frmPreciosAumentado.
Imports System.Data.OleDb


Public Class frmGestionarArticulos
    Dim CodigoBarras As String
    Public adapterProductos As OleDbDataAdapter
    Public dtProductos As DataTable

    ''' <summary>
    ''' The sort order is set up before loadProductos binds data, so the first rows show up already
    ''' sorted by IdProducto descending.
    ''' </summary>
    Private Sub frmGestionarArticulos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
        loadProductos()

    End Sub
    Public Sub CargarDatos()
        ' BeginSort and EndSort group the clear and the new sort into one re-sort, and Finally
        ' makes sure EndSort runs even if the IdProducto column lookup throws.
        With Me.GridView1
            .BeginSort()
            Try
                .ClearSorting()
                .Columns("IdProducto").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Finally
                .EndSort()
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Reads IdProducto from the focused grid row; any failure, such as no focused row or a value
    ''' that cannot convert to Integer, returns 0.
    ''' </summary>
    Private Function DameID() As Integer
        Dim id As Integer
        Try
            id = Me.GridView1.GetRowCellValue(Me.GridView1.FocusedRowHandle, "IdProducto")
        Catch ex As Exception
            id = 0
        End Try
        Return id
    End Function

    Private Sub EditarArtículoToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim id As Integer = DameID()
        With frmArticulo
            .EsNuevo1 = False
            .IdArticulo1 = id
            .ShowDialog()
        End With
    End Sub

    Private Sub EliminarArtículoToolStripMenuItem_Click(sender As Object, e As EventArgs)

        If MsgBox("Está seguro de eliminar este articulo?", vbQuestion + vbYesNo, "Confirme") = vbYes Then
            Dim id As Integer = DameID()
            Try
                ' After the delete the grid gets a new DataSource, so CargarDatos runs again to
                ' put back the descending IdProducto sort.
                ProductosTableAdapter.DeleteProducto(id)
                MsgBox("El contacto se eliminó correctamente", vbInformation + vbOKOnly, "OK")
                loadProductos()
                CargarDatos()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs)
        With frmArticulo
            .EsNuevo1 = True
            .ShowDialog()
        End With
    End Sub

    Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs)
        Dim id As Integer = DameID()
        With frmArticulo
            .EsNuevo1 = False
            .IdArticulo1 = id
            .ShowDialog()
        End With
    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click

        If MsgBox("Está seguro de eliminar este Artículo?", vbQuestion + vbYesNo, "Confirme") = vbYes Then
            Dim id As Integer = DameID()
            Try
                ProductosTableAdapter.DeleteProducto(id)
                MsgBox("El artículo se eliminó correctamente")
                loadProductos()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If codbarrasfind.Text <> "" Then
            CodigoBarras = codbarrasfind.Text
            Try
                ' FillByCod_Barras returns the number of rows filled, so any nonzero count means
                ' true. The grid itself is then reloaded through buscarArticulo.
                If ProductosTableAdapter.FillByCod_Barras(ProductosDataSet.productos, CodigoBarras) Then
                    buscarArticulo(CodigoBarras)
                Else
                    If MsgBox("El artículo buscado no existe, ¿desea crearlo?", vbQuestion + vbYesNo, "Confirme") = vbYes Then
                        codbarrasfind.Text = ""
                        With frmArticulo
                            .EsNuevo1 = True
                            .ShowDialog()
                        End With
                    End If

                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles ProductosGridControl.DoubleClick
        Dim id As Integer = DameID()
        With frmArticulo
            .EsNuevo1 = False
            .IdArticulo1 = id
            .ShowDialog()
        End With
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs)
        With frmArticulo
            .EsNuevo1 = True
            .ShowDialog()
        End With
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim id As Integer = DameID()
        ' The focused product id goes in as IdLista1, and the grid reloads only after the modal
        ' import dialog closes.
        With New frmImportarDatos
            .IdLista1 = id
            .NombreFormulario1 = "gestionararticulos"
            .ShowDialog()
        End With
        loadProductos()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        With frmArticulo
            .EsNuevo1 = True
            .ShowDialog()
        End With
    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim consulta As DialogResult = MessageBox.Show("Esta acción eliminará todos los artículos, ¿Desea continuar?", "Espere..",
                                      MessageBoxButtons.YesNo)
        If consulta = DialogResult.Yes Then
            ' Removes every product row; the grid is reloaded right after so it does not show
            ' deleted rows.
            ProductosTableAdapter.DeleteTodosProductos()
            loadProductos()
            MsgBox("Los artículos fueron eliminados correctamente!")
        End If
    End Sub
    Sub loadProductos()

        ' A fresh DataTable and adapter replace the old ones, so any unsaved grid edits are
        ' dropped on reload.
        dtProductos = New DataTable
        Dim oleConnProductosAll As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\productos.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

        Dim sqlProductosAll As String = "select * from productos"
        oleConnProductosAll.Open()
        adapterProductos = New OleDbDataAdapter(sqlProductosAll, oleConnProductosAll)
        adapterProductos.Fill(dtProductos)
        oleConnProductosAll.Close()

        Me.ProductosGridControl.DataSource = dtProductos

    End Sub

    Sub buscarArticulo(codigoBarras As String)

        dtProductos = New DataTable
        Dim oleConnProductosAll As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\productos.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

        ' OleDb binds parameters by position, not by name, so the single ? takes the value added
        ' below whatever name it is given.
        Dim sqlProductosAll As String = "select * from productos where codigo_de_barras = ?"
        oleConnProductosAll.Open()
        adapterProductos = New OleDbDataAdapter(sqlProductosAll, oleConnProductosAll)
        adapterProductos.SelectCommand.Parameters.AddWithValue("@codigo_de_barras", codigoBarras)
        adapterProductos.Fill(dtProductos)
        oleConnProductosAll.Close()

        Me.ProductosGridControl.DataSource = dtProductos

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles cmdGuardarCambio.Click
        Try
            ' Actualiza con los adaptadores de comando que pyeda crear
            Dim cb As New System.Data.OleDb.OleDbCommandBuilder(adapterProductos)


            ' Rows whose precio changed go to frmPreciosAumentado, which stores them as a new list.
            Dim aumentados As DataTable = dtProductos.Clone()
            ' This must run before Update, because Update accepts the changes and clears each
            ' row's Original version. Example: precio 100 edited to 120 is copied; a row where
            ' only descripcion changed keeps equal prices and is skipped.
            For Each fila As DataRow In dtProductos.Select("", "", DataViewRowState.ModifiedCurrent)
                If Not fila("precio").Equals(fila("precio", DataRowVersion.Original)) Then aumentados.ImportRow(fila)
            Next

            ' Actualiza el dataset. 
            adapterProductos.Update(dtProductos)
            MessageBox.Show("Modificación guardada")
            If aumentados.Rows.Count > 0 Then
                ' The connection was closed after the last fill, so it is reopened here only for
                ' the MAX query.
                adapterProductos.SelectCommand.Connection.Open()
                Dim maxLista = New OleDbCommand("SELECT MAX(IdLista) FROM listas", adapterProductos.SelectCommand.Connection).ExecuteScalar()
                adapterProductos.SelectCommand.Connection.Close()
                ' MAX over an empty listas table returns DBNull, which becomes 0 here.
                frmPreciosAumentado.idLista = If(IsDBNull(maxLista), 0, maxLista)
                ' Keeps only the barcode, description and price columns; False means duplicate
                ' rows are not removed.
                frmPreciosAumentado.dtPreciosAumentados = aumentados.DefaultView.ToTable(False, "codigo_de_barras", "descripcion", "precio")
                frmPreciosAumentado.dtgvPreciosAumentado.DataSource = frmPreciosAumentado.dtPreciosAumentados
                frmPreciosAumentado.Show()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
