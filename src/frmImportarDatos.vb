''' <summary>
''' Imports products from a CSV file into productos. The file's first row names productos columns;
''' each following row becomes a product.
''' </summary>
Public Class frmImportarDatos
    Private IdLista As Integer
    Private NombreFormulario As String

    Public Property IdLista1 As Integer
        Get
            Return IdLista
        End Get
        Set(value As Integer)
            IdLista = value
        End Set
    End Property

    Public Property NombreFormulario1 As String
        Get
            Return NombreFormulario
        End Get
        Set(value As String)
            NombreFormulario = value
        End Set
    End Property

    Private Sub frmImportarDatos_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub

    Private Sub btnImportar_Click(sender As Object, e As EventArgs) Handles btnImportar.Click
        If OpenF.ShowDialog() = DialogResult.OK Then
            Try
                MsgBox("Se importaron " & ImportarArchivo(OpenF.FileName) & " artículos", MsgBoxStyle.Information, "OK")
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reads the file and saves its rows as new products. Returns how many were saved.
    ''' </summary>
    Public Function ImportarArchivo(ruta As String) As Integer
        Using lector As New FileIO.TextFieldParser(ruta)
            lector.SetDelimiters(",")
            lector.HasFieldsEnclosedInQuotes = True
            Dim columnas() As String = lector.ReadFields()
            While Not lector.EndOfData
                Dim campos() As String = lector.ReadFields()
                Dim fila As DataRow = Me.ProductosDataSet.productos.NewRow()
                For i As Integer = 0 To columnas.Length - 1
                    fila(columnas(i).Trim()) = If(campos(i) = "", DBNull.Value, campos(i))
                Next
                Me.ProductosDataSet.productos.Rows.Add(fila)
            End While
        End Using
        Return Me.ProductosTableAdapter.Update(Me.ProductosDataSet.productos)
    End Function
End Class
