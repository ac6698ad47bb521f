<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGestionarArticulos
    Inherits DevExpress.XtraEditors.XtraForm

    'Form invalida a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Cod_barrasLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGestionarArticulos))
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cmdGuardarCambio = New System.Windows.Forms.Button()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.ProductosGridControl = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductosBindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosDataSet = New productosDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdProducto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrubro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsubrubro = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldato1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmarca = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colmodelo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcolor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colsize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colunidad_medida = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecio_x_unidad = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coltipo_producto = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colimagen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colempresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldireccion_empresa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodigo_interno = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrne = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colrnpa = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcodigo_de_barras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.codbarrasfind = New DevExpress.XtraEditors.TextEdit()
        Me.ProductoslistaBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        Me.TableAdapterManager = New Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager()
        Me.ProductoslistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        Cod_barrasLabel = New System.Windows.Forms.Label()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ProductosGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ProductosBindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.codbarrasfind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cod_barrasLabel
        '
        Cod_barrasLabel.AutoSize = True
        Cod_barrasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cod_barrasLabel.Location = New System.Drawing.Point(3, 9)
        Cod_barrasLabel.Name = "Cod_barrasLabel"
        Cod_barrasLabel.Size = New System.Drawing.Size(132, 20)
        Cod_barrasLabel.TabIndex = 10
        Cod_barrasLabel.Text = "Código de Barras"
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PanelControl1.Controls.Add(Me.cmdGuardarCambio)
        Me.PanelControl1.Controls.Add(Me.SimpleButton5)
        Me.PanelControl1.Controls.Add(Me.SimpleButton4)
        Me.PanelControl1.Controls.Add(Me.SimpleButton3)
        Me.PanelControl1.Controls.Add(Me.ProductosGridControl)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Cod_barrasLabel)
        Me.PanelControl1.Controls.Add(Me.codbarrasfind)
        Me.PanelControl1.Location = New System.Drawing.Point(13, 33)
        Me.PanelControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1256, 422)
        Me.PanelControl1.TabIndex = 0
        '
        'cmdGuardarCambio
        '
        Me.cmdGuardarCambio.Location = New System.Drawing.Point(1106, 358)
        Me.cmdGuardarCambio.Name = "cmdGuardarCambio"
        Me.cmdGuardarCambio.Size = New System.Drawing.Size(139, 23)
        Me.cmdGuardarCambio.TabIndex = 31
        Me.cmdGuardarCambio.Text = "Guardar Cambios"
        Me.cmdGuardarCambio.UseVisualStyleBackColor = True
        '
        'SimpleButton5
        '
        Me.SimpleButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.SimpleButton5.ImageOptions.Image = CType(resources.GetObject("SimpleButton5.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton5.Location = New System.Drawing.Point(1206, 44)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(39, 33)
        Me.SimpleButton5.TabIndex = 30
        Me.SimpleButton5.ToolTip = "Borrar Artículos"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.SimpleButton4.ImageOptions.Image = CType(resources.GetObject("SimpleButton4.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton4.Location = New System.Drawing.Point(1165, 44)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(39, 33)
        Me.SimpleButton4.TabIndex = 29
        Me.SimpleButton4.ToolTip = "Importar Artículos de Excel"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Flat
        Me.SimpleButton3.ImageOptions.Image = CType(resources.GetObject("SimpleButton3.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton3.Location = New System.Drawing.Point(1124, 44)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(39, 33)
        Me.SimpleButton3.TabIndex = 28
        Me.SimpleButton3.ToolTip = "Agregar Nuevo Artículo"
        '
        'ProductosGridControl
        '
        Me.ProductosGridControl.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ProductosGridControl.DataSource = Me.ProductosBindingSource6
        Me.ProductosGridControl.Location = New System.Drawing.Point(1, 78)
        Me.ProductosGridControl.MainView = Me.GridView1
        Me.ProductosGridControl.Name = "ProductosGridControl"
        Me.ProductosGridControl.Size = New System.Drawing.Size(1244, 274)
        Me.ProductosGridControl.TabIndex = 12
        Me.ProductosGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(163, 26)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem3.Text = "Eliminar Artículo"
        '
        'ProductosBindingSource6
        '
        Me.ProductosBindingSource6.DataMember = "productos"
        Me.ProductosBindingSource6.DataSource = Me.ProductosDataSet
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdProducto, Me.coldescripcion, Me.colprecio, Me.colrubro, Me.colsubrubro, Me.coldato1, Me.colcode, Me.colmarca, Me.colmodelo, Me.colcolor, Me.colsize, Me.colunidad_medida, Me.colprecio_x_unidad, Me.coltipo_producto, Me.colimagen, Me.colempresa, Me.coldireccion_empresa, Me.colcodigo_interno, Me.colrne, Me.colrnpa, Me.colcodigo_de_barras})
        Me.GridView1.GridControl = Me.ProductosGridControl
        Me.GridView1.GroupPanelText = "Productos Agregados"
        Me.GridView1.Name = "GridView1"
        '
        'colIdProducto
        '
        Me.colIdProducto.FieldName = "IdProducto"
        Me.colIdProducto.Name = "colIdProducto"
        '
        'coldescripcion
        '
        Me.coldescripcion.Caption = "Descripcion"
        Me.coldescripcion.FieldName = "descripcion"
        Me.coldescripcion.Name = "coldescripcion"
        Me.coldescripcion.Visible = True
        Me.coldescripcion.VisibleIndex = 1
        '
        'colprecio
        '
        Me.colprecio.Caption = "Precio Total"
        Me.colprecio.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecio.FieldName = "precio"
        Me.colprecio.GroupFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colprecio.Name = "colprecio"
        Me.colprecio.Visible = True
        Me.colprecio.VisibleIndex = 2
        '
        'colrubro
        '
        Me.colrubro.FieldName = "rubro"
        Me.colrubro.Name = "colrubro"
        '
        'colsubrubro
        '
        Me.colsubrubro.FieldName = "subrubro"
        Me.colsubrubro.Name = "colsubrubro"
        '
        'coldato1
        '
        Me.coldato1.FieldName = "dato1"
        Me.coldato1.Name = "coldato1"
        '
        'colcode
        '
        Me.colcode.Caption = "Code"
        Me.colcode.FieldName = "code"
        Me.colcode.Name = "colcode"
        '
        'colmarca
        '
        Me.colmarca.Caption = "Marca"
        Me.colmarca.FieldName = "marca"
        Me.colmarca.Name = "colmarca"
        '
        'colmodelo
        '
        Me.colmodelo.Caption = "Modelo"
        Me.colmodelo.FieldName = "modelo"
        Me.colmodelo.Name = "colmodelo"
        '
        'colcolor
        '
        Me.colcolor.Caption = "Color"
        Me.colcolor.FieldName = "color"
        Me.colcolor.Name = "colcolor"
        '
        'colsize
        '
        Me.colsize.Caption = "Size"
        Me.colsize.FieldName = "size"
        Me.colsize.Name = "colsize"
        '
        'colunidad_medida
        '
        Me.colunidad_medida.Caption = "Unidad Medida"
        Me.colunidad_medida.FieldName = "unidad_medida"
        Me.colunidad_medida.Name = "colunidad_medida"
        '
        'colprecio_x_unidad
        '
        Me.colprecio_x_unidad.Caption = "Precio x Unidad"
        Me.colprecio_x_unidad.FieldName = "precio_x_unidad"
        Me.colprecio_x_unidad.Name = "colprecio_x_unidad"
        '
        'coltipo_producto
        '
        Me.coltipo_producto.FieldName = "tipo_producto"
        Me.coltipo_producto.Name = "coltipo_producto"
        '
        'colimagen
        '
        Me.colimagen.FieldName = "imagen"
        Me.colimagen.Name = "colimagen"
        '
        'colempresa
        '
        Me.colempresa.FieldName = "empresa"
        Me.colempresa.Name = "colempresa"
        '
        'coldireccion_empresa
        '
        Me.coldireccion_empresa.FieldName = "direccion_empresa"
        Me.coldireccion_empresa.Name = "coldireccion_empresa"
        '
        'colcodigo_interno
        '
        Me.colcodigo_interno.FieldName = "codigo_interno"
        Me.colcodigo_interno.Name = "colcodigo_interno"
        '
        'colrne
        '
        Me.colrne.FieldName = "rne"
        Me.colrne.Name = "colrne"
        '
        'colrnpa
        '
        Me.colrnpa.FieldName = "rnpa"
        Me.colrnpa.Name = "colrnpa"
        '
        'colcodigo_de_barras
        '
        Me.colcodigo_de_barras.Caption = "Código de Barras"
        Me.colcodigo_de_barras.FieldName = "codigo_de_barras"
        Me.colcodigo_de_barras.Name = "colcodigo_de_barras"
        Me.colcodigo_de_barras.Visible = True
        Me.colcodigo_de_barras.VisibleIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(278, 32)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(119, 26)
        Me.SimpleButton1.TabIndex = 11
        Me.SimpleButton1.Text = "Buscar Artículo"
        '
        'codbarrasfind
        '
        Me.codbarrasfind.Location = New System.Drawing.Point(7, 31)
        Me.codbarrasfind.Name = "codbarrasfind"
        Me.codbarrasfind.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codbarrasfind.Properties.Appearance.Options.UseFont = True
        Me.codbarrasfind.Size = New System.Drawing.Size(265, 26)
        Me.codbarrasfind.TabIndex = 8
        '
        'ProductoslistaBindingSource1
        '
        Me.ProductoslistaBindingSource1.DataMember = "productoslista"
        Me.ProductoslistaBindingSource1.DataSource = Me.ProductosDataSet
        '
        'ProductosBindingSource5
        '
        Me.ProductosBindingSource5.DataMember = "productos"
        Me.ProductosBindingSource5.DataSource = Me.ProductosDataSet
        '
        'ProductosBindingSource4
        '
        Me.ProductosBindingSource4.DataMember = "productos"
        Me.ProductosBindingSource4.DataSource = Me.ProductosDataSet
        '
        'ProductosBindingSource1
        '
        Me.ProductosBindingSource1.DataMember = "productos"
        Me.ProductosBindingSource1.DataSource = Me.ProductosDataSet
        '
        'ProductosBindingSource3
        '
        Me.ProductosBindingSource3.DataMember = "productos"
        Me.ProductosBindingSource3.DataSource = Me.ProductosDataSet
        '
        'ProductosBindingSource2
        '
        Me.ProductosBindingSource2.DataMember = "productos"
        Me.ProductosBindingSource2.DataSource = Me.ProductosDataSet
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "productos"
        '
        'ProductosTableAdapter
        '
        Me.ProductosTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.listasparaimpTableAdapter = Nothing
        Me.TableAdapterManager.listasTableAdapter = Nothing
        Me.TableAdapterManager.marcasTableAdapter = Nothing
        Me.TableAdapterManager.plantillaspimprimirTableAdapter = Nothing
        Me.TableAdapterManager.plantillasTableAdapter = Nothing
        Me.TableAdapterManager.productoslistaTableAdapter = Nothing
        Me.TableAdapterManager.productosTableAdapter = Me.ProductosTableAdapter
        Me.TableAdapterManager.RubrosTableAdapter = Nothing
        Me.TableAdapterManager.SubrubrosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ProductoslistaBindingSource
        '
        Me.ProductoslistaBindingSource.DataMember = "productoslista"
        Me.ProductoslistaBindingSource.DataSource = Me.ProductosDataSet
        '
        'ProductoslistaTableAdapter
        '
        Me.ProductoslistaTableAdapter.ClearBeforeFill = True
        '
        'frmGestionarArticulos
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1282, 455)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.PanelControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmGestionarArticulos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Articulos"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.ProductosGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ProductosBindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.codbarrasfind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ProductosBindingSource As BindingSource
    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ProductosTableAdapter As productosDataSetTableAdapters.productosTableAdapter
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents codbarrasfind As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents TableAdapterManager As productosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProductosBindingSource1 As BindingSource
    Friend WithEvents ProductosBindingSource2 As BindingSource
    Friend WithEvents ProductosBindingSource3 As BindingSource
    Friend WithEvents ProductosBindingSource4 As BindingSource
    Friend WithEvents ProductosBindingSource5 As BindingSource
    Friend WithEvents ProductoslistaBindingSource As BindingSource
    Friend WithEvents ProductoslistaTableAdapter As productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents ProductoslistaBindingSource1 As BindingSource
    Friend WithEvents ProductosGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents ProductosBindingSource6 As BindingSource
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIdProducto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrubro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsubrubro As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldato1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmarca As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colmodelo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcolor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colsize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colunidad_medida As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecio_x_unidad As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coltipo_producto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colimagen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colempresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldireccion_empresa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigo_interno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrnpa As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcodigo_de_barras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdGuardarCambio As Button
End Class
