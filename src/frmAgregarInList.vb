' Adds one product to a product list as many times as the user asks for labels. GuardarDatos reads
' the editors, inserts one row per label through ProductoslistaTableAdapter.InsertArticulo under
' IdLista, and then has frmArmarListas reload that list. Price and label count reach GuardarDatos
' only through the hidden mirrors precioEspejoSpinEdit and txtCantidadEtiquetas, which the change
' and leave handlers of each panel's visible editors copy into. comboTipoArticulo picks the
' visible panel and the form height. Leaving the barcode or description box fills the productos
' table by that value, and descriptions loaded at startup feed the description box's suggestions.
Imports System.Data.OleDb

Public Class frmAgregarInList

    ''' <summary>
    ''' List key passed unchanged, as Object, to every insert and to both frmArmarListas reload
    ''' calls, so it must be set through IdLista1 before any add.
    ''' </summary>
    Private IdLista As Object
    Private NombreLista As Object
    Private Esnuevo As Object

    Public Property IdLista1 As Object
        Get
            Return IdLista
        End Get
        Set(value As Object)
            IdLista = value
        End Set
    End Property

    Public Property NombreLista1 As Object
        Get
            Return NombreLista
        End Get
        Set(value As Object)
            NombreLista = value
        End Set
    End Property

    Public Property Esnuevo1 As Object
        Get
            Return Esnuevo
        End Get
        Set(value As Object)
            Esnuevo = value
        End Set
    End Property

