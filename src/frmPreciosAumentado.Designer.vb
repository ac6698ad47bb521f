<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPreciosAumentado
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtgvPreciosAumentado = New System.Windows.Forms.DataGridView()
        Me.cmdGuardarActualizado = New System.Windows.Forms.Button()
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.ProductoslistaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        Me.TableAdapterManager = New Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager()
        Me.ProductoslistaGridControl = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(WaitForm1), True, True)
        Me.ListasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListasTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.listasTableAdapter()
        CType(Me.dtgvPreciosAumentado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductoslistaGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(407, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'dtgvPreciosAumentado
        '
        Me.dtgvPreciosAumentado.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgvPreciosAumentado.Location = New System.Drawing.Point(12, 45)
        Me.dtgvPreciosAumentado.Name = "dtgvPreciosAumentado"
        Me.dtgvPreciosAumentado.Size = New System.Drawing.Size(873, 265)
        Me.dtgvPreciosAumentado.TabIndex = 1
        '
        'cmdGuardarActualizado
        '
        Me.cmdGuardarActualizado.Location = New System.Drawing.Point(737, 316)
        Me.cmdGuardarActualizado.Name = "cmdGuardarActualizado"
        Me.cmdGuardarActualizado.Size = New System.Drawing.Size(148, 23)
        Me.cmdGuardarActualizado.TabIndex = 2
        Me.cmdGuardarActualizado.Text = "Guardar e Imprimir"
        Me.cmdGuardarActualizado.UseVisualStyleBackColor = True
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.listasparaimpTableAdapter = Nothing
        Me.TableAdapterManager.listasTableAdapter = Nothing
        Me.TableAdapterManager.plantillasTableAdapter = Nothing
        Me.TableAdapterManager.productoslistaTableAdapter = Me.ProductoslistaTableAdapter
        Me.TableAdapterManager.productosTableAdapter = Nothing
        Me.TableAdapterManager.RubrosTableAdapter = Nothing
        Me.TableAdapterManager.SubrubrosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ProductoslistaGridControl
        '
        Me.ProductoslistaGridControl.DataSource = Me.ProductoslistaBindingSource
        Me.ProductoslistaGridControl.Location = New System.Drawing.Point(396, 330)
        Me.ProductoslistaGridControl.MainView = Me.GridView1
        Me.ProductoslistaGridControl.Name = "ProductoslistaGridControl"
        Me.ProductoslistaGridControl.Size = New System.Drawing.Size(300, 220)
        Me.ProductoslistaGridControl.TabIndex = 4
        Me.ProductoslistaGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.ProductoslistaGridControl
        Me.GridView1.Name = "GridView1"
        '
        'SplashScreenManager1
        '
        Me.SplashScreenManager1.ClosingDelay = 500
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
        'frmPreciosAumentado
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(928, 570)
        Me.Controls.Add(Me.ProductoslistaGridControl)
        Me.Controls.Add(Me.cmdGuardarActualizado)
        Me.Controls.Add(Me.dtgvPreciosAumentado)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmPreciosAumentado"
        Me.Text = "frmPreciosAumentado"
        CType(Me.dtgvPreciosAumentado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductoslistaGridControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents dtgvPreciosAumentado As DataGridView
    Friend WithEvents cmdGuardarActualizado As Button
    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ProductoslistaBindingSource As BindingSource
    Friend WithEvents ProductoslistaTableAdapter As productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents TableAdapterManager As productosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ProductoslistaGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents ListasBindingSource As BindingSource
    Friend WithEvents ListasTableAdapter As productosDataSetTableAdapters.listasTableAdapter
End Class
