<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCrearLaLista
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
        Dim NombreListaLabel As System.Windows.Forms.Label
        Dim TextoGlobalLabel As System.Windows.Forms.Label
        Dim ImagenGlobalLabel As System.Windows.Forms.Label
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.ListasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListasTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.listasTableAdapter()
        Me.TableAdapterManager = New Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager()
        Me.NombreListaTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.EsOfertaCheckBox = New System.Windows.Forms.CheckBox()
        Me.ConImagenCheckBox = New System.Windows.Forms.CheckBox()
        Me.ConTextoCheckBox = New System.Windows.Forms.CheckBox()
        Me.TextoGlobalTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ImagenGlobalTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.ConPromoCheckBox = New System.Windows.Forms.CheckBox()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        NombreListaLabel = New System.Windows.Forms.Label()
        TextoGlobalLabel = New System.Windows.Forms.Label()
        ImagenGlobalLabel = New System.Windows.Forms.Label()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NombreListaTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextoGlobalTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagenGlobalTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NombreListaLabel
        '
        NombreListaLabel.AutoSize = True
        NombreListaLabel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        NombreListaLabel.Location = New System.Drawing.Point(49, 37)
        NombreListaLabel.Name = "NombreListaLabel"
        NombreListaLabel.Size = New System.Drawing.Size(109, 19)
        NombreListaLabel.TabIndex = 3
        NombreListaLabel.Text = "Nombre Lista:"
        '
        'TextoGlobalLabel
        '
        TextoGlobalLabel.AutoSize = True
        TextoGlobalLabel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        TextoGlobalLabel.Location = New System.Drawing.Point(57, 204)
        TextoGlobalLabel.Name = "TextoGlobalLabel"
        TextoGlobalLabel.Size = New System.Drawing.Size(105, 19)
        TextoGlobalLabel.TabIndex = 13
        TextoGlobalLabel.Text = "Texto Global:"
        TextoGlobalLabel.Visible = False
        '
        'ImagenGlobalLabel
        '
        ImagenGlobalLabel.AutoSize = True
        ImagenGlobalLabel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        ImagenGlobalLabel.Location = New System.Drawing.Point(27, 255)
        ImagenGlobalLabel.Name = "ImagenGlobalLabel"
        ImagenGlobalLabel.Size = New System.Drawing.Size(119, 19)
        ImagenGlobalLabel.TabIndex = 17
        ImagenGlobalLabel.Text = "Imagen Global:"
        ImagenGlobalLabel.Visible = False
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
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.listasparaimpTableAdapter = Nothing
        Me.TableAdapterManager.listasTableAdapter = Me.ListasTableAdapter
        Me.TableAdapterManager.marcasTableAdapter = Nothing
        Me.TableAdapterManager.plantillaspimprimirTableAdapter = Nothing
        Me.TableAdapterManager.plantillasTableAdapter = Nothing
        Me.TableAdapterManager.productoslistaTableAdapter = Nothing
        Me.TableAdapterManager.productosTableAdapter = Nothing
        Me.TableAdapterManager.RubrosTableAdapter = Nothing
        Me.TableAdapterManager.SubrubrosTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'NombreListaTextEdit
        '
        Me.NombreListaTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ListasBindingSource, "NombreLista", True))
        Me.NombreListaTextEdit.Location = New System.Drawing.Point(164, 34)
        Me.NombreListaTextEdit.Name = "NombreListaTextEdit"
        Me.NombreListaTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.NombreListaTextEdit.Properties.Appearance.Options.UseFont = True
        Me.NombreListaTextEdit.Properties.Mask.EditMask = "n"
        Me.NombreListaTextEdit.Size = New System.Drawing.Size(354, 26)
        Me.NombreListaTextEdit.TabIndex = 4
        '
        'EsOfertaCheckBox
        '
        Me.EsOfertaCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ListasBindingSource, "EsOferta", True))
        Me.EsOfertaCheckBox.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.EsOfertaCheckBox.Location = New System.Drawing.Point(168, 135)
        Me.EsOfertaCheckBox.Name = "EsOfertaCheckBox"
        Me.EsOfertaCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.EsOfertaCheckBox.TabIndex = 6
        Me.EsOfertaCheckBox.Text = "Es Oferta"
        Me.EsOfertaCheckBox.UseVisualStyleBackColor = True
        Me.EsOfertaCheckBox.Visible = False
        '
        'ConImagenCheckBox
        '
        Me.ConImagenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ListasBindingSource, "ConImagen", True))
        Me.ConImagenCheckBox.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ConImagenCheckBox.Location = New System.Drawing.Point(343, 133)
        Me.ConImagenCheckBox.Name = "ConImagenCheckBox"
        Me.ConImagenCheckBox.Size = New System.Drawing.Size(117, 24)
        Me.ConImagenCheckBox.TabIndex = 10
        Me.ConImagenCheckBox.Text = "Con Imágen"
        Me.ConImagenCheckBox.UseVisualStyleBackColor = True
        Me.ConImagenCheckBox.Visible = False
        '
        'ConTextoCheckBox
        '
        Me.ConTextoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ListasBindingSource, "ConTexto", True))
        Me.ConTextoCheckBox.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ConTextoCheckBox.Location = New System.Drawing.Point(168, 165)
        Me.ConTextoCheckBox.Name = "ConTextoCheckBox"
        Me.ConTextoCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.ConTextoCheckBox.TabIndex = 12
        Me.ConTextoCheckBox.Text = "Con Texto"
        Me.ConTextoCheckBox.UseVisualStyleBackColor = True
        Me.ConTextoCheckBox.Visible = False
        '
        'TextoGlobalTextEdit
        '
        Me.TextoGlobalTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ListasBindingSource, "TextoGlobal", True))
        Me.TextoGlobalTextEdit.Location = New System.Drawing.Point(168, 201)
        Me.TextoGlobalTextEdit.Name = "TextoGlobalTextEdit"
        Me.TextoGlobalTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextoGlobalTextEdit.Properties.Appearance.Options.UseFont = True
        Me.TextoGlobalTextEdit.Size = New System.Drawing.Size(354, 26)
        Me.TextoGlobalTextEdit.TabIndex = 14
        Me.TextoGlobalTextEdit.Visible = False
        '
        'ImagenGlobalTextEdit
        '
        Me.ImagenGlobalTextEdit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.ListasBindingSource, "ImagenGlobal", True))
        Me.ImagenGlobalTextEdit.Location = New System.Drawing.Point(168, 252)
        Me.ImagenGlobalTextEdit.Name = "ImagenGlobalTextEdit"
        Me.ImagenGlobalTextEdit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ImagenGlobalTextEdit.Properties.Appearance.Options.UseFont = True
        Me.ImagenGlobalTextEdit.Size = New System.Drawing.Size(354, 26)
        Me.ImagenGlobalTextEdit.TabIndex = 18
        Me.ImagenGlobalTextEdit.Visible = False
        '
        'ConPromoCheckBox
        '
        Me.ConPromoCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ListasBindingSource, "ConPromo", True))
        Me.ConPromoCheckBox.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.ConPromoCheckBox.Location = New System.Drawing.Point(343, 165)
        Me.ConPromoCheckBox.Name = "ConPromoCheckBox"
        Me.ConPromoCheckBox.Size = New System.Drawing.Size(128, 24)
        Me.ConPromoCheckBox.TabIndex = 19
        Me.ConPromoCheckBox.Text = "Con Promoción"
        Me.ConPromoCheckBox.UseVisualStyleBackColor = True
        Me.ConPromoCheckBox.Visible = False
        '
        'btnAgregar
        '
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Location = New System.Drawing.Point(524, 30)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(95, 33)
        Me.btnAgregar.TabIndex = 31
        Me.btnAgregar.Text = "Agregar"
        '
        'frmCrearLaLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 94)
        Me.Controls.Add(Me.btnAgregar)
        Me.Controls.Add(Me.ConPromoCheckBox)
        Me.Controls.Add(NombreListaLabel)
        Me.Controls.Add(Me.NombreListaTextEdit)
        Me.Controls.Add(Me.EsOfertaCheckBox)
        Me.Controls.Add(Me.ConImagenCheckBox)
        Me.Controls.Add(Me.ConTextoCheckBox)
        Me.Controls.Add(TextoGlobalLabel)
        Me.Controls.Add(Me.TextoGlobalTextEdit)
        Me.Controls.Add(ImagenGlobalLabel)
        Me.Controls.Add(Me.ImagenGlobalTextEdit)
        Me.Name = "frmCrearLaLista"
        Me.Text = "frmCrearLaLista"
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NombreListaTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextoGlobalTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagenGlobalTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProductosDataSet As productosDataSet
    Friend WithEvents ListasBindingSource As BindingSource
    Friend WithEvents ListasTableAdapter As productosDataSetTableAdapters.listasTableAdapter
    Friend WithEvents TableAdapterManager As productosDataSetTableAdapters.TableAdapterManager
    Friend WithEvents NombreListaTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EsOfertaCheckBox As CheckBox
    Friend WithEvents ConImagenCheckBox As CheckBox
    Friend WithEvents ConTextoCheckBox As CheckBox
    Friend WithEvents TextoGlobalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ImagenGlobalTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ConPromoCheckBox As CheckBox
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
End Class
