<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmImportarDatos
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
        Me.ProductosTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        Me.lblArchivo = New System.Windows.Forms.Label()
        Me.btnImportar = New DevExpress.XtraEditors.SimpleButton()
        Me.OpenF = New System.Windows.Forms.OpenFileDialog()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductosTableAdapter
        '
        Me.ProductosTableAdapter.ClearBeforeFill = True
        '
        'lblArchivo
        '
        Me.lblArchivo.Location = New System.Drawing.Point(12, 15)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(400, 40)
        Me.lblArchivo.TabIndex = 0
        Me.lblArchivo.Text = "Archivo CSV: la primera fila nombra las columnas de productos (codigo_de_barras, descripcion, precio, ...)."
        '
        'btnImportar
        '
        Me.btnImportar.Location = New System.Drawing.Point(12, 62)
        Me.btnImportar.Name = "btnImportar"
        Me.btnImportar.Size = New System.Drawing.Size(400, 30)
        Me.btnImportar.TabIndex = 1
        Me.btnImportar.Text = "Seleccionar archivo e importar"
        '
        'OpenF
        '
        Me.OpenF.Filter = "Archivos CSV (*.csv)|*.csv"
        '
        'frmImportarDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 104)
        Me.Controls.Add(Me.btnImportar)
        Me.Controls.Add(Me.lblArchivo)
        Me.Name = "frmImportarDatos"
        Me.Text = "Importar Artículos"
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ProductosTableAdapter As productosDataSetTableAdapters.productosTableAdapter
    Friend WithEvents lblArchivo As Label
    Friend WithEvents btnImportar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OpenF As OpenFileDialog
End Class
