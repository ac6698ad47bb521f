<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAgregarItemList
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
        components = New System.ComponentModel.Container()
        Dim Cod_barrasLabel As System.Windows.Forms.Label
        Dim DescripcionLabel As System.Windows.Forms.Label
        Dim PrecioLabel As System.Windows.Forms.Label
        Dim Ruta_imagenLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim PrecioPesoLabel As System.Windows.Forms.Label
        Dim UnidadMedidaLabel As System.Windows.Forms.Label
        Dim ValorLabel As System.Windows.Forms.Label
        Dim FechaElaboracionLabel As System.Windows.Forms.Label
        Dim LoteLabel As System.Windows.Forms.Label
        Dim FechaVencimientoLabel As System.Windows.Forms.Label
        Dim NomEmpresaLabel As System.Windows.Forms.Label
        Dim DireccionLabel As System.Windows.Forms.Label
        Dim Codigo_internoLabel As System.Windows.Forms.Label
        Dim RneLabel As System.Windows.Forms.Label
        Dim RnpaLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim CoderopaLabel As System.Windows.Forms.Label
        Dim ColorropaLabel As System.Windows.Forms.Label
        Dim SizeropaLabel As System.Windows.Forms.Label
        Dim MarcaropaLabel As System.Windows.Forms.Label
        Dim ModeloropaLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAgregarItemList))
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Cod_barrasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescripcionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Ruta_imagenTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Ruta_cobarrasTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDescripcion = New System.Windows.Forms.TextBox()
        Me.btnImagen = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenF = New System.Windows.Forms.OpenFileDialog()
        Me.txtCantidad = New DevExpress.XtraEditors.TextEdit()
        Me.Texto_especialTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.PrecioPesoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.UnidadMedidaComboBox = New System.Windows.Forms.ComboBox()
        Me.ValorTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaElaboracionDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.LoteTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FechaVencimientoDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.panelPeso = New System.Windows.Forms.Panel()
        Me.RnpaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.RneTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.Codigo_internoTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DireccionTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.NomEmpresaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.panelImagen = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.panelSimple = New System.Windows.Forms.Panel()
        Me.PrecioSpinEdit = New DevExpress.XtraEditors.SpinEdit()
        Me.ProductoslistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        Me.TableAdapterManager = New Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager()
        Me.ProductosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        Me.ProductosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.comboTipoArticulo = New System.Windows.Forms.ComboBox()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.ProductoslistaBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.CoderopaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ColorropaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SizeropaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.MarcaropaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ModeloropaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.panelRopa = New System.Windows.Forms.Panel()
        Cod_barrasLabel = New System.Windows.Forms.Label()
        DescripcionLabel = New System.Windows.Forms.Label()
        PrecioLabel = New System.Windows.Forms.Label()
        Ruta_imagenLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        PrecioPesoLabel = New System.Windows.Forms.Label()
        UnidadMedidaLabel = New System.Windows.Forms.Label()
        ValorLabel = New System.Windows.Forms.Label()
        FechaElaboracionLabel = New System.Windows.Forms.Label()
        LoteLabel = New System.Windows.Forms.Label()
        FechaVencimientoLabel = New System.Windows.Forms.Label()
        NomEmpresaLabel = New System.Windows.Forms.Label()
        DireccionLabel = New System.Windows.Forms.Label()
        Codigo_internoLabel = New System.Windows.Forms.Label()
        RneLabel = New System.Windows.Forms.Label()
        RnpaLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        CoderopaLabel = New System.Windows.Forms.Label()
        ColorropaLabel = New System.Windows.Forms.Label()
        SizeropaLabel = New System.Windows.Forms.Label()
        MarcaropaLabel = New System.Windows.Forms.Label()
        ModeloropaLabel = New System.Windows.Forms.Label()
        CType(Me.Cod_barrasTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_imagenTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ruta_cobarrasTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Texto_especialTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrecioPesoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ValorTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoteTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelPeso.SuspendLayout()
        CType(Me.RnpaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RneTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codigo_internoTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DireccionTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NomEmpresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelImagen.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.panelSimple.SuspendLayout()
        CType(Me.PrecioSpinEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoderopaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SizeropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MarcaropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModeloropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelRopa.SuspendLayout()
        Me.SuspendLayout()
        '
        'Cod_barrasLabel
        '
        Cod_barrasLabel.AutoSize = True
        Cod_barrasLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Cod_barrasLabel.Location = New System.Drawing.Point(6, 8)
        Cod_barrasLabel.Name = "Cod_barrasLabel"
        Cod_barrasLabel.Size = New System.Drawing.Size(119, 19)
        Cod_barrasLabel.TabIndex = 5
        Cod_barrasLabel.Text = "Cód. de Barras:"
        '
        'DescripcionLabel
        '
        DescripcionLabel.AutoSize = True
        DescripcionLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DescripcionLabel.Location = New System.Drawing.Point(273, 8)
        DescripcionLabel.Name = "DescripcionLabel"
        DescripcionLabel.Size = New System.Drawing.Size(101, 19)
        DescripcionLabel.TabIndex = 7
        DescripcionLabel.Text = "Descripción :"
        '
        'PrecioLabel
        '
        PrecioLabel.AutoSize = True
        PrecioLabel.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrecioLabel.Location = New System.Drawing.Point(733, 9)
        PrecioLabel.Name = "PrecioLabel"
        PrecioLabel.Size = New System.Drawing.Size(58, 19)
        PrecioLabel.TabIndex = 9
        PrecioLabel.Text = "Precio:"
        '
        'Ruta_imagenLabel
        '
        Ruta_imagenLabel.AutoSize = True
        Ruta_imagenLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Ruta_imagenLabel.Location = New System.Drawing.Point(16, 4)
        Ruta_imagenLabel.Name = "Ruta_imagenLabel"
        Ruta_imagenLabel.Size = New System.Drawing.Size(341, 16)
        Ruta_imagenLabel.TabIndex = 17
        Ruta_imagenLabel.Text = "Ruta Imágen (solo para plantillas que admiten imágenes):"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Label1.Location = New System.Drawing.Point(126, 45)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(77, 19)
        Label1.TabIndex = 27
        Label1.Text = "Cantidad:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Location = New System.Drawing.Point(15, 4)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(265, 16)
        Label2.TabIndex = 31
        Label2.Text = "Datos Para Etiquetas con Peso y Vencimiento"
        '
        'PrecioPesoLabel
        '
        PrecioPesoLabel.AutoSize = True
        PrecioPesoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        PrecioPesoLabel.Location = New System.Drawing.Point(59, 83)
        PrecioPesoLabel.Name = "PrecioPesoLabel"
        PrecioPesoLabel.Size = New System.Drawing.Size(73, 14)
        PrecioPesoLabel.TabIndex = 31
        PrecioPesoLabel.Text = "Precio/Unid:"
        '
        'UnidadMedidaLabel
        '
        UnidadMedidaLabel.AutoSize = True
        UnidadMedidaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UnidadMedidaLabel.Location = New System.Drawing.Point(24, 55)
        UnidadMedidaLabel.Name = "UnidadMedidaLabel"
        UnidadMedidaLabel.Size = New System.Drawing.Size(108, 14)
        UnidadMedidaLabel.TabIndex = 32
        UnidadMedidaLabel.Text = "Unidad de Medida:"
        '
        'ValorLabel
        '
        ValorLabel.AutoSize = True
        ValorLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ValorLabel.Location = New System.Drawing.Point(99, 29)
        ValorLabel.Name = "ValorLabel"
        ValorLabel.Size = New System.Drawing.Size(33, 14)
        ValorLabel.TabIndex = 33
        ValorLabel.Text = "Peso"
        '
        'FechaElaboracionLabel
        '
        FechaElaboracionLabel.AutoSize = True
        FechaElaboracionLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaElaboracionLabel.Location = New System.Drawing.Point(26, 138)
        FechaElaboracionLabel.Name = "FechaElaboracionLabel"
        FechaElaboracionLabel.Size = New System.Drawing.Size(108, 14)
        FechaElaboracionLabel.TabIndex = 34
        FechaElaboracionLabel.Text = "Fecha Elaboracion:"
        '
        'LoteLabel
        '
        LoteLabel.AutoSize = True
        LoteLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LoteLabel.Location = New System.Drawing.Point(94, 107)
        LoteLabel.Name = "LoteLabel"
        LoteLabel.Size = New System.Drawing.Size(36, 14)
        LoteLabel.TabIndex = 35
        LoteLabel.Text = "Lote:"
        '
        'FechaVencimientoLabel
        '
        FechaVencimientoLabel.AutoSize = True
        FechaVencimientoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FechaVencimientoLabel.Location = New System.Drawing.Point(55, 166)
        FechaVencimientoLabel.Name = "FechaVencimientoLabel"
        FechaVencimientoLabel.Size = New System.Drawing.Size(75, 14)
        FechaVencimientoLabel.TabIndex = 36
        FechaVencimientoLabel.Text = "Fecha Venc."
        '
        'NomEmpresaLabel
        '
        NomEmpresaLabel.AutoSize = True
        NomEmpresaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NomEmpresaLabel.Location = New System.Drawing.Point(73, 191)
        NomEmpresaLabel.Name = "NomEmpresaLabel"
        NomEmpresaLabel.Size = New System.Drawing.Size(57, 14)
        NomEmpresaLabel.TabIndex = 37
        NomEmpresaLabel.Text = "Empresa:"
        '
        'DireccionLabel
        '
        DireccionLabel.AutoSize = True
        DireccionLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DireccionLabel.Location = New System.Drawing.Point(71, 217)
        DireccionLabel.Name = "DireccionLabel"
        DireccionLabel.Size = New System.Drawing.Size(60, 14)
        DireccionLabel.TabIndex = 38
        DireccionLabel.Text = "Direccion:"
        '
        'Codigo_internoLabel
        '
        Codigo_internoLabel.AutoSize = True
        Codigo_internoLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Codigo_internoLabel.Location = New System.Drawing.Point(39, 243)
        Codigo_internoLabel.Name = "Codigo_internoLabel"
        Codigo_internoLabel.Size = New System.Drawing.Size(93, 14)
        Codigo_internoLabel.TabIndex = 39
        Codigo_internoLabel.Text = "Código Interno:"
        '
        'RneLabel
        '
        RneLabel.AutoSize = True
        RneLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RneLabel.Location = New System.Drawing.Point(97, 268)
        RneLabel.Name = "RneLabel"
        RneLabel.Size = New System.Drawing.Size(33, 14)
        RneLabel.TabIndex = 40
        RneLabel.Text = "RNE:"
        '
        'RnpaLabel
        '
        RnpaLabel.AutoSize = True
        RnpaLabel.Location = New System.Drawing.Point(92, 294)
        RnpaLabel.Name = "RnpaLabel"
        RnpaLabel.Size = New System.Drawing.Size(38, 13)
        RnpaLabel.TabIndex = 41
        RnpaLabel.Text = "RNPA:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Label3.ForeColor = System.Drawing.Color.White
        Label3.Location = New System.Drawing.Point(81, 8)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(360, 19)
        Label3.TabIndex = 29
        Label3.Text = "Etiquetas a confeccionar con los datos Ingresados"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(3, 3)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(285, 16)
        Label4.TabIndex = 42
        Label4.Text = "Datos Para Etiquetas Indumentaria y Calzados"
        '
        'CoderopaLabel
        '
        CoderopaLabel.AutoSize = True
        CoderopaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CoderopaLabel.Location = New System.Drawing.Point(19, 33)
        CoderopaLabel.Name = "CoderopaLabel"
        CoderopaLabel.Size = New System.Drawing.Size(35, 14)
        CoderopaLabel.TabIndex = 42
        CoderopaLabel.Text = "Code"
        '
        'ColorropaLabel
        '
        ColorropaLabel.AutoSize = True
        ColorropaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ColorropaLabel.Location = New System.Drawing.Point(178, 33)
        ColorropaLabel.Name = "ColorropaLabel"
        ColorropaLabel.Size = New System.Drawing.Size(34, 14)
        ColorropaLabel.TabIndex = 43
        ColorropaLabel.Text = "Color"
        '
        'SizeropaLabel
        '
        SizeropaLabel.AutoSize = True
        SizeropaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        SizeropaLabel.Location = New System.Drawing.Point(338, 33)
        SizeropaLabel.Name = "SizeropaLabel"
        SizeropaLabel.Size = New System.Drawing.Size(28, 14)
        SizeropaLabel.TabIndex = 44
        SizeropaLabel.Text = "Size"
        '
        'MarcaropaLabel
        '
        MarcaropaLabel.AutoSize = True
        MarcaropaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MarcaropaLabel.Location = New System.Drawing.Point(13, 68)
        MarcaropaLabel.Name = "MarcaropaLabel"
        MarcaropaLabel.Size = New System.Drawing.Size(38, 14)
        MarcaropaLabel.TabIndex = 45
        MarcaropaLabel.Text = "Marca"
        '
        'ModeloropaLabel
        '
        ModeloropaLabel.AutoSize = True
        ModeloropaLabel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ModeloropaLabel.Location = New System.Drawing.Point(166, 68)
        ModeloropaLabel.Name = "ModeloropaLabel"
        ModeloropaLabel.Size = New System.Drawing.Size(46, 14)
        ModeloropaLabel.TabIndex = 46
        ModeloropaLabel.Text = "Modelo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Enabled = False
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of 0"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Enabled = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Cod_barrasTextEdit
        '
        Me.Cod_barrasTextEdit.Location = New System.Drawing.Point(6, 30)
        Me.Cod_barrasTextEdit.Name = "Cod_barrasTextEdit"
        Me.Cod_barrasTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Cod_barrasTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Cod_barrasTextEdit.Size = New System.Drawing.Size(265, 26)
        Me.Cod_barrasTextEdit.TabIndex = 0
        '
        'DescripcionTextEdit
        '
        Me.DescripcionTextEdit.Location = New System.Drawing.Point(323, 134)
        Me.DescripcionTextEdit.Name = "DescripcionTextEdit"
        Me.DescripcionTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescripcionTextEdit.Properties.Appearance.Options.UseFont = True
        Me.DescripcionTextEdit.Size = New System.Drawing.Size(44, 20)
        Me.DescripcionTextEdit.TabIndex = 8
        Me.DescripcionTextEdit.Visible = False
        '
        'Ruta_imagenTextEdit
        '
        Me.Ruta_imagenTextEdit.Location = New System.Drawing.Point(19, 25)
        Me.Ruta_imagenTextEdit.Name = "Ruta_imagenTextEdit"
        Me.Ruta_imagenTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruta_imagenTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Ruta_imagenTextEdit.Size = New System.Drawing.Size(407, 22)
        Me.Ruta_imagenTextEdit.TabIndex = 18
        '
        'Ruta_cobarrasTextEdit
        '
        Me.Ruta_cobarrasTextEdit.Location = New System.Drawing.Point(21, 134)
        Me.Ruta_cobarrasTextEdit.Name = "Ruta_cobarrasTextEdit"
        Me.Ruta_cobarrasTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ruta_cobarrasTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Ruta_cobarrasTextEdit.Size = New System.Drawing.Size(296, 20)
        Me.Ruta_cobarrasTextEdit.TabIndex = 20
        Me.Ruta_cobarrasTextEdit.Visible = False
        '
        'lblNombre
        '
        Me.lblNombre.AutoSize = True
        Me.lblNombre.Location = New System.Drawing.Point(65, 40)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(0, 13)
        Me.lblNombre.TabIndex = 21
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Location = New System.Drawing.Point(303, 42)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(85, 26)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Agregar"
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDescripcion.Location = New System.Drawing.Point(277, 30)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Size = New System.Drawing.Size(454, 27)
        Me.txtDescripcion.TabIndex = 1
        '
        'btnImagen
        '
        Me.btnImagen.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImagen.Appearance.Options.UseFont = True
        Me.btnImagen.Location = New System.Drawing.Point(433, 24)
        Me.btnImagen.Name = "btnImagen"
        Me.btnImagen.Size = New System.Drawing.Size(46, 23)
        Me.btnImagen.TabIndex = 26
        Me.btnImagen.Text = "Buscar"
        '
        'OpenF
        '
        Me.OpenF.FileName = "OpenFileDialog1"
        '
        'txtCantidad
        '
        Me.txtCantidad.EditValue = "1"
        Me.txtCantidad.Location = New System.Drawing.Point(209, 42)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Size = New System.Drawing.Size(88, 26)
        Me.txtCantidad.TabIndex = 4
        '
        'Texto_especialTextEdit
        '
        Me.Texto_especialTextEdit.Location = New System.Drawing.Point(20, 53)
        Me.Texto_especialTextEdit.Name = "Texto_especialTextEdit"
        Me.Texto_especialTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Texto_especialTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Texto_especialTextEdit.Size = New System.Drawing.Size(350, 20)
        Me.Texto_especialTextEdit.TabIndex = 16
        Me.Texto_especialTextEdit.Visible = False
        '
        'PrecioPesoTextEdit
        '
        Me.PrecioPesoTextEdit.EditValue = "0"
        Me.PrecioPesoTextEdit.Location = New System.Drawing.Point(138, 80)
        Me.PrecioPesoTextEdit.Name = "PrecioPesoTextEdit"
        Me.PrecioPesoTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrecioPesoTextEdit.Properties.Appearance.Options.UseFont = True
        Me.PrecioPesoTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.PrecioPesoTextEdit.TabIndex = 8
        '
        'UnidadMedidaComboBox
        '
        Me.UnidadMedidaComboBox.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnidadMedidaComboBox.FormattingEnabled = True
        Me.UnidadMedidaComboBox.Items.AddRange(New Object() {"KG", "g", "mg", "L", "mL", "cc", "m", "mm", ""})
        Me.UnidadMedidaComboBox.Location = New System.Drawing.Point(138, 52)
        Me.UnidadMedidaComboBox.Name = "UnidadMedidaComboBox"
        Me.UnidadMedidaComboBox.Size = New System.Drawing.Size(156, 22)
        Me.UnidadMedidaComboBox.TabIndex = 7
        '
        'ValorTextEdit
        '
        Me.ValorTextEdit.EditValue = "0"
        Me.ValorTextEdit.Location = New System.Drawing.Point(138, 26)
        Me.ValorTextEdit.Name = "ValorTextEdit"
        Me.ValorTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValorTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ValorTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.ValorTextEdit.TabIndex = 6
        '
        'FechaElaboracionDateTimePicker
        '
        Me.FechaElaboracionDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaElaboracionDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaElaboracionDateTimePicker.Location = New System.Drawing.Point(138, 132)
        Me.FechaElaboracionDateTimePicker.Name = "FechaElaboracionDateTimePicker"
        Me.FechaElaboracionDateTimePicker.Size = New System.Drawing.Size(156, 22)
        Me.FechaElaboracionDateTimePicker.TabIndex = 10
        '
        'LoteTextEdit
        '
        Me.LoteTextEdit.EditValue = "0"
        Me.LoteTextEdit.Location = New System.Drawing.Point(138, 106)
        Me.LoteTextEdit.Name = "LoteTextEdit"
        Me.LoteTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoteTextEdit.Properties.Appearance.Options.UseFont = True
        Me.LoteTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.LoteTextEdit.TabIndex = 9
        '
        'FechaVencimientoDateTimePicker
        '
        Me.FechaVencimientoDateTimePicker.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FechaVencimientoDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.FechaVencimientoDateTimePicker.Location = New System.Drawing.Point(138, 160)
        Me.FechaVencimientoDateTimePicker.Name = "FechaVencimientoDateTimePicker"
        Me.FechaVencimientoDateTimePicker.Size = New System.Drawing.Size(156, 22)
        Me.FechaVencimientoDateTimePicker.TabIndex = 11
        '
        'panelPeso
        '
        Me.panelPeso.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.panelPeso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelPeso.Controls.Add(RnpaLabel)
        Me.panelPeso.Controls.Add(Me.RnpaTextEdit)
        Me.panelPeso.Controls.Add(RneLabel)
        Me.panelPeso.Controls.Add(Me.RneTextEdit)
        Me.panelPeso.Controls.Add(Codigo_internoLabel)
        Me.panelPeso.Controls.Add(Me.Codigo_internoTextEdit)
        Me.panelPeso.Controls.Add(DireccionLabel)
        Me.panelPeso.Controls.Add(Me.DireccionTextEdit)
        Me.panelPeso.Controls.Add(NomEmpresaLabel)
        Me.panelPeso.Controls.Add(Me.NomEmpresaTextEdit)
        Me.panelPeso.Controls.Add(Me.ValorTextEdit)
        Me.panelPeso.Controls.Add(Label2)
        Me.panelPeso.Controls.Add(FechaVencimientoLabel)
        Me.panelPeso.Controls.Add(ValorLabel)
        Me.panelPeso.Controls.Add(Me.FechaVencimientoDateTimePicker)
        Me.panelPeso.Controls.Add(UnidadMedidaLabel)
        Me.panelPeso.Controls.Add(FechaElaboracionLabel)
        Me.panelPeso.Controls.Add(Me.LoteTextEdit)
        Me.panelPeso.Controls.Add(Me.FechaElaboracionDateTimePicker)
        Me.panelPeso.Controls.Add(LoteLabel)
        Me.panelPeso.Controls.Add(Me.UnidadMedidaComboBox)
        Me.panelPeso.Controls.Add(Me.PrecioPesoTextEdit)
        Me.panelPeso.Controls.Add(PrecioPesoLabel)
        Me.panelPeso.Location = New System.Drawing.Point(12, 185)
        Me.panelPeso.Name = "panelPeso"
        Me.panelPeso.Size = New System.Drawing.Size(316, 335)
        Me.panelPeso.TabIndex = 38
        '
        'RnpaTextEdit
        '
        Me.RnpaTextEdit.EditValue = "0"
        Me.RnpaTextEdit.Location = New System.Drawing.Point(138, 291)
        Me.RnpaTextEdit.Name = "RnpaTextEdit"
        Me.RnpaTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.RnpaTextEdit.TabIndex = 16
        '
        'RneTextEdit
        '
        Me.RneTextEdit.EditValue = "0"
        Me.RneTextEdit.Location = New System.Drawing.Point(138, 265)
        Me.RneTextEdit.Name = "RneTextEdit"
        Me.RneTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RneTextEdit.Properties.Appearance.Options.UseFont = True
        Me.RneTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.RneTextEdit.TabIndex = 15
        '
        'Codigo_internoTextEdit
        '
        Me.Codigo_internoTextEdit.EditValue = "0"
        Me.Codigo_internoTextEdit.Location = New System.Drawing.Point(138, 240)
        Me.Codigo_internoTextEdit.Name = "Codigo_internoTextEdit"
        Me.Codigo_internoTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Codigo_internoTextEdit.Properties.Appearance.Options.UseFont = True
        Me.Codigo_internoTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.Codigo_internoTextEdit.TabIndex = 14
        '
        'DireccionTextEdit
        '
        Me.DireccionTextEdit.EditValue = ""
        Me.DireccionTextEdit.Location = New System.Drawing.Point(138, 214)
        Me.DireccionTextEdit.Name = "DireccionTextEdit"
        Me.DireccionTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DireccionTextEdit.Properties.Appearance.Options.UseFont = True
        Me.DireccionTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.DireccionTextEdit.TabIndex = 13
        '
        'NomEmpresaTextEdit
        '
        Me.NomEmpresaTextEdit.EditValue = ""
        Me.NomEmpresaTextEdit.Location = New System.Drawing.Point(138, 188)
        Me.NomEmpresaTextEdit.Name = "NomEmpresaTextEdit"
        Me.NomEmpresaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomEmpresaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.NomEmpresaTextEdit.Size = New System.Drawing.Size(156, 20)
        Me.NomEmpresaTextEdit.TabIndex = 12
        '
        'panelImagen
        '
        Me.panelImagen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelImagen.Controls.Add(Ruta_imagenLabel)
        Me.panelImagen.Controls.Add(Me.Ruta_imagenTextEdit)
        Me.panelImagen.Controls.Add(Me.Texto_especialTextEdit)
        Me.panelImagen.Controls.Add(Me.btnImagen)
        Me.panelImagen.Location = New System.Drawing.Point(347, 185)
        Me.panelImagen.Name = "panelImagen"
        Me.panelImagen.Size = New System.Drawing.Size(505, 101)
        Me.panelImagen.TabIndex = 39
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.Controls.Add(Me.Panel5)
        Me.Panel3.Controls.Add(Me.SimpleButton1)
        Me.Panel3.Controls.Add(Me.txtCantidad)
        Me.Panel3.Controls.Add(Label1)
        Me.Panel3.Location = New System.Drawing.Point(344, 452)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(518, 82)
        Me.Panel3.TabIndex = 40
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DimGray
        Me.Panel5.Controls.Add(Label3)
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(512, 33)
        Me.Panel5.TabIndex = 28
        '
        'panelSimple
        '
        Me.panelSimple.BackColor = System.Drawing.Color.Silver
        Me.panelSimple.Controls.Add(Me.PrecioSpinEdit)
        Me.panelSimple.Controls.Add(Me.Cod_barrasTextEdit)
        Me.panelSimple.Controls.Add(Cod_barrasLabel)
        Me.panelSimple.Controls.Add(Me.txtDescripcion)
        Me.panelSimple.Controls.Add(DescripcionLabel)
        Me.panelSimple.Controls.Add(PrecioLabel)
        Me.panelSimple.Location = New System.Drawing.Point(12, 87)
        Me.panelSimple.Name = "panelSimple"
        Me.panelSimple.Size = New System.Drawing.Size(840, 86)
        Me.panelSimple.TabIndex = 41
        '
        'PrecioSpinEdit
        '
        Me.PrecioSpinEdit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.PrecioSpinEdit.Location = New System.Drawing.Point(735, 30)
        Me.PrecioSpinEdit.Name = "PrecioSpinEdit"
        Me.PrecioSpinEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrecioSpinEdit.Properties.Appearance.Options.UseFont = True
        Me.PrecioSpinEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PrecioSpinEdit.Size = New System.Drawing.Size(80, 26)
        Me.PrecioSpinEdit.TabIndex = 9
        '
        'ProductoslistaBindingSource
        '
        Me.ProductoslistaBindingSource.DataMember = "productoslista"
        Me.ProductoslistaBindingSource.DataSource = Me.ProductosDataSet
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductoslistaTableAdapter
        '
        Me.ProductoslistaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.listasparaimpTableAdapter = Nothing
        Me.TableAdapterManager.listasTableAdapter = Nothing
        Me.TableAdapterManager.plantillasTableAdapter = Nothing
        Me.TableAdapterManager.productoslistaTableAdapter = Me.ProductoslistaTableAdapter
        Me.TableAdapterManager.productosTableAdapter = Me.ProductosTableAdapter
        Me.TableAdapterManager.RubrosTableAdapter = Nothing
        Me.TableAdapterManager.SubrubrosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ProductosTableAdapter
        '
        Me.ProductosTableAdapter.ClearBeforeFill = True
        '
        'ProductosBindingSource
        '
        Me.ProductosBindingSource.DataMember = "productos"
        Me.ProductosBindingSource.DataSource = Me.ProductosDataSet
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(209, 19)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Seleccione Tipo de Producto"
        '
        'comboTipoArticulo
        '
        Me.comboTipoArticulo.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboTipoArticulo.FormattingEnabled = True
        Me.comboTipoArticulo.Items.AddRange(New Object() {"Simples", "Medibles - Fraccionados", "Indumentaria - Calzado"})
        Me.comboTipoArticulo.Location = New System.Drawing.Point(12, 40)
        Me.comboTipoArticulo.Name = "comboTipoArticulo"
        Me.comboTipoArticulo.Size = New System.Drawing.Size(246, 24)
        Me.comboTipoArticulo.TabIndex = 44
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Enabled = False
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Enabled = False
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Enabled = False
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Enabled = False
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Enabled = False
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'ProductoslistaBindingNavigatorSaveItem
        '
        Me.ProductoslistaBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ProductoslistaBindingNavigatorSaveItem.Image = CType(resources.GetObject("ProductoslistaBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ProductoslistaBindingNavigatorSaveItem.Name = "ProductoslistaBindingNavigatorSaveItem"
        Me.ProductoslistaBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.ProductoslistaBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CoderopaTextEdit
        '
        Me.CoderopaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductoslistaBindingSource, "coderopa", True))
        Me.CoderopaTextEdit.Location = New System.Drawing.Point(60, 30)
        Me.CoderopaTextEdit.Name = "CoderopaTextEdit"
        Me.CoderopaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoderopaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.CoderopaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.CoderopaTextEdit.TabIndex = 43
        '
        'ColorropaTextEdit
        '
        Me.ColorropaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductoslistaBindingSource, "colorropa", True))
        Me.ColorropaTextEdit.Location = New System.Drawing.Point(218, 30)
        Me.ColorropaTextEdit.Name = "ColorropaTextEdit"
        Me.ColorropaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColorropaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ColorropaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.ColorropaTextEdit.TabIndex = 44
        '
        'SizeropaTextEdit
        '
        Me.SizeropaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductoslistaBindingSource, "sizeropa", True))
        Me.SizeropaTextEdit.Location = New System.Drawing.Point(372, 30)
        Me.SizeropaTextEdit.Name = "SizeropaTextEdit"
        Me.SizeropaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SizeropaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.SizeropaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.SizeropaTextEdit.TabIndex = 45
        '
        'MarcaropaTextEdit
        '
        Me.MarcaropaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductoslistaBindingSource, "marcaropa", True))
        Me.MarcaropaTextEdit.Location = New System.Drawing.Point(60, 65)
        Me.MarcaropaTextEdit.Name = "MarcaropaTextEdit"
        Me.MarcaropaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MarcaropaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.MarcaropaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.MarcaropaTextEdit.TabIndex = 46
        '
        'ModeloropaTextEdit
        '
        Me.ModeloropaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ProductoslistaBindingSource, "modeloropa", True))
        Me.ModeloropaTextEdit.Location = New System.Drawing.Point(218, 65)
        Me.ModeloropaTextEdit.Name = "ModeloropaTextEdit"
        Me.ModeloropaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModeloropaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ModeloropaTextEdit.Size = New System.Drawing.Size(100, 20)
        Me.ModeloropaTextEdit.TabIndex = 47
        '
        'panelRopa
        '
        Me.panelRopa.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.panelRopa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelRopa.Controls.Add(ModeloropaLabel)
        Me.panelRopa.Controls.Add(Me.ModeloropaTextEdit)
        Me.panelRopa.Controls.Add(MarcaropaLabel)
        Me.panelRopa.Controls.Add(Me.MarcaropaTextEdit)
        Me.panelRopa.Controls.Add(SizeropaLabel)
        Me.panelRopa.Controls.Add(Me.SizeropaTextEdit)
        Me.panelRopa.Controls.Add(ColorropaLabel)
        Me.panelRopa.Controls.Add(Me.ColorropaTextEdit)
        Me.panelRopa.Controls.Add(CoderopaLabel)
        Me.panelRopa.Controls.Add(Me.CoderopaTextEdit)
        Me.panelRopa.Controls.Add(Label4)
        Me.panelRopa.Location = New System.Drawing.Point(870, 87)
        Me.panelRopa.Name = "panelRopa"
        Me.panelRopa.Size = New System.Drawing.Size(508, 121)
        Me.panelRopa.TabIndex = 42
        '
        'frmAgregarItemList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1370, 674)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.comboTipoArticulo)
        Me.Controls.Add(Me.panelRopa)
        Me.Controls.Add(Me.panelSimple)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.panelImagen)
        Me.Controls.Add(Me.panelPeso)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.DescripcionTextEdit)
        Me.Controls.Add(Me.Ruta_cobarrasTextEdit)
        Me.Location = New System.Drawing.Point(20, 20)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAgregarItemList"
        Me.Text = "Agregar Artículos"
        CType(Me.Cod_barrasTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescripcionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_imagenTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ruta_cobarrasTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Texto_especialTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrecioPesoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ValorTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LoteTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelPeso.ResumeLayout(False)
        Me.panelPeso.PerformLayout()
        CType(Me.RnpaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RneTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codigo_internoTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DireccionTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NomEmpresaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelImagen.ResumeLayout(False)
        Me.panelImagen.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.panelSimple.ResumeLayout(False)
        Me.panelSimple.PerformLayout()
        CType(Me.PrecioSpinEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoderopaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SizeropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MarcaropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModeloropaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelRopa.ResumeLayout(False)
        Me.panelRopa.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents ProductoslistaBindingNavigatorSaveItem As ToolStripButton
    Friend WithEvents Cod_barrasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescripcionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ruta_imagenTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Ruta_cobarrasTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblNombre As Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtDescripcion As TextBox
    Friend WithEvents btnImagen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenF As OpenFileDialog
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Texto_especialTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PrecioPesoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents UnidadMedidaComboBox As ComboBox
    Friend WithEvents ValorTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaElaboracionDateTimePicker As DateTimePicker
    Friend WithEvents LoteTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FechaVencimientoDateTimePicker As DateTimePicker
    Friend WithEvents panelPeso As Panel
    Friend WithEvents panelImagen As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents NomEmpresaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DireccionTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Codigo_internoTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RnpaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RneTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents panelSimple As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ProductoslistaBindingSource As BindingSource
    Friend WithEvents ProductoslistaTableAdapter As productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents TableAdapterManager As productosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProductosTableAdapter As productosDataSetTableAdapters.productosTableAdapter
    Friend WithEvents ProductosBindingSource As BindingSource
    Friend WithEvents Label5 As Label
    Friend WithEvents comboTipoArticulo As ComboBox
    Friend WithEvents PrecioSpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CoderopaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ColorropaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SizeropaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents MarcaropaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModeloropaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents panelRopa As Panel
End Class
