<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmArmarListas
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.ListasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListasTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.listasTableAdapter()
        Me.ProductoslistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        Me.ListasGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ProductoslistaGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIdLista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNombreLista = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colcod_barras = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coldescripcion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colprecio = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnNuevaLista = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditarLista = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarProductos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarItem = New DevExpress.XtraEditors.SimpleButton()
        Me.btnArticulos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnVistaPrevia = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ListasBindingSource
        '
        Me.ListasBindingSource.DataMember = "listas"
        Me.ListasBindingSource.DataSource = Me.ProductosDataSet
        '
        'ListasTableAdapter
        '
        Me.ListasTableAdapter.ClearBeforeFill = True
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
        'ListasGridControl
        '
        Me.ListasGridControl.DataSource = Me.ListasBindingSource
        Me.ListasGridControl.Location = New System.Drawing.Point(12, 60)
        Me.ListasGridControl.MainView = Me.GridView1
        Me.ListasGridControl.Name = "ListasGridControl"
        Me.ListasGridControl.Size = New System.Drawing.Size(400, 528)
        Me.ListasGridControl.TabIndex = 10
        Me.ListasGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIdLista, Me.colNombreLista})
        Me.GridView1.GridControl = Me.ListasGridControl
        Me.GridView1.Name = "GridView1"
        '
        'ProductoslistaGridControl
        '
        Me.ProductoslistaGridControl.DataSource = Me.ProductoslistaBindingSource
        Me.ProductoslistaGridControl.Location = New System.Drawing.Point(424, 60)
        Me.ProductoslistaGridControl.MainView = Me.GridView2
        Me.ProductoslistaGridControl.Name = "ProductoslistaGridControl"
        Me.ProductoslistaGridControl.Size = New System.Drawing.Size(564, 528)
        Me.ProductoslistaGridControl.TabIndex = 11
        Me.ProductoslistaGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colcod_barras, Me.coldescripcion, Me.colprecio})
        Me.GridView2.GridControl = Me.ProductoslistaGridControl
        Me.GridView2.Name = "GridView2"
        '
        'colIdLista
        '
        Me.colIdLista.Caption = "Nº"
        Me.colIdLista.FieldName = "IdLista"
        Me.colIdLista.Name = "colIdLista"
        Me.colIdLista.Visible = True
        Me.colIdLista.VisibleIndex = 0
        '
        'colNombreLista
        '
        Me.colNombreLista.Caption = "Lista"
        Me.colNombreLista.FieldName = "NombreLista"
        Me.colNombreLista.Name = "colNombreLista"
        Me.colNombreLista.Visible = True
        Me.colNombreLista.VisibleIndex = 1
        '
        'colcod_barras
        '
        Me.colcod_barras.Caption = "Código de Barras"
        Me.colcod_barras.FieldName = "cod_barras"
        Me.colcod_barras.Name = "colcod_barras"
        Me.colcod_barras.Visible = True
        Me.colcod_barras.VisibleIndex = 0
        '
        'coldescripcion
        '
        Me.coldescripcion.Caption = "Descripción"
        Me.coldescripcion.FieldName = "descripcion"
        Me.coldescripcion.Name = "coldescripcion"
        Me.coldescripcion.Visible = True
        Me.coldescripcion.VisibleIndex = 1
        '
        'colprecio
        '
        Me.colprecio.Caption = "Precio"
        Me.colprecio.FieldName = "precio"
        Me.colprecio.Name = "colprecio"
        Me.colprecio.Visible = True
        Me.colprecio.VisibleIndex = 2
        '
        'btnNuevaLista
        '
        Me.btnNuevaLista.Location = New System.Drawing.Point(12, 12)
        Me.btnNuevaLista.Name = "btnNuevaLista"
        Me.btnNuevaLista.Size = New System.Drawing.Size(124, 32)
        Me.btnNuevaLista.TabIndex = 0
        Me.btnNuevaLista.Text = "Nueva Lista"
        '
        'btnEditarLista
        '
        Me.btnEditarLista.Location = New System.Drawing.Point(142, 12)
        Me.btnEditarLista.Name = "btnEditarLista"
        Me.btnEditarLista.Size = New System.Drawing.Size(124, 32)
        Me.btnEditarLista.TabIndex = 1
        Me.btnEditarLista.Text = "Editar Lista"
        '
        'btnAgregarProductos
        '
        Me.btnAgregarProductos.Location = New System.Drawing.Point(272, 12)
        Me.btnAgregarProductos.Name = "btnAgregarProductos"
        Me.btnAgregarProductos.Size = New System.Drawing.Size(124, 32)
        Me.btnAgregarProductos.TabIndex = 2
        Me.btnAgregarProductos.Text = "Agregar Productos"
        '
        'btnAgregarItem
        '
        Me.btnAgregarItem.Location = New System.Drawing.Point(402, 12)
        Me.btnAgregarItem.Name = "btnAgregarItem"
        Me.btnAgregarItem.Size = New System.Drawing.Size(124, 32)
        Me.btnAgregarItem.TabIndex = 3
        Me.btnAgregarItem.Text = "Agregar Ítem"
        '
        'btnArticulos
        '
        Me.btnArticulos.Location = New System.Drawing.Point(612, 12)
        Me.btnArticulos.Name = "btnArticulos"
        Me.btnArticulos.Size = New System.Drawing.Size(124, 32)
        Me.btnArticulos.TabIndex = 4
        Me.btnArticulos.Text = "Artículos"
        '
        'btnVistaPrevia
        '
        Me.btnVistaPrevia.Location = New System.Drawing.Point(742, 12)
        Me.btnVistaPrevia.Name = "btnVistaPrevia"
        Me.btnVistaPrevia.Size = New System.Drawing.Size(124, 32)
        Me.btnVistaPrevia.TabIndex = 5
        Me.btnVistaPrevia.Text = "Vista Previa"
        '
        'frmArmarListas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.btnNuevaLista)
        Me.Controls.Add(Me.btnEditarLista)
        Me.Controls.Add(Me.btnAgregarProductos)
        Me.Controls.Add(Me.btnAgregarItem)
        Me.Controls.Add(Me.btnArticulos)
        Me.Controls.Add(Me.btnVistaPrevia)
        Me.Controls.Add(Me.ListasGridControl)
        Me.Controls.Add(Me.ProductoslistaGridControl)
        Me.Name = "frmArmarListas"
        Me.Text = "Mis Etiquetas - Listas"
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ListasBindingSource As BindingSource
    Friend WithEvents ListasTableAdapter As productosDataSetTableAdapters.listasTableAdapter
    Friend WithEvents ProductoslistaBindingSource As BindingSource
    Friend WithEvents ProductoslistaTableAdapter As productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents ListasGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductoslistaGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIdLista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNombreLista As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colcod_barras As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents coldescripcion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colprecio As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnNuevaLista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditarLista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarProductos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnArticulos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVistaPrevia As DevExpress.XtraEditors.SimpleButton
End Class
