<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmArticulo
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
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim Codigo_de_barrasLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim CodeLabel As System.Windows.Forms.Label
        Dim MarcaLabel As System.Windows.Forms.Label
        Dim ModeloLabel As System.Windows.Forms.Label
        Dim ColorLabel As System.Windows.Forms.Label
        Dim SizeLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Precio_x_unidadLabel As System.Windows.Forms.Label
        Dim Unidad_medidaLabel As System.Windows.Forms.Label
        Dim EmpresaLabel As System.Windows.Forms.Label
        Dim Direccion_empresaLabel As System.Windows.Forms.Label
        Dim Codigo_internoLabel As System.Windows.Forms.Label
        Dim RneLabel As System.Windows.Forms.Label
        Dim RnpaLabel As System.Windows.Forms.Label
        Dim ImagenLabel As System.Windows.Forms.Label
        Me.PanelDatosGenerales = New System.Windows.Forms.Panel()
        Me.PrecioSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.DescripcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Codigo_de_barrasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelIndumentaria = New System.Windows.Forms.Panel()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.ColorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SizeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModeloTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MarcaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.CodeTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.comboTipoArticulo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelProductosPesables = New System.Windows.Forms.Panel()
        Me.RnpaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RneTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Codigo_internoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Direccion_empresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EmpresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Unidad_medidaComboBox = New System.Windows.Forms.ComboBox()
        Me.Precio_x_unidadSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.SubrubrosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.SubrubrosTableAdapter()
        Me.RubrosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.RubrosTableAdapter()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.RubrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SubrubrosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        Me.TableAdapterManager = New Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager()
        Me.panelImagen = New System.Windows.Forms.Panel()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.ImagenTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.OpenF = New System.Windows.Forms.OpenFileDialog()
        DescripcionLabel = New System.Windows.Forms.Label()
        Codigo_de_barrasLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        CodeLabel = New System.Windows.Forms.Label()
        MarcaLabel = New System.Windows.Forms.Label()
        ModeloLabel = New System.Windows.Forms.Label()
        ColorLabel = New System.Windows.Forms.Label()
        SizeLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Precio_x_unidadLabel = New System.Windows.Forms.Label()
        Unidad_medidaLabel = New System.Windows.Forms.Label()
        EmpresaLabel = New System.Windows.Forms.Label()
        Direccion_empresaLabel = New System.Windows.Forms.Label()
        Codigo_internoLabel = New System.Windows.Forms.Label()
        RneLabel = New System.Windows.Forms.Label()
        RnpaLabel = New System.Windows.Forms.Label()
        ImagenLabel = New System.Windows.Forms.Label()
        Me.PanelDatosGenerales.SuspendLayout()
        CType(Me.PrecioSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_de_barrasTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelIndumentaria.SuspendLayout()
        CType(Me.ColorTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SizeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModeloTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelProductosPesables.SuspendLayout()
        CType(Me.RnpaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RneTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_internoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Direccion_empresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmpresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Precio_x_unidadSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RubrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SubrubrosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelImagen.SuspendLayout()
        CType(Me.ImagenTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescripcionLabel.Location = New System.Drawing.Point(20, 74)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(126, 20)
        DescripcionLabel.TabIndex = 5
        DescripcionLabel.Text = "Nombre Artículo:"
        '
        'Codigo_de_barrasLabel
        '
        Codigo_de_barrasLabel.AutoSize = True
        Codigo_de_barrasLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Codigo_de_barrasLabel.Location = New System.Drawing.Point(10, 42)
        Codigo_de_barrasLabel.Name = "Codigo_de_barrasLabel"
        Codigo_de_barrasLabel.Size = New System.Drawing.Size(136, 20)
        Codigo_de_barrasLabel.TabIndex = 3
        Codigo_de_barrasLabel.Text = "Código de Barras:"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Location = New System.Drawing.Point(194, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(212, 20)
        Label1.TabIndex = 12
        Label1.Text = "Datos Generales del Artículo"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(126, 11)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(354, 20)
        Label2.TabIndex = 13
        Label2.Text = "Datos para Articulos de Indumentaria y Calzados"
        '
        'CodeLabel
        '
        CodeLabel.AutoSize = True
        CodeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CodeLabel.Location = New System.Drawing.Point(21, 44)
        CodeLabel.Name = "CodeLabel"
        CodeLabel.Size = New System.Drawing.Size(35, 14)
        CodeLabel.TabIndex = 13
        CodeLabel.Text = "Code"
        '
        'MarcaLabel
        '
        MarcaLabel.AutoSize = True
        MarcaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MarcaLabel.Location = New System.Drawing.Point(127, 44)
        MarcaLabel.Name = "MarcaLabel"
        MarcaLabel.Size = New System.Drawing.Size(38, 14)
        MarcaLabel.TabIndex = 14
        MarcaLabel.Text = "Marca"
        '
        'ModeloLabel
        '
        ModeloLabel.AutoSize = True
        ModeloLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModeloLabel.Location = New System.Drawing.Point(233, 44)
        ModeloLabel.Name = "ModeloLabel"
        ModeloLabel.Size = New System.Drawing.Size(46, 14)
        ModeloLabel.TabIndex = 15
        ModeloLabel.Text = "Modelo"
        '
        'ColorLabel
        '
        ColorLabel.AutoSize = True
        ColorLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorLabel.Location = New System.Drawing.Point(339, 44)
        ColorLabel.Name = "ColorLabel"
        ColorLabel.Size = New System.Drawing.Size(34, 14)
        ColorLabel.TabIndex = 16
        ColorLabel.Text = "Color"
        '
        'SizeLabel
        '
        SizeLabel.AutoSize = True
        SizeLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SizeLabel.Location = New System.Drawing.Point(445, 44)
        SizeLabel.Name = "SizeLabel"
        SizeLabel.Size = New System.Drawing.Size(28, 14)
        SizeLabel.TabIndex = 17
        SizeLabel.Text = "Size"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(194, 9)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(186, 20)
        Label4.TabIndex = 14
        Label4.Text = "Datos Artículos Pesables"
        '
        'Precio_x_unidadLabel
        '
        Precio_x_unidadLabel.AutoSize = True
        Precio_x_unidadLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Precio_x_unidadLabel.Location = New System.Drawing.Point(13, 34)
        Precio_x_unidadLabel.Name = "Precio_x_unidadLabel"
        Precio_x_unidadLabel.Size = New System.Drawing.Size(97, 15)
        Precio_x_unidadLabel.TabIndex = 15
        Precio_x_unidadLabel.Text = "Precio x Unidad:"
        '
        'Unidad_medidaLabel
        '
        Unidad_medidaLabel.AutoSize = True
        Unidad_medidaLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Unidad_medidaLabel.Location = New System.Drawing.Point(131, 34)
        Unidad_medidaLabel.Name = "Unidad_medidaLabel"
        Unidad_medidaLabel.Size = New System.Drawing.Size(52, 15)
        Unidad_medidaLabel.TabIndex = 14
        Unidad_medidaLabel.Text = "Medida:"
        '
        'EmpresaLabel
        '
        EmpresaLabel.AutoSize = True
        EmpresaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmpresaLabel.Location = New System.Drawing.Point(11, 93)
        EmpresaLabel.Name = "EmpresaLabel"
        EmpresaLabel.Size = New System.Drawing.Size(57, 14)
        EmpresaLabel.TabIndex = 15
        EmpresaLabel.Text = "Empresa:"
        '
        'Direccion_empresaLabel
        '
        Direccion_empresaLabel.AutoSize = True
        Direccion_empresaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Direccion_empresaLabel.Location = New System.Drawing.Point(251, 93)
        Direccion_empresaLabel.Name = "Direccion_empresaLabel"
        Direccion_empresaLabel.Size = New System.Drawing.Size(110, 14)
        Direccion_empresaLabel.TabIndex = 16
        Direccion_empresaLabel.Text = "Dirección Empresa:"
        '
        'Codigo_internoLabel
        '
        Codigo_internoLabel.AutoSize = True
        Codigo_internoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Codigo_internoLabel.Location = New System.Drawing.Point(13, 140)
        Codigo_internoLabel.Name = "Codigo_internoLabel"
        Codigo_internoLabel.Size = New System.Drawing.Size(93, 14)
        Codigo_internoLabel.TabIndex = 17
        Codigo_internoLabel.Text = "Código Interno:"
        '
        'RneLabel
        '
        RneLabel.AutoSize = True
        RneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RneLabel.Location = New System.Drawing.Point(169, 140)
        RneLabel.Name = "RneLabel"
        RneLabel.Size = New System.Drawing.Size(33, 14)
        RneLabel.TabIndex = 18
        RneLabel.Text = "RNE:"
        '
        'RnpaLabel
        '
        RnpaLabel.AutoSize = True
        RnpaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RnpaLabel.Location = New System.Drawing.Point(340, 140)
        RnpaLabel.Name = "RnpaLabel"
        RnpaLabel.Size = New System.Drawing.Size(41, 14)
        RnpaLabel.TabIndex = 19
        RnpaLabel.Text = "RNPA:"
        '
        'ImagenLabel
        '
        ImagenLabel.AutoSize = True
        ImagenLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ImagenLabel.Location = New System.Drawing.Point(63, 21)
        ImagenLabel.Name = "ImagenLabel"
        ImagenLabel.Size = New System.Drawing.Size(85, 16)
        ImagenLabel.TabIndex = 0
        ImagenLabel.Text = "Ruta imagen:"
        '
        'PanelDatosGenerales
        '
        Me.PanelDatosGenerales.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelDatosGenerales.Controls.Add(Me.PrecioSpinEdit)
        Me.PanelDatosGenerales.Controls.Add(Me.DescripcionTextEdit)
        Me.PanelDatosGenerales.Controls.Add(Me.Codigo_de_barrasTextEdit)
        Me.PanelDatosGenerales.Controls.Add(Me.Label5)
        Me.PanelDatosGenerales.Controls.Add(Me.SimpleButton1)
        Me.PanelDatosGenerales.Controls.Add(Label1)
        Me.PanelDatosGenerales.Controls.Add(Codigo_de_barrasLabel)
        Me.PanelDatosGenerales.Controls.Add(DescripcionLabel)
        Me.PanelDatosGenerales.Location = New System.Drawing.Point(66, 97)
        Me.PanelDatosGenerales.Name = "PanelDatosGenerales"
        Me.PanelDatosGenerales.Size = New System.Drawing.Size(584, 152)
        Me.PanelDatosGenerales.TabIndex = 11
        '
        'PrecioSpinEdit
        '
        Me.PrecioSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "precio", True))
        Me.PrecioSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PrecioSpinEdit.Location = New System.Drawing.Point(152, 106)
        Me.PrecioSpinEdit.Name = "PrecioSpinEdit"
        Me.PrecioSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrecioSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.PrecioSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PrecioSpinEdit.Size = New System.Drawing.Size(100, 22)
        Me.PrecioSpinEdit.TabIndex = 4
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
        Me.DescripcionTextEdit.Location = New System.Drawing.Point(152, 72)
        Me.DescripcionTextEdit.Name = "DescripcionTextEdit"
        Me.DescripcionTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionTextEdit.Properties.Appearance.Options.UseFont = True
        Me.DescripcionTextEdit.Size = New System.Drawing.Size(329, 22)
        Me.DescripcionTextEdit.TabIndex = 3
        '
        'Codigo_de_barrasTextEdit
        '
        Me.Codigo_de_barrasTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "codigo_de_barras", True))
        Me.Codigo_de_barrasTextEdit.Location = New System.Drawing.Point(152, 39)
        Me.Codigo_de_barrasTextEdit.Name = "Codigo_de_barrasTextEdit"
        Me.Codigo_de_barrasTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_de_barrasTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Codigo_de_barrasTextEdit.Size = New System.Drawing.Size(329, 22)
        Me.Codigo_de_barrasTextEdit.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(89, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 20)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Precio:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(478, 113)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Guardar"
        '
        'PanelIndumentaria
        '
        Me.PanelIndumentaria.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelIndumentaria.Controls.Add(Me.SimpleButton4)
        Me.PanelIndumentaria.Controls.Add(Me.ColorTextEdit)
        Me.PanelIndumentaria.Controls.Add(Me.SizeTextEdit)
        Me.PanelIndumentaria.Controls.Add(Me.ModeloTextEdit)
        Me.PanelIndumentaria.Controls.Add(Me.MarcaTextEdit)
        Me.PanelIndumentaria.Controls.Add(Me.CodeTextEdit)
        Me.PanelIndumentaria.Controls.Add(SizeLabel)
        Me.PanelIndumentaria.Controls.Add(ColorLabel)
        Me.PanelIndumentaria.Controls.Add(ModeloLabel)
        Me.PanelIndumentaria.Controls.Add(MarcaLabel)
        Me.PanelIndumentaria.Controls.Add(CodeLabel)
        Me.PanelIndumentaria.Controls.Add(Label2)
        Me.PanelIndumentaria.Location = New System.Drawing.Point(67, 255)
        Me.PanelIndumentaria.Name = "PanelIndumentaria"
        Me.PanelIndumentaria.Size = New System.Drawing.Size(583, 133)
        Me.PanelIndumentaria.TabIndex = 12
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton4.Appearance.Options.UseFont = True
        Me.SimpleButton4.Location = New System.Drawing.Point(477, 94)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton4.TabIndex = 18
        Me.SimpleButton4.Text = "Guardar"
        '
        'ColorTextEdit
        '
        Me.ColorTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "color", True))
        Me.ColorTextEdit.Location = New System.Drawing.Point(342, 61)
        Me.ColorTextEdit.Name = "ColorTextEdit"
        Me.ColorTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.ColorTextEdit.TabIndex = 11
        '
        'SizeTextEdit
        '
        Me.SizeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "size", True))
        Me.SizeTextEdit.Location = New System.Drawing.Point(452, 61)
        Me.SizeTextEdit.Name = "SizeTextEdit"
        Me.SizeTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.SizeTextEdit.TabIndex = 12
        '
        'ModeloTextEdit
        '
        Me.ModeloTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "modelo", True))
        Me.ModeloTextEdit.Location = New System.Drawing.Point(236, 60)
        Me.ModeloTextEdit.Name = "ModeloTextEdit"
        Me.ModeloTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.ModeloTextEdit.TabIndex = 10
        '
        'MarcaTextEdit
        '
        Me.MarcaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "marca", True))
        Me.MarcaTextEdit.Location = New System.Drawing.Point(130, 61)
        Me.MarcaTextEdit.Name = "MarcaTextEdit"
        Me.MarcaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.MarcaTextEdit.TabIndex = 9
        '
        'CodeTextEdit
        '
        Me.CodeTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "code", True))
        Me.CodeTextEdit.Location = New System.Drawing.Point(24, 61)
        Me.CodeTextEdit.Name = "CodeTextEdit"
        Me.CodeTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CodeTextEdit.TabIndex = 8
        '
        'comboTipoArticulo
        '
        Me.comboTipoArticulo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboTipoArticulo.FormattingEnabled = True
        Me.comboTipoArticulo.Items.AddRange(New Object() {"Simples", "Medibles - Fraccionados", "Indumentaria - Calzado", "Productos con imágenes"})
        Me.comboTipoArticulo.Location = New System.Drawing.Point(66, 60)
        Me.comboTipoArticulo.Name = "comboTipoArticulo"
        Me.comboTipoArticulo.Size = New System.Drawing.Size(246, 24)
        Me.comboTipoArticulo.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(209, 19)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Seleccione Tipo de Producto"
        '
        'PanelProductosPesables
        '
        Me.PanelProductosPesables.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelProductosPesables.Controls.Add(RnpaLabel)
        Me.PanelProductosPesables.Controls.Add(Me.RnpaTextEdit)
        Me.PanelProductosPesables.Controls.Add(RneLabel)
        Me.PanelProductosPesables.Controls.Add(Me.RneTextEdit)
        Me.PanelProductosPesables.Controls.Add(Codigo_internoLabel)
        Me.PanelProductosPesables.Controls.Add(Me.Codigo_internoTextEdit)
        Me.PanelProductosPesables.Controls.Add(Direccion_empresaLabel)
        Me.PanelProductosPesables.Controls.Add(Me.Direccion_empresaTextEdit)
        Me.PanelProductosPesables.Controls.Add(EmpresaLabel)
        Me.PanelProductosPesables.Controls.Add(Me.EmpresaTextEdit)
        Me.PanelProductosPesables.Controls.Add(Me.Unidad_medidaComboBox)
        Me.PanelProductosPesables.Controls.Add(Me.Precio_x_unidadSpinEdit)
        Me.PanelProductosPesables.Controls.Add(Precio_x_unidadLabel)
        Me.PanelProductosPesables.Controls.Add(Unidad_medidaLabel)
        Me.PanelProductosPesables.Controls.Add(Label4)
        Me.PanelProductosPesables.Location = New System.Drawing.Point(66, 257)
        Me.PanelProductosPesables.Name = "PanelProductosPesables"
        Me.PanelProductosPesables.Size = New System.Drawing.Size(584, 201)
        Me.PanelProductosPesables.TabIndex = 15
        '
        'RnpaTextEdit
        '
        Me.RnpaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "rnpa", True))
        Me.RnpaTextEdit.Location = New System.Drawing.Point(343, 157)
        Me.RnpaTextEdit.Name = "RnpaTextEdit"
        Me.RnpaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RnpaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.RnpaTextEdit.Size = New System.Drawing.Size(210, 20)
        Me.RnpaTextEdit.TabIndex = 20
        '
        'RneTextEdit
        '
        Me.RneTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "rne", True))
        Me.RneTextEdit.Location = New System.Drawing.Point(172, 157)
        Me.RneTextEdit.Name = "RneTextEdit"
        Me.RneTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RneTextEdit.Properties.Appearance.Options.UseFont = True
        Me.RneTextEdit.Size = New System.Drawing.Size(165, 20)
        Me.RneTextEdit.TabIndex = 19
        '
        'Codigo_internoTextEdit
        '
        Me.Codigo_internoTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "codigo_interno", True))
        Me.Codigo_internoTextEdit.Location = New System.Drawing.Point(14, 157)
        Me.Codigo_internoTextEdit.Name = "Codigo_internoTextEdit"
        Me.Codigo_internoTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_internoTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Codigo_internoTextEdit.Size = New System.Drawing.Size(152, 20)
        Me.Codigo_internoTextEdit.TabIndex = 18
        '
        'Direccion_empresaTextEdit
        '
        Me.Direccion_empresaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "direccion_empresa", True))
        Me.Direccion_empresaTextEdit.Location = New System.Drawing.Point(254, 110)
        Me.Direccion_empresaTextEdit.Name = "Direccion_empresaTextEdit"
        Me.Direccion_empresaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Direccion_empresaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Direccion_empresaTextEdit.Size = New System.Drawing.Size(299, 20)
        Me.Direccion_empresaTextEdit.TabIndex = 17
        '
        'EmpresaTextEdit
        '
        Me.EmpresaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "empresa", True))
        Me.EmpresaTextEdit.Location = New System.Drawing.Point(14, 110)
        Me.EmpresaTextEdit.Name = "EmpresaTextEdit"
        Me.EmpresaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpresaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.EmpresaTextEdit.Size = New System.Drawing.Size(234, 20)
        Me.EmpresaTextEdit.TabIndex = 16
        '
        'Unidad_medidaComboBox
        '
        Me.Unidad_medidaComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProductosBindingSource, "unidad_medida", True))
        Me.Unidad_medidaComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Unidad_medidaComboBox.FormattingEnabled = True
        Me.Unidad_medidaComboBox.Items.AddRange(New Object() {"Kg", "L", "CC", "Mg", "ml"})
        Me.Unidad_medidaComboBox.Location = New System.Drawing.Point(131, 51)
        Me.Unidad_medidaComboBox.Name = "Unidad_medidaComboBox"
        Me.Unidad_medidaComboBox.Size = New System.Drawing.Size(121, 23)
        Me.Unidad_medidaComboBox.TabIndex = 7
        Me.Unidad_medidaComboBox.Text = "Kg"
        '
        'Precio_x_unidadSpinEdit
        '
        Me.Precio_x_unidadSpinEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "precio_x_unidad", True))
        Me.Precio_x_unidadSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.Precio_x_unidadSpinEdit.Location = New System.Drawing.Point(16, 52)
        Me.Precio_x_unidadSpinEdit.Name = "Precio_x_unidadSpinEdit"
        Me.Precio_x_unidadSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Precio_x_unidadSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.Precio_x_unidadSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Precio_x_unidadSpinEdit.Size = New System.Drawing.Size(109, 22)
        Me.Precio_x_unidadSpinEdit.TabIndex = 6
        '
        'SubrubrosTableAdapter
        '
        Me.SubrubrosTableAdapter.ClearBeforeFill = True
        '
        'RubrosTableAdapter
        '
        Me.RubrosTableAdapter.ClearBeforeFill = True
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(571, 468)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButton2.TabIndex = 25
        Me.SimpleButton2.Text = "Guardar"
        Me.SimpleButton2.Visible = False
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
        'panelImagen
        '
        Me.panelImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelImagen.Controls.Add(Me.SimpleButton3)
        Me.panelImagen.Controls.Add(ImagenLabel)
        Me.panelImagen.Controls.Add(Me.ImagenTextEdit)
        Me.panelImagen.Location = New System.Drawing.Point(66, 255)
        Me.panelImagen.Name = "panelImagen"
        Me.panelImagen.Size = New System.Drawing.Size(584, 89)
        Me.panelImagen.TabIndex = 26
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(487, 39)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(51, 23)
        Me.SimpleButton3.TabIndex = 2
        Me.SimpleButton3.Text = "Buscar"
        '
        'ImagenTextEdit
        '
        Me.ImagenTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductosBindingSource, "imagen", True))
        Me.ImagenTextEdit.Location = New System.Drawing.Point(66, 40)
        Me.ImagenTextEdit.Name = "ImagenTextEdit"
        Me.ImagenTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImagenTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ImagenTextEdit.Size = New System.Drawing.Size(415, 22)
        Me.ImagenTextEdit.TabIndex = 1
        '
        'OpenF
        '
        Me.OpenF.FileName = "OpenFileDialog1"
        '
        'frmArticulo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(719, 502)
        Me.Controls.Add(Me.PanelProductosPesables)
        Me.Controls.Add(Me.PanelIndumentaria)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.comboTipoArticulo)
        Me.Controls.Add(Me.PanelDatosGenerales)
        Me.Controls.Add(Me.panelImagen)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmArticulo"
        Me.Text = "frmArticulo"
        Me.PanelDatosGenerales.ResumeLayout(False)
        Me.PanelDatosGenerales.PerformLayout()
        CType(Me.PrecioSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_de_barrasTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelIndumentaria.ResumeLayout(False)
        Me.PanelIndumentaria.PerformLayout()
        CType(Me.ColorTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SizeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModeloTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CodeTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelProductosPesables.ResumeLayout(False)
        Me.PanelProductosPesables.PerformLayout()
        CType(Me.RnpaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RneTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_internoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Direccion_empresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmpresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Precio_x_unidadSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RubrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SubrubrosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelImagen.ResumeLayout(False)
        Me.panelImagen.PerformLayout()
        CType(Me.ImagenTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SubrubrosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents SubrubrosTableAdapter As productosDataSetTableAdapters.SubrubrosTableAdapter
    Friend WithEvents RubrosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents RubrosTableAdapter As productosDataSetTableAdapters.RubrosTableAdapter
    Friend WithEvents PanelDatosGenerales As Windows.Forms.Panel
    Friend WithEvents PanelIndumentaria As Windows.Forms.Panel
    Friend WithEvents comboTipoArticulo As Windows.Forms.ComboBox
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents PanelProductosPesables As Windows.Forms.Panel
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As Windows.Forms.Label
    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ProductosBindingSource As Windows.Forms.BindingSource
    Friend WithEvents ProductosTableAdapter As productosDataSetTableAdapters.productosTableAdapter
    Friend WithEvents TableAdapterManager As productosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PrecioSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Codigo_de_barrasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SizeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModeloTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MarcaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Unidad_medidaComboBox As Windows.Forms.ComboBox
    Friend WithEvents Precio_x_unidadSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ColorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmpresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Codigo_internoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Direccion_empresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RnpaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RneTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents panelImagen As Windows.Forms.Panel
    Friend WithEvents ImagenTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenF As Windows.Forms.OpenFileDialog
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
End Class