#Region "GuardarDatos"

    ''' <summary>
    ''' A save needs a nonzero mirrored price and a count of at least one. For example, price 12.5
    ''' and count 3 insert three identical rows, reload the list three times, and then show one
    ''' confirmation.
    ''' </summary>
    Sub GuardarDatos()
        ' A price of exactly zero rejects the whole save with a message, inserts nothing and
        ' leaves every field filled.
        If precioEspejoSpinEdit.Value <> 0 Then

            ' Val returns 0 for empty or non-numeric text, and a count under one adds nothing.
            Dim toda_iteracion As Integer = Val(txtCantidadEtiquetas.Text)
            If toda_iteracion < 1 Then
                MsgBox("Ingrese cantidad de etiquetas")
                Exit Sub
            End If

            ' Each pass rereads the same controls, so every row of one save is identical.
            For i As Integer = 1 To toda_iteracion
                Dim Codigo_de_barras As String
                Codigo_de_barras = Me.Codigo_de_barrasTextEdit.Text
                Dim Descripcion As String
                Descripcion = Me.DescripcionTextEdit.Text
                Dim Precio As String
                ' Decimal spin values are put into String variables by implicit conversion, so
                ' they are formatted with the current culture; the same holds for Peso and
                ' Precio_x_unidad.
                Precio = (precioEspejoSpinEdit.Value)
                Dim Cantidad1 As String
                ' Cantidad1 and Orden are always sent empty, as are the two literal empty strings
                ' that follow the price in the insert.
                Cantidad1 = ""
                Dim Imagen As String
                Imagen = Me.ImagenTextEdit.Text
                Dim Orden As String
                Orden = ""
                Dim Peso As String
                Peso = Me.pesoSpinEdit.Value
                Dim Unidad_medida As String
                Unidad_medida = Me.Unidad_medidaComboBox.Text
                Dim Precio_x_unidad As String
                Precio_x_unidad = Me.Precio_x_unidadSpinEdit.Value
                Dim Lote As String
                Lote = Me.Lote1TextEdit.Text
                Dim Fecha_elaboracion As Date
                Fecha_elaboracion = Me.FechaElaboracionDateTimePicker.Value
                Dim Fecha_vencimiento As Date
                Fecha_vencimiento = Me.FechaVencimientoDateTimePicker.Value
                Dim Empresa As String
                Empresa = Me.EmpresaTextEdit.Text
                Dim Direccion_empresa As String
                Direccion_empresa = Me.Direccion_empresaTextEdit.Text
                Dim Codigo_interno As String
                Codigo_interno = Me.Codigo_internoTextEdit.Text
                Dim Rne As String
                Rne = Me.RneTextEdit.Text
                Dim Rnpa As String
                Rnpa = Me.RnpaTextEdit.Text

                Dim Code As String
                Code = Me.CodeTextEdit.Text
                Dim Marca As String
                Marca = Me.MarcaTextEdit.Text
                Dim Modelo As String
                Modelo = Me.ModeloTextEdit.Text
                Dim Color As String
                Color = Me.ColorTextEdit.Text
                Dim Size As String
                Size = Me.SizeTextEdit.Text

                ' Validate runs before each insert so a value still being typed in the focused
                ' editor is committed first.
                Me.Validate()
                Me.ProductoslistaTableAdapter.InsertArticulo(IdLista, Codigo_de_barras, Descripcion, Precio, "", "", Cantidad1, Imagen, Orden, Precio_x_unidad, Unidad_medida, Peso, Fecha_elaboracion, Lote, Fecha_vencimiento, Empresa, Direccion_empresa, Codigo_interno, Rne, Rnpa, Code, Marca, Modelo, Color, Size)
                ' The list view is reloaded after every single row, not once per save.
                frmArmarListas.CargarDatosListas(IdLista)
            Next

            MsgBox("Se agregó el producto a la lista", MsgBoxStyle.Information, "OK")

            ' Only barcode, description, prices, count, image, unit price, unit and the clothing
            ' fields are cleared; lot, dates, company, address, internal code, Rne, Rnpa and
            ' weight carry over to the next product.
            With Codigo_de_barrasTextEdit
                .EditValue = Nothing
            End With

            With DescripcionTextEdit
                .EditValue = Nothing
                .Text = ""
            End With

            With precioEspejoSpinEdit
                .EditValue = Nothing
            End With
            PrecioSpinEdit.EditValue = Nothing
            PrecioSpinEdit1.EditValue = Nothing
            PrecioSpinEdit2.EditValue = Nothing

            With txtCantidadEtiquetas
                .Text = Nothing
            End With

            With ImagenTextEdit
                .Text = Nothing
            End With

            With Precio_x_unidadSpinEdit
                .EditValue = Nothing
            End With

            Unidad_medidaComboBox.Text = ""

            With CodeTextEdit
                .Text = Nothing
            End With

            With MarcaTextEdit
                .Text = Nothing
            End With

            With ModeloTextEdit
                .Text = Nothing
            End With

            With ColorTextEdit
                .Text = Nothing
            End With

            With SizeTextEdit
                .Text = Nothing
            End With

            ' The count goes back to one label, while the visible count spin edits keep their old
            ' values until they are changed or left.
            txtCantidadEtiquetas.Text = 1

            ' After all inserts the other form refreshes its data and reloads the same list key
            ' once more.
            With frmArmarListas
                .CargarDatos2()
                .loaddate(IdLista)
            End With

        Else
            MsgBox("Ingrese Precio")
        End If

    End Sub
#End Region

#Region "Guardar"
    ''' <summary>
    ''' EndEdit commits the current row before UpdateAll, so the last edit reaches the database.
    ''' </summary>
    Private Sub ProductosBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ProductosBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.ProductosBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)

    End Sub

#End Region

