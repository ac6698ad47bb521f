<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgregarInList
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim PrecioLabel1 As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim ColorLabel As System.Windows.Forms.Label
        Dim ModeloLabel As System.Windows.Forms.Label
        Dim MarcaLabel As System.Windows.Forms.Label
        Dim CodeLabel As System.Windows.Forms.Label
        Dim PrecioLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Precio_x_unidadLabel As System.Windows.Forms.Label
        Dim Unidad_medidaLabel As System.Windows.Forms.Label
        Dim Lote1Label As System.Windows.Forms.Label
        Dim FechaElaboracionLabel As System.Windows.Forms.Label
        Dim FechaVencimientoLabel As System.Windows.Forms.Label
        Dim EmpresaLabel As System.Windows.Forms.Label
        Dim Direccion_empresaLabel As System.Windows.Forms.Label
        Dim Codigo_internoLabel As System.Windows.Forms.Label
        Dim RneLabel As System.Windows.Forms.Label
        Dim RnpaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgregarInList))
        Me.panelSimple = New System.Windows.Forms.Panel()
        Me.btnAgregar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.EtiquetaSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.lblEtiquetas = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrecioSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.DescripcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Codigo_de_barrasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.precioEspejoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.txtCantidadEtiquetas = New DevExpress.XtraEditors.TextEdit()
        Me.comboTipoArticulo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProductosBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProductosBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.panelImagen = New System.Windows.Forms.Panel()
        Me.ImagenTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.btnImagen = New DevExpress.XtraEditors.SimpleButton()
        Me.ProductosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        Me.TableAdapterManager = New Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager()
        Me.PanelRopa = New System.Windows.Forms.Panel()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.btnAgregar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PrecioSpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.SizeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ColorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModeloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MarcaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.panelFraccionables = New System.Windows.Forms.Panel()
        Me.RnpaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RneTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Codigo_internoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Direccion_empresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmpresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.FechaVencimientoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.ProductoslistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.FechaElaboracionDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Lote1TextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SpinEdit3 = New DevExpress.XtraEditors.SpinEdit()
        Me.btnAgregar3 = New DevExpress.XtraEditors.SimpleButton()
        Me.PrecioSpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.pesoSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Precio_x_unidadSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.Unidad_medidaComboBox = New System.Windows.Forms.ComboBox()
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        Me.OpenF = New System.Windows.Forms.OpenFileDialog()
        Cod_barrasLabel = New System.Windows.Forms.Label()
        DescripcionLabel = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        PrecioLabel1 = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        ColorLabel = New System.Windows.Forms.Label()
        ModeloLabel = New System.Windows.Forms.Label()
        MarcaLabel = New System.Windows.Forms.Label()
        CodeLabel = New System.Windows.Forms.Label()
        PrecioLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Precio_x_unidadLabel = New System.Windows.Forms.Label()
        Unidad_medidaLabel = New System.Windows.Forms.Label()
        Lote1Label = New System.Windows.Forms.Label()
        FechaElaboracionLabel = New System.Windows.Forms.Label()
        FechaVencimientoLabel = New System.Windows.Forms.Label()
        EmpresaLabel = New System.Windows.Forms.Label()
        Direccion_empresaLabel = New System.Windows.Forms.Label()
        Codigo_internoLabel = New System.Windows.Forms.Label()
        RneLabel = New System.Windows.Forms.Label()
        RnpaLabel = New System.Windows.Forms.Label()
        Me.panelSimple.SuspendLayout()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductosBindingNavigator.SuspendLayout()
        Me.panelImagen.SuspendLayout()
        Me.PanelRopa.SuspendLayout()
        Me.panelFraccionables.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Cod_barrasLabel
        '
        Cod_barrasLabel.AutoSize = True
        Cod_barrasLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cod_barrasLabel.Location = New System.Drawing.Point(6, 8)
        Cod_barrasLabel.Name = "Cod_barrasLabel"
        Cod_barrasLabel.Size = New System.Drawing.Size(111, 18)
        Cod_barrasLabel.TabIndex = 5
        Cod_barrasLabel.Text = "Cód. de Barras:"
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescripcionLabel.Location = New System.Drawing.Point(238, 9)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(90, 18)
        DescripcionLabel.TabIndex = 7
        DescripcionLabel.Text = "Descripción :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(823, 9)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(133, 18)
        Label2.TabIndex = 52
        Label2.Text = "Cantidad Etiquetas:"
        '
        'PrecioLabel1
        '
        PrecioLabel1.AutoSize = True
        PrecioLabel1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrecioLabel1.Location = New System.Drawing.Point(733, 10)
        PrecioLabel1.Name = "PrecioLabel1"
        PrecioLabel1.Size = New System.Drawing.Size(51, 18)
        PrecioLabel1.TabIndex = 10
        PrecioLabel1.Text = "Precio:"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SizeLabel.Location = New System.Drawing.Point(520, 10)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(38, 18)
        SizeLabel.TabIndex = 8
        SizeLabel.Text = "Size:"
        '
        'ColorLabel
        '
        ColorLabel.AutoSize = True
        ColorLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorLabel.Location = New System.Drawing.Point(393, 10)
        ColorLabel.Name = "ColorLabel"
        ColorLabel.Size = New System.Drawing.Size(45, 18)
        ColorLabel.TabIndex = 6
        ColorLabel.Text = "Color:"
        '
        'ModeloLabel
        '
        ModeloLabel.AutoSize = True
        ModeloLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModeloLabel.Location = New System.Drawing.Point(266, 10)
        ModeloLabel.Name = "ModeloLabel"
        ModeloLabel.Size = New System.Drawing.Size(59, 18)
        ModeloLabel.TabIndex = 4
        ModeloLabel.Text = "Modelo:"
        '
        'MarcaLabel
        '
        MarcaLabel.AutoSize = True
        MarcaLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MarcaLabel.Location = New System.Drawing.Point(139, 10)
        MarcaLabel.Name = "MarcaLabel"
        MarcaLabel.Size = New System.Drawing.Size(53, 18)
        MarcaLabel.TabIndex = 2
        MarcaLabel.Text = "Marca:"
        '
        'CodeLabel
        '
        CodeLabel.AutoSize = True
        CodeLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodeLabel.Location = New System.Drawing.Point(12, 10)
        CodeLabel.Name = "CodeLabel"
        CodeLabel.Size = New System.Drawing.Size(46, 18)
        CodeLabel.TabIndex = 0
        CodeLabel.Text = "Code:"
        '
        'PrecioLabel
        '
        PrecioLabel.AutoSize = True
        PrecioLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrecioLabel.Location = New System.Drawing.Point(716, 13)
        PrecioLabel.Name = "PrecioLabel"
        PrecioLabel.Size = New System.Drawing.Size(89, 18)
        PrecioLabel.TabIndex = 6
        PrecioLabel.Text = "Precio Total:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(819, 13)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(133, 18)
        Label4.TabIndex = 54
        Label4.Text = "Cantidad Etiquetas:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(299, 13)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(44, 18)
        Label3.TabIndex = 5
        Label3.Text = "Peso:"
        '
        'Precio_x_unidadLabel
        '
        Precio_x_unidadLabel.AutoSize = True
        Precio_x_unidadLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Precio_x_unidadLabel.Location = New System.Drawing.Point(17, 11)
        Precio_x_unidadLabel.Name = "Precio_x_unidadLabel"
        Precio_x_unidadLabel.Size = New System.Drawing.Size(115, 18)
        Precio_x_unidadLabel.TabIndex = 2
        Precio_x_unidadLabel.Text = "Precio x Medida:"
        '
        'Unidad_medidaLabel
        '
        Unidad_medidaLabel.AutoSize = True
        Unidad_medidaLabel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Unidad_medidaLabel.Location = New System.Drawing.Point(156, 11)
        Unidad_medidaLabel.Name = "Unidad_medidaLabel"
        Unidad_medidaLabel.Size = New System.Drawing.Size(108, 18)
        Unidad_medidaLabel.TabIndex = 0
        Unidad_medidaLabel.Text = "Unidad Medida:"
        '
        'Lote1Label
        '
        Lote1Label.AutoSize = True
        Lote1Label.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Lote1Label.Location = New System.Drawing.Point(22, 103)
        Lote1Label.Name = "Lote1Label"
        Lote1Label.Size = New System.Drawing.Size(36, 14)
        Lote1Label.TabIndex = 54
        Lote1Label.Text = "Lote:"
        '
        'FechaElaboracionLabel
        '
        FechaElaboracionLabel.AutoSize = True
        FechaElaboracionLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaElaboracionLabel.Location = New System.Drawing.Point(162, 103)
        FechaElaboracionLabel.Name = "FechaElaboracionLabel"
        FechaElaboracionLabel.Size = New System.Drawing.Size(108, 14)
        FechaElaboracionLabel.TabIndex = 55
        FechaElaboracionLabel.Text = "Fecha Elaboracion:"
        '
        'FechaVencimientoLabel
        '
        FechaVencimientoLabel.AutoSize = True
        FechaVencimientoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaVencimientoLabel.Location = New System.Drawing.Point(304, 103)
        FechaVencimientoLabel.Name = "FechaVencimientoLabel"
        FechaVencimientoLabel.Size = New System.Drawing.Size(115, 14)
        FechaVencimientoLabel.TabIndex = 56
        FechaVencimientoLabel.Text = "Fecha Vencimiento:"
        '
        'EmpresaLabel
        '
        EmpresaLabel.AutoSize = True
        EmpresaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmpresaLabel.Location = New System.Drawing.Point(439, 103)
        EmpresaLabel.Name = "EmpresaLabel"
        EmpresaLabel.Size = New System.Drawing.Size(57, 14)
        EmpresaLabel.TabIndex = 58
        EmpresaLabel.Text = "Empresa:"
        '
        'Direccion_empresaLabel
        '
        Direccion_empresaLabel.AutoSize = True
        Direccion_empresaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Direccion_empresaLabel.Location = New System.Drawing.Point(22, 148)
        Direccion_empresaLabel.Name = "Direccion_empresaLabel"
        Direccion_empresaLabel.Size = New System.Drawing.Size(110, 14)
        Direccion_empresaLabel.TabIndex = 59
        Direccion_empresaLabel.Text = "Direccion Empresa:"
        '
        'Codigo_internoLabel
        '
        Codigo_internoLabel.AutoSize = True
        Codigo_internoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Codigo_internoLabel.Location = New System.Drawing.Point(246, 149)
        Codigo_internoLabel.Name = "Codigo_internoLabel"
        Codigo_internoLabel.Size = New System.Drawing.Size(77, 14)
        Codigo_internoLabel.TabIndex = 60
        Codigo_internoLabel.Text = "Cód Interno:"
        '
        'RneLabel
        '
        RneLabel.AutoSize = True
        RneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RneLabel.Location = New System.Drawing.Point(388, 149)
        RneLabel.Name = "RneLabel"
        RneLabel.Size = New System.Drawing.Size(29, 14)
        RneLabel.TabIndex = 61
        RneLabel.Text = "RNE"
        '
        'RnpaLabel
        '
        RnpaLabel.AutoSize = True
        RnpaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RnpaLabel.Location = New System.Drawing.Point(522, 149)
        RnpaLabel.Name = "RnpaLabel"
        RnpaLabel.Size = New System.Drawing.Size(37, 14)
        RnpaLabel.TabIndex = 62
        RnpaLabel.Text = "RNPA"
        '
        'panelSimple
        '
        Me.panelSimple.BackColor = System.Drawing.Color.Silver
        Me.panelSimple.Controls.Add(Me.btnAgregar1)
        Me.panelSimple.Controls.Add(Me.EtiquetaSpinEdit)
        Me.panelSimple.Controls.Add(Me.lblEtiquetas)
        Me.panelSimple.Controls.Add(Me.Label1)
        Me.panelSimple.Controls.Add(Me.PrecioSpinEdit)
        Me.panelSimple.Controls.Add(Me.DescripcionTextEdit)
        Me.panelSimple.Controls.Add(Me.Codigo_de_barrasTextEdit)
        Me.panelSimple.Controls.Add(Cod_barrasLabel)
        Me.panelSimple.Controls.Add(DescripcionLabel)
        Me.panelSimple.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panelSimple.Location = New System.Drawing.Point(12, 99)
        Me.panelSimple.Name = "panelSimple"
        Me.panelSimple.Size = New System.Drawing.Size(975, 103)
        Me.panelSimple.TabIndex = 42
        '
        'btnAgregar1
        '
        Me.btnAgregar1.Location = New System.Drawing.Point(875, 60)
        Me.btnAgregar1.Name = "btnAgregar1"
        Me.btnAgregar1.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregar1.TabIndex = 4
        Me.btnAgregar1.Text = "Agregar"
        '
        'EtiquetaSpinEdit
        '
        Me.EtiquetaSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.EtiquetaSpinEdit.Location = New System.Drawing.Point(827, 30)
        Me.EtiquetaSpinEdit.Name = "EtiquetaSpinEdit"
        Me.EtiquetaSpinEdit.Size = New System.Drawing.Size(123, 24)
        Me.EtiquetaSpinEdit.TabIndex = 3
        '
        'lblEtiquetas
        '
        Me.lblEtiquetas.AutoSize = True
        Me.lblEtiquetas.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEtiquetas.Location = New System.Drawing.Point(824, 9)
        Me.lblEtiquetas.Name = "lblEtiquetas"
        Me.lblEtiquetas.Size = New System.Drawing.Size(128, 18)
        Me.lblEtiquetas.TabIndex = 9
        Me.lblEtiquetas.Text = "Cantidad Etiquetas"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(736, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 18)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Precio"
        '
        'PrecioSpinEdit
        '
        Me.PrecioSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "precio", True))
        Me.PrecioSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PrecioSpinEdit.Location = New System.Drawing.Point(737, 30)
        Me.PrecioSpinEdit.Name = "PrecioSpinEdit"
        Me.PrecioSpinEdit.Size = New System.Drawing.Size(84, 24)
        Me.PrecioSpinEdit.TabIndex = 2
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "productos"
        Me.ProductosBindingSource.DataSource = Me.ProductosDataSet
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DescripcionTextEdit
        '
        Me.DescripcionTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "descripcion", True))
        Me.DescripcionTextEdit.Location = New System.Drawing.Point(241, 30)
        Me.DescripcionTextEdit.Name = "DescripcionTextEdit"
        Me.DescripcionTextEdit.Size = New System.Drawing.Size(490, 24)
        Me.DescripcionTextEdit.TabIndex = 1
        '
        'Codigo_de_barrasTextEdit
        '
        Me.Codigo_de_barrasTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "codigo_de_barras", True))
        Me.Codigo_de_barrasTextEdit.Location = New System.Drawing.Point(10, 30)
        Me.Codigo_de_barrasTextEdit.Name = "Codigo_de_barrasTextEdit"
        Me.Codigo_de_barrasTextEdit.Size = New System.Drawing.Size(225, 24)
        Me.Codigo_de_barrasTextEdit.TabIndex = 0
        '
        'precioEspejoSpinEdit
        '
        Me.precioEspejoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.precioEspejoSpinEdit.Location = New System.Drawing.Point(661, 73)
        Me.precioEspejoSpinEdit.Name = "precioEspejoSpinEdit"
        Me.precioEspejoSpinEdit.Size = New System.Drawing.Size(100, 20)
        Me.precioEspejoSpinEdit.TabIndex = 11
        '
        'txtCantidadEtiquetas
        '
        Me.txtCantidadEtiquetas.Location = New System.Drawing.Point(767, 73)
        Me.txtCantidadEtiquetas.Name = "txtCantidadEtiquetas"
        Me.txtCantidadEtiquetas.Size = New System.Drawing.Size(100, 20)
        Me.txtCantidadEtiquetas.TabIndex = 10
        '
        'comboTipoArticulo
        '
        Me.comboTipoArticulo.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboTipoArticulo.FormattingEnabled = True
        Me.comboTipoArticulo.Items.AddRange(New Object() {"Simples", "Fraccionados", "Indumentaria - Calzados", "Productos con Imágenes"})
        Me.comboTipoArticulo.Location = New System.Drawing.Point(12, 66)
        Me.comboTipoArticulo.Name = "comboTipoArticulo"
        Me.comboTipoArticulo.Size = New System.Drawing.Size(318, 27)
        Me.comboTipoArticulo.TabIndex = 108
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(209, 19)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Seleccione Tipo de Producto"
        '
        'ProductosBindingNavigator
        '
        Me.ProductosBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.ProductosBindingNavigator.BindingSource = Me.ProductosBindingSource
        Me.ProductosBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProductosBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ProductosBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ProductosBindingNavigatorSaveItem})
        Me.ProductosBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProductosBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProductosBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProductosBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProductosBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProductosBindingNavigator.Name = "ProductosBindingNavigator"
        Me.ProductosBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProductosBindingNavigator.Size = New System.Drawing.Size(1001, 25)
        Me.ProductosBindingNavigator.TabIndex = 47
        Me.ProductosBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ProductosBindingNavigatorSaveItem
        '
        Me.ProductosBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProductosBindingNavigatorSaveItem.Image = CType(resources.GetObject("ProductosBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ProductosBindingNavigatorSaveItem.Name = "ProductosBindingNavigatorSaveItem"
        Me.ProductosBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ProductosBindingNavigatorSaveItem.Text = "Save Data"
        '
        'panelImagen
        '
        Me.panelImagen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.panelImagen.Controls.Add(Me.ImagenTextEdit)
        Me.panelImagen.Controls.Add(Me.btnImagen)
        Me.panelImagen.Location = New System.Drawing.Point(12, 208)
        Me.panelImagen.Name = "panelImagen"
        Me.panelImagen.Size = New System.Drawing.Size(975, 67)
        Me.panelImagen.TabIndex = 110
        '
        'ImagenTextEdit
        '
        Me.ImagenTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "imagen", True))
        Me.ImagenTextEdit.Location = New System.Drawing.Point(160, 17)
        Me.ImagenTextEdit.Name = "ImagenTextEdit"
        Me.ImagenTextEdit.Size = New System.Drawing.Size(589, 24)
        Me.ImagenTextEdit.TabIndex = 28
        '
        'btnImagen
        '
        Me.btnImagen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImagen.Appearance.Options.UseFont = True
        Me.btnImagen.Location = New System.Drawing.Point(755, 17)
        Me.btnImagen.Name = "btnImagen"
        Me.btnImagen.Size = New System.Drawing.Size(66, 23)
        Me.btnImagen.TabIndex = 27
        Me.btnImagen.Text = "Buscar"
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
        Me.TableAdapterManager.plantillasTableAdapter = Nothing
        Me.TableAdapterManager.productoslistaTableAdapter = Nothing
        Me.TableAdapterManager.productosTableAdapter = Me.ProductosTableAdapter
        Me.TableAdapterManager.RubrosTableAdapter = Nothing
        Me.TableAdapterManager.SubrubrosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PanelRopa
        '
        Me.PanelRopa.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelRopa.Controls.Add(Me.SpinEdit2)
        Me.PanelRopa.Controls.Add(Me.btnAgregar2)
        Me.PanelRopa.Controls.Add(Label2)
        Me.PanelRopa.Controls.Add(PrecioLabel1)
        Me.PanelRopa.Controls.Add(Me.PrecioSpinEdit1)
        Me.PanelRopa.Controls.Add(SizeLabel)
        Me.PanelRopa.Controls.Add(Me.SizeTextEdit)
        Me.PanelRopa.Controls.Add(ColorLabel)
        Me.PanelRopa.Controls.Add(Me.ColorTextEdit)
        Me.PanelRopa.Controls.Add(ModeloLabel)
        Me.PanelRopa.Controls.Add(Me.ModeloTextEdit)
        Me.PanelRopa.Controls.Add(MarcaLabel)
        Me.PanelRopa.Controls.Add(Me.MarcaTextEdit)
        Me.PanelRopa.Controls.Add(CodeLabel)
        Me.PanelRopa.Controls.Add(Me.CodeTextEdit)
        Me.PanelRopa.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelRopa.Location = New System.Drawing.Point(12, 208)
        Me.PanelRopa.Name = "PanelRopa"
        Me.PanelRopa.Size = New System.Drawing.Size(975, 103)
        Me.PanelRopa.TabIndex = 111
        '
        'SpinEdit2
        '
        Me.SpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit2.Location = New System.Drawing.Point(826, 31)
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Size = New System.Drawing.Size(123, 24)
        Me.SpinEdit2.TabIndex = 12
        '
        'btnAgregar2
        '
        Me.btnAgregar2.Location = New System.Drawing.Point(875, 61)
        Me.btnAgregar2.Name = "btnAgregar2"
        Me.btnAgregar2.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregar2.TabIndex = 12
        Me.btnAgregar2.Text = "Agregar"
        '
        'PrecioSpinEdit1
        '
        Me.PrecioSpinEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "precio", True))
        Me.PrecioSpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PrecioSpinEdit1.Location = New System.Drawing.Point(736, 31)
        Me.PrecioSpinEdit1.Name = "PrecioSpinEdit1"
        Me.PrecioSpinEdit1.Size = New System.Drawing.Size(84, 24)
        Me.PrecioSpinEdit1.TabIndex = 9
        '
        'SizeTextEdit
        '
        Me.SizeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "size", True))
        Me.SizeTextEdit.Location = New System.Drawing.Point(523, 31)
        Me.SizeTextEdit.Name = "SizeTextEdit"
        Me.SizeTextEdit.Size = New System.Drawing.Size(100, 24)
        Me.SizeTextEdit.TabIndex = 8
        '
        'ColorTextEdit
        '
        Me.ColorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "color", True))
        Me.ColorTextEdit.Location = New System.Drawing.Point(396, 31)
        Me.ColorTextEdit.Name = "ColorTextEdit"
        Me.ColorTextEdit.Size = New System.Drawing.Size(100, 24)
        Me.ColorTextEdit.TabIndex = 7
        '
        'ModeloTextEdit
        '
        Me.ModeloTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "modelo", True))
        Me.ModeloTextEdit.Location = New System.Drawing.Point(269, 31)
        Me.ModeloTextEdit.Name = "ModeloTextEdit"
        Me.ModeloTextEdit.Size = New System.Drawing.Size(100, 24)
        Me.ModeloTextEdit.TabIndex = 6
        '
        'MarcaTextEdit
        '
        Me.MarcaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "marca", True))
        Me.MarcaTextEdit.Location = New System.Drawing.Point(142, 31)
        Me.MarcaTextEdit.Name = "MarcaTextEdit"
        Me.MarcaTextEdit.Size = New System.Drawing.Size(100, 24)
        Me.MarcaTextEdit.TabIndex = 5
        '
        'CodeTextEdit
        '
        Me.CodeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "code", True))
        Me.CodeTextEdit.Location = New System.Drawing.Point(15, 31)
        Me.CodeTextEdit.Name = "CodeTextEdit"
        Me.CodeTextEdit.Size = New System.Drawing.Size(100, 24)
        Me.CodeTextEdit.TabIndex = 4
        '
        'panelFraccionables
        '
        Me.panelFraccionables.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.panelFraccionables.Controls.Add(RnpaLabel)
        Me.panelFraccionables.Controls.Add(Me.RnpaTextEdit)
        Me.panelFraccionables.Controls.Add(RneLabel)
        Me.panelFraccionables.Controls.Add(Me.RneTextEdit)
        Me.panelFraccionables.Controls.Add(Codigo_internoLabel)
        Me.panelFraccionables.Controls.Add(Me.Codigo_internoTextEdit)
        Me.panelFraccionables.Controls.Add(Direccion_empresaLabel)
        Me.panelFraccionables.Controls.Add(Me.Direccion_empresaTextEdit)
        Me.panelFraccionables.Controls.Add(EmpresaLabel)
        Me.panelFraccionables.Controls.Add(Me.EmpresaTextEdit)
        Me.panelFraccionables.Controls.Add(Me.SeparatorControl1)
        Me.panelFraccionables.Controls.Add(FechaVencimientoLabel)
        Me.panelFraccionables.Controls.Add(Me.FechaVencimientoDateTimePicker)
        Me.panelFraccionables.Controls.Add(FechaElaboracionLabel)
        Me.panelFraccionables.Controls.Add(Me.FechaElaboracionDateTimePicker)
        Me.panelFraccionables.Controls.Add(Lote1Label)
        Me.panelFraccionables.Controls.Add(Me.Lote1TextEdit)
        Me.panelFraccionables.Controls.Add(Me.SpinEdit3)
        Me.panelFraccionables.Controls.Add(Me.btnAgregar3)
        Me.panelFraccionables.Controls.Add(PrecioLabel)
        Me.panelFraccionables.Controls.Add(Label4)
        Me.panelFraccionables.Controls.Add(Me.PrecioSpinEdit2)
        Me.panelFraccionables.Controls.Add(Label3)
        Me.panelFraccionables.Controls.Add(Me.pesoSpinEdit)
        Me.panelFraccionables.Controls.Add(Precio_x_unidadLabel)
        Me.panelFraccionables.Controls.Add(Me.Precio_x_unidadSpinEdit)
        Me.panelFraccionables.Controls.Add(Unidad_medidaLabel)
        Me.panelFraccionables.Controls.Add(Me.Unidad_medidaComboBox)
        Me.panelFraccionables.Location = New System.Drawing.Point(11, 208)
        Me.panelFraccionables.Name = "panelFraccionables"
        Me.panelFraccionables.Size = New System.Drawing.Size(976, 208)
        Me.panelFraccionables.TabIndex = 115
        '
        'RnpaTextEdit
        '
        Me.RnpaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "rnpa", True))
        Me.RnpaTextEdit.Location = New System.Drawing.Point(521, 165)
        Me.RnpaTextEdit.Name = "RnpaTextEdit"
        Me.RnpaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.RnpaTextEdit.TabIndex = 18
        '
        'RneTextEdit
        '
        Me.RneTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "rne", True))
        Me.RneTextEdit.Location = New System.Drawing.Point(386, 165)
        Me.RneTextEdit.Name = "RneTextEdit"
        Me.RneTextEdit.Size = New System.Drawing.Size(110, 20)
        Me.RneTextEdit.TabIndex = 17
        '
        'Codigo_internoTextEdit
        '
        Me.Codigo_internoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "codigo_interno", True))
        Me.Codigo_internoTextEdit.Location = New System.Drawing.Point(245, 165)
        Me.Codigo_internoTextEdit.Name = "Codigo_internoTextEdit"
        Me.Codigo_internoTextEdit.Size = New System.Drawing.Size(116, 20)
        Me.Codigo_internoTextEdit.TabIndex = 16
        '
        'Direccion_empresaTextEdit
        '
        Me.Direccion_empresaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "direccion_empresa", True))
        Me.Direccion_empresaTextEdit.Location = New System.Drawing.Point(20, 165)
        Me.Direccion_empresaTextEdit.Name = "Direccion_empresaTextEdit"
        Me.Direccion_empresaTextEdit.Size = New System.Drawing.Size(200, 20)
        Me.Direccion_empresaTextEdit.TabIndex = 15
        '
        'EmpresaTextEdit
        '
        Me.EmpresaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "empresa", True))
        Me.EmpresaTextEdit.Location = New System.Drawing.Point(438, 119)
        Me.EmpresaTextEdit.Name = "EmpresaTextEdit"
        Me.EmpresaTextEdit.Size = New System.Drawing.Size(185, 20)
        Me.EmpresaTextEdit.TabIndex = 14
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(20, 74)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(676, 23)
        Me.SeparatorControl1.TabIndex = 58
        '
        'FechaVencimientoDateTimePicker
        '
        Me.FechaVencimientoDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductoslistaBindingSource, "fechaVencimiento", True))
        Me.FechaVencimientoDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaVencimientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaVencimientoDateTimePicker.Location = New System.Drawing.Point(302, 119)
        Me.FechaVencimientoDateTimePicker.Name = "FechaVencimientoDateTimePicker"
        Me.FechaVencimientoDateTimePicker.Size = New System.Drawing.Size(120, 22)
        Me.FechaVencimientoDateTimePicker.TabIndex = 13
        '
        'ProductoslistaBindingSource
        '
        Me.ProductoslistaBindingSource.DataMember = "productoslista"
        Me.ProductoslistaBindingSource.DataSource = Me.ProductosDataSet
        '
        'FechaElaboracionDateTimePicker
        '
        Me.FechaElaboracionDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.ProductoslistaBindingSource, "fechaElaboracion", True))
        Me.FechaElaboracionDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaElaboracionDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaElaboracionDateTimePicker.Location = New System.Drawing.Point(159, 119)
        Me.FechaElaboracionDateTimePicker.Name = "FechaElaboracionDateTimePicker"
        Me.FechaElaboracionDateTimePicker.Size = New System.Drawing.Size(122, 22)
        Me.FechaElaboracionDateTimePicker.TabIndex = 12
        '
        'Lote1TextEdit
        '
        Me.Lote1TextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductoslistaBindingSource, "lote1", True))
        Me.Lote1TextEdit.Location = New System.Drawing.Point(20, 119)
        Me.Lote1TextEdit.Name = "Lote1TextEdit"
        Me.Lote1TextEdit.Size = New System.Drawing.Size(119, 20)
        Me.Lote1TextEdit.TabIndex = 11
        '
        'SpinEdit3
        '
        Me.SpinEdit3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinEdit3.Location = New System.Drawing.Point(822, 34)
        Me.SpinEdit3.Name = "SpinEdit3"
        Me.SpinEdit3.Size = New System.Drawing.Size(123, 24)
        Me.SpinEdit3.TabIndex = 9
        '
        'btnAgregar3
        '
        Me.btnAgregar3.Location = New System.Drawing.Point(870, 64)
        Me.btnAgregar3.Name = "btnAgregar3"
        Me.btnAgregar3.Size = New System.Drawing.Size(75, 23)
        Me.btnAgregar3.TabIndex = 10
        Me.btnAgregar3.Text = "Agregar"
        '
        'PrecioSpinEdit2
        '
        Me.PrecioSpinEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "precio", True))
        Me.PrecioSpinEdit2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PrecioSpinEdit2.Location = New System.Drawing.Point(719, 34)
        Me.PrecioSpinEdit2.Name = "PrecioSpinEdit2"
        Me.PrecioSpinEdit2.Size = New System.Drawing.Size(97, 24)
        Me.PrecioSpinEdit2.TabIndex = 8
        '
        'pesoSpinEdit
        '
        Me.pesoSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.pesoSpinEdit.Location = New System.Drawing.Point(302, 34)
        Me.pesoSpinEdit.Name = "pesoSpinEdit"
        Me.pesoSpinEdit.Size = New System.Drawing.Size(120, 24)
        Me.pesoSpinEdit.TabIndex = 7
        '
        'Precio_x_unidadSpinEdit
        '
        Me.Precio_x_unidadSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "precio_x_unidad", True))
        Me.Precio_x_unidadSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Precio_x_unidadSpinEdit.Location = New System.Drawing.Point(20, 34)
        Me.Precio_x_unidadSpinEdit.Name = "Precio_x_unidadSpinEdit"
        Me.Precio_x_unidadSpinEdit.Size = New System.Drawing.Size(119, 24)
        Me.Precio_x_unidadSpinEdit.TabIndex = 5
        '
        'Unidad_medidaComboBox
        '
        Me.Unidad_medidaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductosBindingSource, "unidad_medida", True))
        Me.Unidad_medidaComboBox.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unidad_medidaComboBox.FormattingEnabled = True
        Me.Unidad_medidaComboBox.Items.AddRange(New Object() {"Kg", "Mg", "L", "ml", "Unid", "M", "mm"})
        Me.Unidad_medidaComboBox.Location = New System.Drawing.Point(160, 34)
        Me.Unidad_medidaComboBox.Name = "Unidad_medidaComboBox"
        Me.Unidad_medidaComboBox.Size = New System.Drawing.Size(121, 26)
        Me.Unidad_medidaComboBox.TabIndex = 6
        '
        'ProductoslistaTableAdapter
        '
        Me.ProductoslistaTableAdapter.ClearBeforeFill = True
        '
        'OpenF
        '
        Me.OpenF.FileName = "OpenFileDialog1"
        '
        'frmAgregarInList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1001, 431)
        Me.Controls.Add(Me.panelFraccionables)
        Me.Controls.Add(Me.txtCantidadEtiquetas)
        Me.Controls.Add(Me.precioEspejoSpinEdit)
        Me.Controls.Add(Me.PanelRopa)
        Me.Controls.Add(Me.ProductosBindingNavigator)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.comboTipoArticulo)
        Me.Controls.Add(Me.panelSimple)
        Me.Controls.Add(Me.panelImagen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAgregarInList"
        Me.Text = "Agregar un Producto en una Lista"
        Me.panelSimple.ResumeLayout(False)
        Me.panelSimple.PerformLayout()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProductosBindingNavigator.ResumeLayout(False)
        Me.ProductosBindingNavigator.PerformLayout()
        Me.panelImagen.ResumeLayout(False)
        Me.PanelRopa.ResumeLayout(False)
        Me.PanelRopa.PerformLayout()
        Me.panelFraccionables.ResumeLayout(False)
        Me.panelFraccionables.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents panelSimple As System.Windows.Forms.Panel
    Friend WithEvents comboTipoArticulo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ProductosDataSet As Mis_Etiquetas.productosDataSet
    Friend WithEvents ProductosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductosTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter
    Friend WithEvents TableAdapterManager As Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProductosBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProductosBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrecioSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Codigo_de_barrasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblEtiquetas As System.Windows.Forms.Label
    Friend WithEvents panelImagen As System.Windows.Forms.Panel
    Friend WithEvents btnImagen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImagenTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EtiquetaSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAgregar1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelRopa As System.Windows.Forms.Panel
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAgregar2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrecioSpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SizeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ColorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModeloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MarcaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents panelFraccionables As System.Windows.Forms.Panel
    Friend WithEvents SpinEdit3 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAgregar3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrecioSpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents pesoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Precio_x_unidadSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Unidad_medidaComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProductoslistaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProductoslistaTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents FechaVencimientoDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents FechaElaboracionDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lote1TextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents RnpaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RneTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Codigo_internoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Direccion_empresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmpresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCantidadEtiquetas As DevExpress.XtraEditors.TextEdit
    Friend WithEvents precioEspejoSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents OpenF As System.Windows.Forms.OpenFileDialog
End Class
