Imports System.Data.OleDb

Public Class frmArticulo

    ' Propiedad Codigo
    Private IdArticulo As Integer
    ''' <summary>
    ''' Read in Load to pick the product to edit when EsNuevo is false.
    ''' </summary>
    Public Property IdArticulo1() As Integer
        Get
            Return Me.IdArticulo
        End Get
        Set(ByVal value As Integer)
            Me.IdArticulo = value
        End Set
    End Property

    'Property - nuevo artículo o editar artículo
    Private EsNuevo
    ''' <summary>
    ''' Set EsNuevo1 before the form loads, because Load reads it to choose between a new row and
    ''' editing.
    ''' </summary>
    Public Property EsNuevo1()
        Get
            Return Me.EsNuevo
        End Get
        Set(ByVal value)
            Me.EsNuevo = value
        End Set
    End Property

    '-------------->PROPERTY DE CODIGO DE BARRAS PARA CHQUEAR DE LA BD.<--------------
    Private CodigoBarras1 As String
    ''' <summary>
    ''' Saves the current product. New products get a barcode lookup first and the form stays open
    ''' for the next entry. Edits save directly and close the form.
    ''' </summary>
    Public Sub guardarDatos()

        '-------------->CODIGO MODIFICADO ABAJO, DONDE CHEQUEA QUE EL CODIGO NO SE REPITA.<--------------

        If EsNuevo Then
            '--------CHEQUEA SI EXISTE EL CÓDIGO EN LA BD--------
            Dim cadCn As String
            Dim cadSql As String
            'cadCn es la variable de tipo string que almacena el proveedor...
            cadCn = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
                        "Data Source=|DataDirectory|\productos.mdb;" & _
                        "Persist Security Info=True;" & _
                        "Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            'se crea la conexión...
            con = New OleDbConnection(cadCn)

            'cadSql guarda el select que trae el id del producto buscado por parámetro...
            cadSql = "SELECT IdProducto FROM Productos" & _
                        " WHERE codigo_de_barras=@codigobarras"
            'abre la conexión...
            con.Open()

            'se crea el nuevo comando...
            cmd = New OleDbCommand(cadSql, con)
            ' OleDb binds parameters by position, not by name, so only their order has to match
            ' the placeholders in cadSql.
            cmd.Parameters.AddWithValue("@codigodebarras", Codigo_de_barrasTextEdit.Text)

            'se crea el data reader...
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            Try

                'si hay algún renglón que devolver...
                If dr.Read Then
                    ' If the barcode already exists, nothing is saved. The connection is closed before
                    ' leaving.
                    MsgBox("El Código ya existe!")
                    con.Close()
                    Exit Sub
                Else
                    ' Validate and EndEdit push pending control values into the bound row. Without
                    ' them, UpdateAll could miss the last field edited.
                    Me.Validate()
                    Me.ProductosBindingSource.EndEdit()
                    Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)
                    ' This branch only runs when EsNuevo is true, so every successful insert shows the
                    ' message and starts a blank row.
                    If EsNuevo1 Then
                        MsgBox("Se agregó el artículo a la lista", MsgBoxStyle.Information, "OK")
                        'crea un nuevo registro
                        Me.ProductosBindingSource.AddNew()
                        Me.ProductosBindingSource.MoveLast()
                    End If
                    Call frmGestionarArticulos.CargarDatos()
                    ' These controls are bound to the current row, which after AddNew is the new blank
                    ' one.
                    Codigo_de_barrasTextEdit.Text = Nothing
                    DescripcionTextEdit.Text = Nothing
                    PrecioSpinEdit.Value = 0
                    Precio_x_unidadSpinEdit.Value = 0
                    CodeTextEdit.Text = Nothing
                    MarcaTextEdit.Text = Nothing
                    ModeloTextEdit.Text = Nothing
                    ColorTextEdit.Text = Nothing
                    SizeTextEdit.Text = Nothing
                    con.Close()


                    ' Focus returns to the barcode so the next article can be entered right away.
                    Codigo_de_barrasTextEdit.Focus()

                End If
            Finally
                dr.Close()
                con.Close()
            End Try
        Else

            ' The edit path does no barcode lookup.
            Me.Validate()
            Me.ProductosBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)
            MsgBox("Se actualizó el artículo!")
            Call frmGestionarArticulos.CargarDatos()
            Codigo_de_barrasTextEdit.Text = Nothing
            DescripcionTextEdit.Text = Nothing
            PrecioSpinEdit.Value = 0
            Precio_x_unidadSpinEdit.Value = 0
            CodeTextEdit.Text = Nothing
            MarcaTextEdit.Text = Nothing
            ModeloTextEdit.Text = Nothing
            ColorTextEdit.Text = Nothing
            SizeTextEdit.Text = Nothing
            Me.Close()

        End If

    End Sub

    Private Sub ProductosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)

        If EsNuevo Then
            MsgBox("Se agregó el artículo a la lista", MsgBoxStyle.Information, "OK")
        Else
            MsgBox("Se actualizó el artículo", MsgBoxStyle.Information, "OK")
        End If
        Call frmGestionarArticulos.CargarDatos()
    End Sub

    'Codigo que se ejecuta cuando abro este formulario
    Private Sub frmArticulo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'cargador del dataset de artículos
        'cargador de datos de la tabla príncipal.
        Me.ProductosTableAdapter.Fill(Me.ProductosDataSet.productos)
        ' All type panels start hidden, and the size below shows only the general data. The combo
        ' then shows the panel that applies.
        PanelProductosPesables.Hide()
        PanelIndumentaria.Hide()
        panelImagen.Hide()
        'redimensiono la ventana para mostrar solo los datos generales
        Me.Size = New System.Drawing.Size(735, 294)

        'condicional para ver si es nuevo o editar
        If EsNuevo Then
            ' The new row gives the bound controls a record to edit.
            Me.ProductosBindingSource.AddNew()
            Me.ProductosBindingSource.MoveLast()
        Else
            ' ClearBeforeFill is True, so this replaces the full list filled above with only the
            ' row for IdArticulo.
            Me.ProductosTableAdapter.FillByIdContacto(Me.ProductosDataSet.productos, IdArticulo)
        End If

    End Sub

    '-------------->CONTROLA SI EL CODIGO QUE PASO EXISTE EN LA BASE DE DATOS PARA EVITAR REPETIDOS.<--------------

    Function chequearExist(ByVal codigob As String) As Boolean
        ' This returns the number of rows found, and with ClearBeforeFill it also replaces the
        ' loaded productos rows with the matches.
        If Me.ProductosTableAdapter.FillByCod_Barras(Me.ProductosDataSet.productos, codigob) = 0 Then
            Return False
        Else
            Return True
        End If
    End Function


    '-------------->SUB QUE PERMITE CREAR/ MODIFICAR EL PRODUCTO. SI SE CREA EL NUEVO PRODUCTO, CIERRA LA VENTANA.<--------------
    '-------------->ACTUALIZADO EL 11/02/22<--------------


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)


        If EsNuevo Then
            MsgBox("Se agregó el artículo a la lista", MsgBoxStyle.Information, "OK")
            Me.Close()

        Else
            MsgBox("Se actualizó el artículo", MsgBoxStyle.Information, "OK")
        End If
        Call frmGestionarArticulos.CargarDatos()
    End Sub


    'CONTROLA EL TIPO DE PRODUCTO Y MUESTRA LOS DATOS QUE CORRESPONDEN
    Private Sub comboTipoArticulo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboTipoArticulo.SelectedIndexChanged

        ' Matches the exact item texts set in the designer, so renaming an item there stops its
        ' branch from running.
        If (comboTipoArticulo.SelectedItem.ToString = "Indumentaria - Calzado") Then
            PanelIndumentaria.Show()
            PanelProductosPesables.Hide()
            'redimensiono la ventana para ampliar
            Me.Size = New System.Drawing.Size(735, 450)
            SimpleButton1.Hide()
            SimpleButton2.Visible = True
            SimpleButton4.Show()
            PrecioSpinEdit.Show()
            Label5.Show()
        ElseIf (comboTipoArticulo.SelectedItem.ToString = "Medibles - Fraccionados") Then
            PanelProductosPesables.Show()
            PanelIndumentaria.Hide()
            SimpleButton1.Hide()
            ' The window heights are 294 for general data only, 400 with image, 450 for clothing
            ' and 570 for weighed products.
            Me.Size = New System.Drawing.Size(735, 570)
            SimpleButton2.Visible = True
            PrecioSpinEdit.Hide()
            Label5.Hide()
        ElseIf (comboTipoArticulo.SelectedItem.ToString = "Simples") Then
            PanelProductosPesables.Hide()
            PanelIndumentaria.Hide()
            Label5.Show()
            PrecioSpinEdit.Show()
            SimpleButton1.Show()
            SimpleButton2.Hide()
            Me.Size = New System.Drawing.Size(735, 294)
        ElseIf (comboTipoArticulo.SelectedItem.ToString = "Productos con imágenes") Then
            panelImagen.Show()
            PanelProductosPesables.Hide()
            PanelIndumentaria.Hide()
            SimpleButton1.Show()
            Me.Size = New System.Drawing.Size(735, 400)
        End If
    End Sub


    Dim con As OleDbConnection
    Dim cmd As OleDbCommand
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Call guardarDatos()

    End Sub

    'Codigo que se ejecuta al cerrar el formulario
    Private Sub frmArticulo_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dispose()
    End Sub


    Private Sub SimpleButton1_Click_1(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Call guardarDatos()

        ' This is the default instance, the same one guardarDatos refreshes through CargarDatos.
        Dim myForm As frmGestionarArticulos = frmGestionarArticulos

        'Cargamos los productos
        myForm.loadProductos()
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click

        ' Establecemos un directorio por defecto
        OpenF.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures

        ' Filtro que Acepta solo imagenes jpg y png
        OpenF.Filter = "Imágenes (*.jpg, *.png)|*.jpg; *.png"

        ' Nombre de archivo por defecto
        OpenF.FileName = "Selecciona una imágen"

        ' Validamos que el usuario haya Cargado un archivo
        If OpenF.ShowDialog() = DialogResult.OK Then

            ' Only the file path is stored, through the binding of ImagenTextEdit to imagen. The
            ' image itself is not copied.
            ImagenTextEdit.Text = OpenF.FileName

        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' This is the save button on the clothing panel.
    ''' </summary>
    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Call guardarDatos()
    End Sub

End Class
