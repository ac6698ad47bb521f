''' <summary>
''' Adds products to a label list whose key is held in IdLista. On load it starts a new row on
''' ProductoslistaBindingSource, sets the label count to one and loads description suggestions from
''' the productos table. Leaving the barcode box or the description box looks the product up through
''' ProductosTableAdapter and fills the price, description and clothing fields. SimpleButton1 then
''' inserts one row per requested label and refreshes frmArmarListas after each insert. IdLista1
''' must hold the list key before inserting, because every row is written under it.
''' </summary>
Public Class frmAgregarItemList
    Dim EsNuevo As Object, IdLista As Integer
    Dim NombreLista As String
    ''' <summary>
    ''' These hold the last lookup key. Termino is set only by SimpleButton2_Click, CodigoBarras by
    ''' the barcode box and descripcion by both description lookups.
    ''' </summary>
    Dim Termino, descripcion, CodigoBarras As String
    ''' <summary>
    ''' Filled from the IdProducto column by the barcode branch of SimpleButton2_Click.
    ''' </summary>
    Dim idproducto As Integer
    Public Property IdLista1() As Integer
        Get
            Return IdLista
        End Get
        Set(ByVal Value As Integer)
            IdLista = Value
        End Set
    End Property

    Public Property NombreLista1() As String
        Get
            Return NombreLista
        End Get
        Set(ByVal Value As String)
            NombreLista = Value
        End Set
    End Property
    Public Property EsNuevo1() As Object
        Get
            Return EsNuevo
        End Get
        Set(ByVal Value As Object)
            EsNuevo = Value
        End Set
    End Property

    Private Sub frmAgregarItemList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Me.Load
        ' Starts an uncommitted row on the binding source. Only the EndEdit and UpdateAll in
        ' ProductoslistaBindingNavigatorSaveItem1_Click commit it.
        ProductoslistaBindingSource.AddNew()

        ' The Integer 1 is converted to the text "1", so a single label is the default.
        txtCantidad.Text = 1
        Cod_barrasTextEdit.Text = ""
        txtDescripcion.Text = ""
        ' Suggestions are read once per load, so products added while the form is open are not
        ' offered.
        autocomplete()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim cantidad, i As Integer
        Dim valor, medida, lote, nomempresa, direccion, interno, rne, rnpa, codebarra As String
        Dim descripcionArticulo, Ruta, rutacodigo, texto, precio, precio_peso As String

        Dim marcaropa, coderopa, colorropa, sizeropa, modeloropa As String
        Dim fechaelaboracion, fechavencimiento As Date
        ' Shown resets the price to 0, so a product must be looked up or a price typed before
        ' anything is inserted.
        If PrecioSpinEdit.Value <> 0 Then

            ' Val reads the leading number and the Integer assignment rounds it. "3 copias" gives
            ' 3 and "2.5" gives 2. Empty or non-numeric text gives 0, and a count under one adds
            ' nothing.
            cantidad = Val(txtCantidad.Text)
            If cantidad < 1 Then
                MsgBox("Ingrese cantidad de etiquetas")
                Exit Sub
            End If
            ' Every pass inserts an identical row, one per label. A count of 3 gives three rows.
            For i = 1 To cantidad
                codebarra = Cod_barrasTextEdit.Text
                ' Stores the hidden DescripcionTextEdit, not txtDescripcion. The barcode and
                ' description lookups copy one into the other.
                descripcionArticulo = DescripcionTextEdit.Text
                ' The Decimal price becomes a String using the current culture's format.
                precio = PrecioSpinEdit.Value
                texto = Texto_especialTextEdit.Text
                Ruta = Ruta_imagenTextEdit.Text
                rutacodigo = Ruta_cobarrasTextEdit.Text
                valor = ValorTextEdit.Text
                medida = UnidadMedidaComboBox.Text
                precio_peso = PrecioPesoTextEdit.Text
                lote = LoteTextEdit.Text
                fechaelaboracion = FechaElaboracionDateTimePicker.Value
                fechavencimiento = FechaVencimientoDateTimePicker.Value
                nomempresa = NomEmpresaTextEdit.Text
                direccion = DireccionTextEdit.Text
                interno = Codigo_internoTextEdit.Text
                rne = RneTextEdit.Text
                rnpa = RnpaTextEdit.Text
                coderopa = CoderopaTextEdit.Text
                marcaropa = MarcaropaTextEdit.Text
                modeloropa = ModeloropaTextEdit.Text
                colorropa = ColorropaTextEdit.Text
                sizeropa = SizeropaTextEdit.Text
                Me.Validate()
                ' Arguments are positional and must follow InsertArticulo's parameter order. The
                ' two empty strings fill the slots between the price and the special text.
                ProductoslistaTableAdapter.InsertArticulo(CStr(IdLista), codebarra, descripcionArticulo, precio, "", "", texto, Ruta, rutacodigo, precio_peso, medida, valor, fechaelaboracion, lote, fechavencimiento, nomempresa, direccion, interno, rne, rnpa, coderopa, marcaropa, modeloropa, colorropa, sizeropa)
                ' Reloads the list on the default frmArmarListas instance after every insert, so N
                ' labels cause N reloads.
                frmArmarListas.CargarDatosListas(IdLista)

            Next
            MsgBox("Se agregó el producto a la lista", MsgBoxStyle.Information, "OK")

            ' Only the product-specific fields are cleared. Lot, dates, company, address, internal
            ' code, RNE, RNPA, value, unit and price-per-weight keep their values for the next
            ' product.
            Cod_barrasTextEdit.EditValue = Nothing
            DescripcionTextEdit.EditValue = Nothing
            txtDescripcion.Text = ""
            PrecioSpinEdit.EditValue = Nothing
            Texto_especialTextEdit.EditValue = Nothing
            Ruta_imagenTextEdit.EditValue = Nothing
            Ruta_cobarrasTextEdit.EditValue = Nothing
            CoderopaTextEdit.Text = Nothing
            MarcaropaTextEdit.Text = Nothing
            ModeloropaTextEdit.Text = Nothing
            ColorropaTextEdit.Text = Nothing
            SizeropaTextEdit.Text = Nothing
            txtCantidad.Text = 1

        Else
            ' No case acts on the result, so this only shows the prompt.
            Select Case MsgBox("Ingrese Precio")
                Case MsgBoxResult.Ok
            End Select
        End If

    End Sub


    Private Sub Cod_barrasTextEdit_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        Cod_barrasTextEdit.LostFocus
        ' An empty barcode skips the lookup and leaves the fields unchanged.
        If Cod_barrasTextEdit.Text <> "" Then
            CodigoBarras = Cod_barrasTextEdit.Text
            Try
                ProductosTableAdapter.FillByCod_Barras(ProductosDataSet.productos, CodigoBarras)


                ' Values come from row 0 of Tables(1). With no match, Rows(0) throws, the Catch
                ' shows the message, and fields filled earlier stay as they were.
                txtDescripcion.Text = ProductosDataSet.Tables(1).Rows(0).Item("descripcion").ToString
                ' The insert reads the hidden DescripcionTextEdit, so the looked-up text is copied
                ' there.
                DescripcionTextEdit.Text = txtDescripcion.Text
                ' The price text is converted implicitly to the editor's Decimal. Text that is not
                ' numeric throws into the Catch.
                PrecioSpinEdit.Value = ProductosDataSet.Tables(1).Rows(0).Item("precio").ToString


                CoderopaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("code").ToString
                MarcaropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("marca").ToString
                ModeloropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("modelo").ToString
                ColorropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("color").ToString
                SizeropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("size").ToString

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub
    Sub autocomplete()

        ' |DataDirectory| resolves to the application's data folder at run time.
        Dim CN As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\productos.mdb;" & "Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        CN.Open()
        Dim cmd As New OleDb.OleDbCommand("SELECT descripcion FROM productos", CN)
        Dim ds As New DataSet
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(ds, "productos")
        Dim CustomSource As New AutoCompleteStringCollection()
        Dim i As Integer
        ' Every description is added, duplicates included, in the order the query returns them.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            CustomSource.Add(ds.Tables(0).Rows(i).Item("descripcion").ToString)
        Next
        txtDescripcion.AutoCompleteSource = AutoCompleteSource.CustomSource
        txtDescripcion.AutoCompleteCustomSource = CustomSource
        ' Suggest shows a drop-down list without completing the text inline.
        txtDescripcion.AutoCompleteMode = AutoCompleteMode.Suggest
        CN.Close()
    End Sub

    ''' <summary>
    ''' Looks up by barcode when the description is empty, or by description when the barcode is
    ''' empty. When both are filled it does nothing. Failures in the description branch are
    ''' swallowed silently.
    ''' </summary>
    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If DescripcionTextEdit.Text = "" Then
            Termino = Cod_barrasTextEdit.Text
            Try
                ProductosTableAdapter.FillByCod_Barras(ProductosDataSet.productos, Termino)
                txtDescripcion.Text = ProductosDataSet.Tables(1).Rows(0).Item("descripcion").ToString
                PrecioSpinEdit.Value = ProductosDataSet.Tables(1).Rows(0).Item("precio").ToString
                ' The column text is converted implicitly to Integer.
                idproducto = ProductosDataSet.Tables(1).Rows(0).Item("IdProducto").ToString
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            If Cod_barrasTextEdit.Text = "" Then
                descripcion = DescripcionTextEdit.Text
                Try
                    ProductosTableAdapter.FillByDescripcion(ProductosDataSet.productos, descripcion)

                    Cod_barrasTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("codigo_de_barras").ToString
                    PrecioSpinEdit.Value = ProductosDataSet.Tables(1).Rows(0).Item("precio").ToString

                Catch ex As Exception
                End Try
            End If
        End If

    End Sub


    ''' <summary>
    ''' Keyed on the typed description. When several rows match, the first row is used.
    ''' </summary>
    Private Sub txtDescripcion_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        txtDescripcion.LostFocus

        If txtDescripcion.Text <> "" Then
            descripcion = txtDescripcion.Text
            Try
                ProductosTableAdapter.FillByDescripcion(ProductosDataSet.productos, descripcion)

                Cod_barrasTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("codigo_de_barras").ToString
                PrecioSpinEdit.Value = ProductosDataSet.Tables(1).Rows(0).Item("precio").ToString
                ' Keeps the hidden description that the insert reads in step with the typed text.
                DescripcionTextEdit.Text = txtDescripcion.Text


                CoderopaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("code").ToString
                MarcaropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("marca").ToString
                ModeloropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("modelo").ToString
                ColorropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("color").ToString
                SizeropaTextEdit.Text = ProductosDataSet.Tables(1).Rows(0).Item("size").ToString

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Shown fires after Load, so these fields are blank, and the price is 0, when the user first
    ''' sees the form.
    ''' </summary>
    Private Sub frmAgregarItemList_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Cod_barrasTextEdit.Text = ""
        txtDescripcion.Text = ""
        PrecioSpinEdit.Value = 0
    End Sub

    Private Sub btnImagen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImagen.Click
        OpenF.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures
        OpenF.Filter = "Imágenes (*.jpg, *.png)|*.jpg; *.png"
        ' The preset file name appears as the prompt in the dialog's name box.
        OpenF.FileName = "Selecciona una imágen"
        If OpenF.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only the path is stored. It is passed as Ruta to InsertArticulo.
            Ruta_imagenTextEdit.Text = OpenF.FileName
        End If
    End Sub

    Private Sub ProductoslistaBindingNavigatorSaveItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.ProductoslistaBindingSource.EndEdit()
        ' Writes every pending change in ProductosDataSet, including the row added at load.
        Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)

    End Sub
End Class
