' Saves a grid of adjusted prices as a new price list. The save handler first checks that the
' first three cells of every data row are filled, then inserts a list record, then inserts one
' product-price row per grid row. It also fills dt from productoslista through the public adapter
' and writes it back, then refreshes frmGestionarArticulos and closes. idLista is never assigned
' in this class; its value plus one is used as the new list's id.
Imports System.Data.OleDb

Public Class frmPreciosAumentado

    Public adapter As OleDbDataAdapter
    Public dt As DataTable
    Public idLista As Integer
    Public dtPreciosAumentados As New DataTable

    Private Sub cmdGuardarActualizado_Click(sender As Object, e As EventArgs) Handles cmdGuardarActualizado.Click
        'abro lista y la pongo a que libere para poder cerrarla
        Dim variantemporal As String = "Actualizacion mafiosa"
        Me.ListasBindingSource.EndEdit()

        ' The last grid row is left out as the new-entry row. For example, 4 data rows give a
        ' RowCount of 5, so f runs from 0 to 3.
        For f As Integer = 0 To Me.dtgvPreciosAumentado.RowCount - 2
            For c As Integer = 0 To 2
                If IsDBNull(Me.dtgvPreciosAumentado.Rows(f).Cells(c).Value) Then
                    ' The wait form is closed before returning, so the message is not left behind
                    ' it.
                    Me.SplashScreenManager1.CloseWaitForm()
                    MessageBox.Show("Hay celdas vacías en la fila " & (f + 1).ToString())
                    Exit Sub
                End If
            Next
        Next

        ' The list record is created only after every row has passed the empty-cell check.
        Me.ListasTableAdapter.InsertarLista(variantemporal)
        Dim numerodefilas As Integer = Me.dtgvPreciosAumentado.RowCount - 1

        'primero hay que traer los precios para poder editarlos
        dt = New DataTable

        'se instancia la conexion y se genera
        Dim conn As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\productos.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim query As String = "select * from productoslista"
        adapter = New OleDbDataAdapter(query, conn)
        Try
            conn.Open()
            adapter.Fill(dt)
        Finally
            conn.Close()
        End Try
        Dim codigobarra As String
        Dim codigoantiguo As String
        Dim preciomodificado As Double
        'GUARDO ACA
        For i As Integer = 0 To numerodefilas - 1
            codigobarra = Me.dtgvPreciosAumentado.Rows(i).Cells(0).Value
            codigoantiguo = Me.dtgvPreciosAumentado.Rows(i).Cells(1).Value
            ' Rows with empty cells are rejected before the list is created.
            preciomodificado = Me.dtgvPreciosAumentado.Rows(i).Cells(2).Value
            ' Each row is stored under idLista + 1, the new list's id. The price goes from Double
            ' to Decimal.
            Me.ProductoslistaTableAdapter.InsertArticuloPrecioModificado(CStr(idLista + 1), codigobarra, codigoantiguo, CDec(preciomodificado))

        Next

        Try
            ' The command builder derives the commands that Update needs from the adapter's select
            ' * query.
            Dim cb As New OleDbCommandBuilder(adapter)

            adapter.Update(dt)

            MessageBox.Show("Modificación guardada")

            Me.SplashScreenManager1.CloseWaitForm()
            MsgBox("Se guardaron los productos modificados")
            ' Reloads the article management form so it shows the saved prices.
            With frmGestionarArticulos
                .CargarDatos()
            End With
            Me.Close()

        Catch ex As Exception
            Me.ProductoslistaBindingSource.EndEdit()
            MessageBox.Show(ex.Message)
            Me.SplashScreenManager1.CloseWaitForm()
        End Try

    End Sub

    Private Sub frmPreciosAumentado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Fill lista list
        Me.ListasTableAdapter.Fill(Me.ProductosDataSet.listas)
    End Sub
End Class