#Region "Eventos Formulario"
    ''' <summary>
    ''' AddNew starts a blank bound row so the list fields open empty. The mirrors stay hidden, and
    ''' height 250 matches the Simples layout.
    ''' </summary>
    Private Sub frmAgregarInList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ProductoslistaBindingSource.AddNew()

        PanelRopa.Hide()
        panelFraccionables.Hide()
        Me.precioEspejoSpinEdit.Hide()
        Me.txtCantidadEtiquetas.Hide()
        panelImagen.Hide()

        Size = New Drawing.Size(1083, 250)

        autocomplete()

    End Sub

    ''' <summary>
    ''' Each known type shows its own panel and sets the height: 370 for clothing, 250 for simple,
    ''' 470 for fractioned, 340 for images. Any other item changes nothing. Only the Simples branch
    ''' shows panelSimple, and no branch hides it.
    ''' </summary>
    Private Sub comboTipoArticulo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles comboTipoArticulo.SelectedIndexChanged

        If comboTipoArticulo.SelectedItem.ToString() = "Indumentaria - Calzados" Then

            PanelRopa.Show()
            panelImagen.Hide()
            panelFraccionables.Hide()

            PrecioSpinEdit.Hide()
            EtiquetaSpinEdit.Hide()
            Label1.Hide()
            lblEtiquetas.Hide()
            Size = New Drawing.Size(1083, 370)

        ElseIf comboTipoArticulo.SelectedItem.ToString() = "Simples" Then

            panelSimple.Show()
            panelImagen.Hide()
            PanelRopa.Hide()
            panelFraccionables.Hide()

            PrecioSpinEdit.Show()
            EtiquetaSpinEdit.Show()
            Label1.Show()
            lblEtiquetas.Show()
            btnAgregar1.Show()
            Size = New Drawing.Size(1083, 250)

        ElseIf comboTipoArticulo.SelectedItem.ToString() = "Fraccionados" Then

            panelFraccionables.Show()
            panelImagen.Hide()
            PanelRopa.Hide()

            PrecioSpinEdit.Hide()
            EtiquetaSpinEdit.Hide()
            Label1.Hide()
            Size = New Drawing.Size(1083, 470)
            lblEtiquetas.Hide()
            btnAgregar1.Hide()
        ElseIf comboTipoArticulo.SelectedItem.ToString() = "Productos con Imágenes" Then

            panelFraccionables.Hide()
            PanelRopa.Hide()

            panelImagen.Show()

            PrecioSpinEdit.Show()
            EtiquetaSpinEdit.Show()

            lblEtiquetas.Show()
            btnAgregar1.Show()
            Label1.Show()
            Size = New Drawing.Size(1083, 340)

        End If
    End Sub

    Private Sub Unidad_medidaLabel_Click(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "Barras"
    ''' <summary>
    ''' An empty barcode skips the lookup; otherwise productos is refilled with the rows matching
    ''' that code.
    ''' </summary>
    Private Sub Codigo_de_barrasTextEdit_Leave(sender As Object, e As EventArgs) Handles Codigo_de_barrasTextEdit.Leave

        If Codigo_de_barrasTextEdit.Text <> "" Then
            Me.ProductosTableAdapter.FillByCod_Barras(Me.ProductosDataSet.productos, Codigo_de_barrasTextEdit.Text)
        End If

    End Sub

#End Region

    Private Sub frmAgregarInList_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing on close means a later open needs a new instance.
        Dispose()
    End Sub

    Private Sub pesoSpinEdit_ValueChanged(sender As Object, e As EventArgs) Handles pesoSpinEdit.ValueChanged

        ' Price is unit price times weight, for example 800 × 0.25 = 200. Setting PrecioSpinEdit2
        ' raises its change handler, which copies 200 into the mirror price.
        Me.PrecioSpinEdit2.Value = Me.Precio_x_unidadSpinEdit.Value * Me.pesoSpinEdit.Value
        PrecioSpinEdit.Focus()
    End Sub

    Private Sub btnAgregar1_Click(sender As Object, e As EventArgs) Handles btnAgregar1.Click
        ' Each add button runs the same save. This one is shown for simple and image products and
        ' hidden for fractioned ones.
        GuardarDatos()
    End Sub

    Private Sub PrecioSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles PrecioSpinEdit.EditValueChanged
        ' Keeps the mirror price equal to the simple panel's visible price.
        precioEspejoSpinEdit.Value = PrecioSpinEdit.Value
    End Sub

    Private Sub EtiquetaSpinEdit_EditValueChanged(sender As Object, e As EventArgs) Handles EtiquetaSpinEdit.EditValueChanged
        ' Keeps the mirror count equal to this panel's label spin.
        txtCantidadEtiquetas.Text = EtiquetaSpinEdit.Value.ToString()

    End Sub

    Private Sub btnAgregar3_Click(sender As Object, e As EventArgs) Handles btnAgregar3.Click
        GuardarDatos()
    End Sub

    Private Sub PrecioSpinEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles PrecioSpinEdit2.EditValueChanged

        ' The decimal is turned into text and back with CDec, both in the current culture, so the
        ' value is unchanged.
        precioEspejoSpinEdit.Value = CDec(PrecioSpinEdit2.Value.ToString())

    End Sub

    Private Sub SpinEdit3_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit3.EditValueChanged
        ' SpinEdit3 is the count that PrecioSpinEdit2's leave handler also copies, so the count
        ' follows it on both events.
        txtCantidadEtiquetas.Text = SpinEdit3.Value.ToString()
    End Sub

    Private Sub btnAgregar2_Click(sender As Object, e As EventArgs) Handles btnAgregar2.Click
        GuardarDatos()
    End Sub

    Private Sub PrecioSpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles PrecioSpinEdit1.EditValueChanged
        ' Same text round trip as PrecioSpinEdit2, for the third price editor.
        precioEspejoSpinEdit.Value = CDec(PrecioSpinEdit1.Value.ToString())
    End Sub

    Private Sub SpinEdit2_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit2.EditValueChanged
        ' Copies SpinEdit2's value into the mirror count whenever it changes.
        txtCantidadEtiquetas.Text = SpinEdit2.Value.ToString()
    End Sub

    Private Sub btnImagen_Click(sender As Object, e As EventArgs) Handles btnImagen.Click
        ' The picker opens in the user's Pictures folder and lists only jpg and png files.
        ' FileName holds prompt text shown in the name box. Only OK stores the full path;
        ' cancelling keeps the previous path.
        OpenF.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures

        OpenF.Filter = "Imágenes (*.jpg, *.png)|*.jpg; *.png"

        OpenF.FileName = "Selecciona una imágen"

        If OpenF.ShowDialog() = DialogResult.OK Then
            ImagenTextEdit.Text = OpenF.FileName
        End If
    End Sub

    Private Sub PrecioSpinEdit_Leave(sender As Object, e As EventArgs) Handles PrecioSpinEdit.Leave
        ' Leave handlers copy again so the mirrors match the visible editors even when no change
        ' event fired.
        precioEspejoSpinEdit.Value = PrecioSpinEdit.Value
    End Sub

    Private Sub EtiquetaSpinEdit_Leave(sender As Object, e As EventArgs) Handles EtiquetaSpinEdit.Leave
        txtCantidadEtiquetas.Text = EtiquetaSpinEdit.Value
    End Sub

    Private Sub PrecioSpinEdit2_Leave(sender As Object, e As EventArgs) Handles PrecioSpinEdit2.Leave
        precioEspejoSpinEdit.Value = PrecioSpinEdit2.Value
        ' Leaving the price editor also copies SpinEdit3's count, so the pair is written to the
        ' mirrors together.
        txtCantidadEtiquetas.Text = SpinEdit3.Value
    End Sub

    Private Sub DescripcionTextEdit_Leave(sender As Object, e As EventArgs) Handles DescripcionTextEdit.Leave
        ' An empty description skips the lookup and leaves productos as it was.
        If DescripcionTextEdit.Text <> "" Then

            Dim descripcion As String = DescripcionTextEdit.Text

            Try
                ' Any failure of the lookup is reported to the user with its own message.
                Me.ProductosTableAdapter.FillByDescripcion(Me.ProductosDataSet.productos, descripcion)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If
    End Sub

#Region "Autocomplete"

    ''' <summary>
    ''' Opens its own OleDb connection, reads every description from productos and closes the
    ''' connection afterwards. Duplicates are added as they come, and null descriptions become empty
    ''' strings through ToString.
    ''' </summary>
    Public Sub autocomplete()

        Dim cone As OleDbConnection
        cone = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\productos.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")

        cone.Open()

        Dim cmd As OleDbCommand = New OleDbCommand("SELECT descripcion FROM productos", cone)

        Dim ds As DataSet = New DataSet()

        Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)

        da.Fill(ds, "productos")

        Dim coleccion As AutoCompleteStringCollection = New AutoCompleteStringCollection()

        Dim i As Integer

        For i = 0 To ds.Tables(0).Rows.Count - 1

            coleccion.Add(ds.Tables(0).Rows(i).Item("descripcion").ToString())

        Next

        ' Suggestions are set on the editor's inner MaskBox. Suggest mode shows a drop-down list
        ' without completing the typed text.
        DescripcionTextEdit.MaskBox.AutoCompleteSource = (AutoCompleteSource.CustomSource)

        DescripcionTextEdit.MaskBox.AutoCompleteCustomSource = coleccion

        DescripcionTextEdit.MaskBox.AutoCompleteMode = (AutoCompleteMode.Suggest)

        cone.Close()

    End Sub

#End Region

End Class
