<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVistaPrevia2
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.checkDecimal = New DevExpress.XtraEditors.CheckEdit()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.PrintPreviewBarItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.DocumentViewerRibbonController1 = New DevExpress.XtraPrinting.Preview.DocumentViewerRibbonController(Me.components)
        Me.DocumentViewer1 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.ProgressBarEditItem1 = New DevExpress.XtraPrinting.Preview.ProgressBarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.PrintPreviewBarItem49 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.ZoomTrackBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem29 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem30 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem31 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem32 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem33 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem34 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem35 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem36 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem37 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem38 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem39 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem40 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem41 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem42 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem43 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem44 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem45 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem46 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.RibbonPage1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage()
        Me.PrintPreviewRibbonPageGroup2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup3 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup5 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.comboPlantilla = New System.Windows.Forms.ComboBox()
        Me.PlantillasBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProductosDataSet = New Mis_Etiquetas.productosDataSet()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.comboLista = New System.Windows.Forms.ComboBox()
        Me.ListasBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtBusquedaLista = New System.Windows.Forms.TextBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.PlantillasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListasTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.listasTableAdapter()
        Me.PlantillasTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.plantillasTableAdapter()
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.XpServerModeView1 = New DevExpress.Xpo.XPServerModeView(Me.components)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.checkDecimal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentViewerRibbonController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillasBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XpServerModeView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.checkDecimal)
        Me.PanelControl1.Controls.Add(Me.SimpleButton2)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.comboPlantilla)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Controls.Add(Me.comboLista)
        Me.PanelControl1.Controls.Add(Me.DocumentViewer1)
        Me.PanelControl1.Controls.Add(Me.RibbonStatusBar1)
        Me.PanelControl1.Controls.Add(Me.RibbonControl1)
        Me.PanelControl1.Controls.Add(Me.txtBusquedaLista)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1326, 531)
        Me.PanelControl1.TabIndex = 0
        '
        'checkDecimal
        '
        Me.checkDecimal.Location = New System.Drawing.Point(483, 117)
        Me.checkDecimal.MenuManager = Me.RibbonControl1
        Me.checkDecimal.Name = "checkDecimal"
        Me.checkDecimal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.checkDecimal.Properties.Appearance.Options.UseFont = True
        Me.checkDecimal.Properties.Caption = "Precios con Decimales"
        Me.checkDecimal.Size = New System.Drawing.Size(168, 22)
        Me.checkDecimal.TabIndex = 48
        '
        'RibbonControl1
        '
        Me.RibbonControl1.AutoHideEmptyItems = True
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.PrintPreviewBarItem6, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.PrintPreviewBarItem49, Me.BarButtonItem1, Me.PrintPreviewStaticItem2, Me.ZoomTrackBarEditItem1})
        Me.RibbonControl1.Location = New System.Drawing.Point(2, 2)
        Me.RibbonControl1.MaxItemId = 60
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1322, 150)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.TransparentEditorsMode = DevExpress.Utils.DefaultBoolean.[True]
        '
        'PrintPreviewBarItem6
        '
        Me.PrintPreviewBarItem6.Caption = "Imprimir"
        Me.PrintPreviewBarItem6.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem6.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem6.Enabled = False
        Me.PrintPreviewBarItem6.Id = 6
        Me.PrintPreviewBarItem6.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Print
        Me.PrintPreviewBarItem6.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PrintLarge
        Me.PrintPreviewBarItem6.Name = "PrintPreviewBarItem6"
        SuperToolTip1.FixedTooltipWidth = True
        ToolTipTitleItem1.Text = "Imprimir (Ctrl+P)"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Selecciona una impresora, número de copias y otras opciones de impresión antes d" &
    "e imprimir."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        SuperToolTip1.MaxWidth = 210
        Me.PrintPreviewBarItem6.SuperTip = SuperToolTip1
        '
        'DocumentViewerRibbonController1
        '
        Me.DocumentViewerRibbonController1.DocumentViewer = Me.DocumentViewer1
        Me.DocumentViewerRibbonController1.RibbonControl = Me.RibbonControl1
        Me.DocumentViewerRibbonController1.RibbonStatusBar = Me.RibbonStatusBar1
        '
        'DocumentViewer1
        '
        Me.DocumentViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewer1.IsMetric = True
        Me.DocumentViewer1.Location = New System.Drawing.Point(2, 152)
        Me.DocumentViewer1.Name = "DocumentViewer1"
        Me.DocumentViewer1.Size = New System.Drawing.Size(1322, 350)
        Me.DocumentViewer1.TabIndex = 36
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1, True)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ProgressBarEditItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewBarItem49)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem2)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ZoomTrackBarEditItem1)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(2, 502)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1322, 27)
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        Me.PrintPreviewStaticItem1.Id = 49
        Me.PrintPreviewStaticItem1.LeftIndent = 1
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        Me.PrintPreviewStaticItem1.RightIndent = 1
        Me.PrintPreviewStaticItem1.Type = "PageOfPages"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 50
        Me.BarStaticItem1.Name = "BarStaticItem1"
        Me.BarStaticItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'ProgressBarEditItem1
        '
        Me.ProgressBarEditItem1.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.ProgressBarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.ProgressBarEditItem1.EditHeight = 12
        Me.ProgressBarEditItem1.EditWidth = 150
        Me.ProgressBarEditItem1.Id = 51
        Me.ProgressBarEditItem1.Name = "ProgressBarEditItem1"
        Me.ProgressBarEditItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'PrintPreviewBarItem49
        '
        Me.PrintPreviewBarItem49.Caption = "Stop"
        Me.PrintPreviewBarItem49.Command = DevExpress.XtraPrinting.PrintingSystemCommand.StopPageBuilding
        Me.PrintPreviewBarItem49.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem49.Enabled = False
        Me.PrintPreviewBarItem49.Hint = "Stop"
        Me.PrintPreviewBarItem49.Id = 52
        Me.PrintPreviewBarItem49.Name = "PrintPreviewBarItem49"
        Me.PrintPreviewBarItem49.Visibility = DevExpress.XtraBars.BarItemVisibility.OnlyInCustomizing
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Left
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 53
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewStaticItem2.AutoSize = DevExpress.XtraBars.BarStaticItemSize.None
        Me.PrintPreviewStaticItem2.Caption = "100%"
        Me.PrintPreviewStaticItem2.Id = 54
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        Me.PrintPreviewStaticItem2.Type = "ZoomFactorText"
        '
        'ZoomTrackBarEditItem1
        '
        Me.ZoomTrackBarEditItem1.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.ZoomTrackBarEditItem1.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.ZoomTrackBarEditItem1.EditValue = 90
        Me.ZoomTrackBarEditItem1.EditWidth = 140
        Me.ZoomTrackBarEditItem1.Enabled = False
        Me.ZoomTrackBarEditItem1.Id = 55
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        Me.ZoomTrackBarEditItem1.Range = New Integer() {10, 500}
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.Alignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemZoomTrackBar1.AllowFocused = False
        Me.RepositoryItemZoomTrackBar1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Márgenes personalizados..."
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem8.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem8.Enabled = False
        Me.PrintPreviewBarItem8.Id = 8
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        SuperToolTip2.FixedTooltipWidth = True
        ToolTipTitleItem2.Text = "Configurar Página"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Mostrar la ventana de Configuración de Página."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        SuperToolTip2.MaxWidth = 210
        Me.PrintPreviewBarItem8.SuperTip = SuperToolTip2
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem10.Caption = "Escala"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem10.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem10.Enabled = False
        Me.PrintPreviewBarItem10.Id = 10
        Me.PrintPreviewBarItem10.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Scale
        Me.PrintPreviewBarItem10.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ScaleLarge
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        SuperToolTip3.FixedTooltipWidth = True
        ToolTipTitleItem3.Text = "Escala"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Aumentar o disminuir la página impresa en un porcentaje de su tamaño original."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        SuperToolTip3.MaxWidth = 210
        Me.PrintPreviewBarItem10.SuperTip = SuperToolTip3
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Alejar"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem14.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem14.Enabled = False
        Me.PrintPreviewBarItem14.Id = 14
        Me.PrintPreviewBarItem14.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ZoomOut
        Me.PrintPreviewBarItem14.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ZoomOutLarge
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        SuperToolTip4.FixedTooltipWidth = True
        ToolTipTitleItem4.Text = "Alejar"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Alejarse para ver mas páginas a tamaño reducido."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        SuperToolTip4.MaxWidth = 210
        Me.PrintPreviewBarItem14.SuperTip = SuperToolTip4
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.PrintPreviewBarItem15.Caption = "Acercar"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem15.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem15.Enabled = False
        Me.PrintPreviewBarItem15.Id = 15
        Me.PrintPreviewBarItem15.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ZoomIn
        Me.PrintPreviewBarItem15.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ZoomInLarge
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        SuperToolTip5.FixedTooltipWidth = True
        ToolTipTitleItem5.Text = "Acercar"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Acercarse para tener una vista mas cercana del documento."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        SuperToolTip5.MaxWidth = 210
        Me.PrintPreviewBarItem15.SuperTip = SuperToolTip5
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.Caption = "Filigrana"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem23.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem23.Enabled = False
        Me.PrintPreviewBarItem23.Id = 23
        Me.PrintPreviewBarItem23.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Watermark
        Me.PrintPreviewBarItem23.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_WatermarkLarge
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        SuperToolTip6.FixedTooltipWidth = True
        ToolTipTitleItem6.Text = "Filigrana"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Insertar una imagen o texto fantasma detrás del contenido de la página." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A menudo se emplea para indicar que " &
    "el documento debe recibir un trato especial."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        SuperToolTip6.MaxWidth = 210
        Me.PrintPreviewBarItem23.SuperTip = SuperToolTip6
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem24.Caption = "Exportar como"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem24.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem24.Enabled = False
        Me.PrintPreviewBarItem24.Id = 24
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        SuperToolTip7.FixedTooltipWidth = True
        ToolTipTitleItem7.Text = "Exportar como..."
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Exportar el documento actual a uno de los formatos soportados y guardar en disco." &
    ""
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        SuperToolTip7.MaxWidth = 210
        Me.PrintPreviewBarItem24.SuperTip = SuperToolTip7
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem25.Caption = "E-Mail Como"
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMail
        Me.PrintPreviewBarItem25.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem25.Enabled = False
        Me.PrintPreviewBarItem25.Id = 25
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        SuperToolTip8.FixedTooltipWidth = True
        ToolTipTitleItem8.Text = "E-Mail Como..."
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Exportar el documento actual a uno de los formatos soportados y enviarlo como un " &
    "adjunto por correo electrónico."
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        SuperToolTip8.MaxWidth = 210
        Me.PrintPreviewBarItem25.SuperTip = SuperToolTip8
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.Caption = "Cerrar vista preliminar"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem26.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem26.Enabled = False
        Me.PrintPreviewBarItem26.Id = 26
        Me.PrintPreviewBarItem26.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ClosePreview
        Me.PrintPreviewBarItem26.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ClosePreviewLarge
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        SuperToolTip9.FixedTooltipWidth = True
        ToolTipTitleItem9.Text = "Cerrar vista preliminar"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Cerrar la vista preliminar del documento."
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        SuperToolTip9.MaxWidth = 210
        Me.PrintPreviewBarItem26.SuperTip = SuperToolTip9
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem27.Caption = "Orientación"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageOrientation
        Me.PrintPreviewBarItem27.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem27.Enabled = False
        Me.PrintPreviewBarItem27.Id = 27
        Me.PrintPreviewBarItem27.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PageOrientation
        Me.PrintPreviewBarItem27.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PageOrientationLarge
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        SuperToolTip10.FixedTooltipWidth = True
        ToolTipTitleItem10.Text = "Orientación de la Página"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Cambia la orientación entre vertical y horizontal."
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        SuperToolTip10.MaxWidth = 210
        Me.PrintPreviewBarItem27.SuperTip = SuperToolTip10
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem28.Caption = "Tamaño"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PaperSize
        Me.PrintPreviewBarItem28.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem28.Enabled = False
        Me.PrintPreviewBarItem28.Id = 28
        Me.PrintPreviewBarItem28.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PaperSize
        Me.PrintPreviewBarItem28.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PaperSizeLarge
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        SuperToolTip11.FixedTooltipWidth = True
        ToolTipTitleItem11.Text = "Tamaño de página"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Escoge un tamaño de papel."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        SuperToolTip11.MaxWidth = 210
        Me.PrintPreviewBarItem28.SuperTip = SuperToolTip11
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.PrintPreviewBarItem29.Caption = "Márgenes"
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageMargins
        Me.PrintPreviewBarItem29.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem29.Enabled = False
        Me.PrintPreviewBarItem29.Id = 29
        Me.PrintPreviewBarItem29.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewBarItem29.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PageMarginsLarge
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        SuperToolTip12.FixedTooltipWidth = True
        ToolTipTitleItem12.Text = "Márgenes de Página"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Selecciona los tamaños de los márgenes para todo el documento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Para aplicar un tamaño perso" &
    "nalizado, haga clic en Márgenes personalizados."
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        SuperToolTip12.MaxWidth = 210
        Me.PrintPreviewBarItem29.SuperTip = SuperToolTip12
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.Caption = "Documento PDF"
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem30.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem30.Description = "Formato Adobe PDF"
        Me.PrintPreviewBarItem30.Enabled = False
        Me.PrintPreviewBarItem30.Id = 30
        Me.PrintPreviewBarItem30.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendPdf
        Me.PrintPreviewBarItem30.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendPdfLarge
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        SuperToolTip13.FixedTooltipWidth = True
        ToolTipTitleItem13.Text = "E-Mail Como PDF"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Exportar el documento a PDF y enviarlo como un adjunto."
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        SuperToolTip13.MaxWidth = 210
        Me.PrintPreviewBarItem30.SuperTip = SuperToolTip13
        '
        'PrintPreviewBarItem31
        '
        Me.PrintPreviewBarItem31.Caption = "Documento de Texto"
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem31.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem31.Description = "Texto Simple"
        Me.PrintPreviewBarItem31.Enabled = False
        Me.PrintPreviewBarItem31.Id = 31
        Me.PrintPreviewBarItem31.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendTxt
        Me.PrintPreviewBarItem31.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendTxtLarge
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        SuperToolTip14.FixedTooltipWidth = True
        ToolTipTitleItem14.Text = "E-Mail Como Texto"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Exportar el documento a texto y enviarlo por correo electrónico."
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        SuperToolTip14.MaxWidth = 210
        Me.PrintPreviewBarItem31.SuperTip = SuperToolTip14
        '
        'PrintPreviewBarItem32
        '
        Me.PrintPreviewBarItem32.Caption = "Documento CSV"
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem32.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem32.Description = "Texto separado por comas"
        Me.PrintPreviewBarItem32.Enabled = False
        Me.PrintPreviewBarItem32.Id = 32
        Me.PrintPreviewBarItem32.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendCsv
        Me.PrintPreviewBarItem32.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendCsvLarge
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        SuperToolTip15.FixedTooltipWidth = True
        ToolTipTitleItem15.Text = "E-Mail Como CSV"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Exportar el documento a CSV y enviarlo como un adjunto."
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        SuperToolTip15.MaxWidth = 210
        Me.PrintPreviewBarItem32.SuperTip = SuperToolTip15
        '
        'PrintPreviewBarItem33
        '
        Me.PrintPreviewBarItem33.Caption = "Documento MHT"
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem33.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem33.Description = "Página web simple"
        Me.PrintPreviewBarItem33.Enabled = False
        Me.PrintPreviewBarItem33.Id = 33
        Me.PrintPreviewBarItem33.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendMht
        Me.PrintPreviewBarItem33.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendMhtLarge
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        SuperToolTip16.FixedTooltipWidth = True
        ToolTipTitleItem16.Text = "E-Mail Como MHT"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Exportar el documento a MHT y enviarlo como un adjunto."
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        SuperToolTip16.MaxWidth = 210
        Me.PrintPreviewBarItem33.SuperTip = SuperToolTip16
        '
        'PrintPreviewBarItem34
        '
        Me.PrintPreviewBarItem34.Caption = "Documento XLS"
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem34.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem34.Description = "Libro Microsoft Excel"
        Me.PrintPreviewBarItem34.Enabled = False
        Me.PrintPreviewBarItem34.Id = 34
        Me.PrintPreviewBarItem34.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendXls
        Me.PrintPreviewBarItem34.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendXlsLarge
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        SuperToolTip17.FixedTooltipWidth = True
        ToolTipTitleItem17.Text = "E-Mail Como XLS"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Exportar el documento a XLS y enviarlo como un adjunto."
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        SuperToolTip17.MaxWidth = 210
        Me.PrintPreviewBarItem34.SuperTip = SuperToolTip17
        '
        'PrintPreviewBarItem35
        '
        Me.PrintPreviewBarItem35.Caption = "Documento XLSX"
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarItem35.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem35.Description = "Libro Microsoft Excel 2007"
        Me.PrintPreviewBarItem35.Enabled = False
        Me.PrintPreviewBarItem35.Id = 35
        Me.PrintPreviewBarItem35.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendXlsx
        Me.PrintPreviewBarItem35.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendXlsxLarge
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        SuperToolTip18.FixedTooltipWidth = True
        ToolTipTitleItem18.Text = "XLSX como Correo Electrónico"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Exportar el documento a XLSX y adjuntarlo a un correo electrónico."
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        SuperToolTip18.MaxWidth = 210
        Me.PrintPreviewBarItem35.SuperTip = SuperToolTip18
        '
        'PrintPreviewBarItem36
        '
        Me.PrintPreviewBarItem36.Caption = "Documento RTF"
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem36.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem36.Description = "Texto con formato enriquecido"
        Me.PrintPreviewBarItem36.Enabled = False
        Me.PrintPreviewBarItem36.Id = 36
        Me.PrintPreviewBarItem36.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendRtf
        Me.PrintPreviewBarItem36.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendRtfLarge
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        SuperToolTip19.FixedTooltipWidth = True
        ToolTipTitleItem19.Text = "E-Mail Como RTF"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Exportar el documento a RTF y enviarlo como un adjunto."
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        SuperToolTip19.MaxWidth = 210
        Me.PrintPreviewBarItem36.SuperTip = SuperToolTip19
        '
        'PrintPreviewBarItem37
        '
        Me.PrintPreviewBarItem37.Caption = "Documento de Imagen"
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem37.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem37.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem37.Enabled = False
        Me.PrintPreviewBarItem37.Id = 37
        Me.PrintPreviewBarItem37.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendGraphic
        Me.PrintPreviewBarItem37.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_SendGraphicLarge
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        SuperToolTip20.FixedTooltipWidth = True
        ToolTipTitleItem20.Text = "E-Mail Como Imagen"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Exportar el documento a una imagen y enviarlo como un adjunto."
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        SuperToolTip20.MaxWidth = 210
        Me.PrintPreviewBarItem37.SuperTip = SuperToolTip20
        '
        'PrintPreviewBarItem38
        '
        Me.PrintPreviewBarItem38.Caption = "Documento PDF"
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem38.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem38.Description = "Formato Adobe PDF"
        Me.PrintPreviewBarItem38.Enabled = False
        Me.PrintPreviewBarItem38.Id = 38
        Me.PrintPreviewBarItem38.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportPdf
        Me.PrintPreviewBarItem38.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportPdfLarge
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        SuperToolTip21.FixedTooltipWidth = True
        ToolTipTitleItem21.Text = "Exportar a PDF"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Exportar el documento en formato PDF y guardarlo en disco."
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        SuperToolTip21.MaxWidth = 210
        Me.PrintPreviewBarItem38.SuperTip = SuperToolTip21
        '
        'PrintPreviewBarItem39
        '
        Me.PrintPreviewBarItem39.Caption = "Documento HTML"
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem39.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem39.Description = "Página Web"
        Me.PrintPreviewBarItem39.Enabled = False
        Me.PrintPreviewBarItem39.Id = 39
        Me.PrintPreviewBarItem39.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportHtm
        Me.PrintPreviewBarItem39.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportHtmLarge
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        SuperToolTip22.FixedTooltipWidth = True
        ToolTipTitleItem22.Text = "Exportar a HTML"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Exportar el documento en formato HTML y guardarlo en disco."
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        SuperToolTip22.MaxWidth = 210
        Me.PrintPreviewBarItem39.SuperTip = SuperToolTip22
        '
        'PrintPreviewBarItem40
        '
        Me.PrintPreviewBarItem40.Caption = "Documento de Texto"
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem40.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem40.Description = "Texto Simple"
        Me.PrintPreviewBarItem40.Enabled = False
        Me.PrintPreviewBarItem40.Id = 40
        Me.PrintPreviewBarItem40.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportTxt
        Me.PrintPreviewBarItem40.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportTxtLarge
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        SuperToolTip23.FixedTooltipWidth = True
        ToolTipTitleItem23.Text = "Exportar a Texto"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Exportar el documento en formato de texto y guardarlo en disco."
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        SuperToolTip23.MaxWidth = 210
        Me.PrintPreviewBarItem40.SuperTip = SuperToolTip23
        '
        'PrintPreviewBarItem41
        '
        Me.PrintPreviewBarItem41.Caption = "Documento CSV"
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem41.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem41.Description = "Texto separado por comas"
        Me.PrintPreviewBarItem41.Enabled = False
        Me.PrintPreviewBarItem41.Id = 41
        Me.PrintPreviewBarItem41.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportCsv
        Me.PrintPreviewBarItem41.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportCsvLarge
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        SuperToolTip24.FixedTooltipWidth = True
        ToolTipTitleItem24.Text = "Exportar a CSV"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Exportar el documento en formato CSV y guardarlo en disco."
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        SuperToolTip24.MaxWidth = 210
        Me.PrintPreviewBarItem41.SuperTip = SuperToolTip24
        '
        'PrintPreviewBarItem42
        '
        Me.PrintPreviewBarItem42.Caption = "Documento MHT"
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem42.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem42.Description = "Página web simple"
        Me.PrintPreviewBarItem42.Enabled = False
        Me.PrintPreviewBarItem42.Id = 42
        Me.PrintPreviewBarItem42.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportMht
        Me.PrintPreviewBarItem42.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportMhtLarge
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        SuperToolTip25.FixedTooltipWidth = True
        ToolTipTitleItem25.Text = "Exportar a MHT"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Exportar el documento en formato MHT y guardarlo en disco."
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        SuperToolTip25.MaxWidth = 210
        Me.PrintPreviewBarItem42.SuperTip = SuperToolTip25
        '
        'PrintPreviewBarItem43
        '
        Me.PrintPreviewBarItem43.Caption = "Documento XLS"
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem43.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem43.Description = "Libro Microsoft Excel"
        Me.PrintPreviewBarItem43.Enabled = False
        Me.PrintPreviewBarItem43.Id = 43
        Me.PrintPreviewBarItem43.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportXls
        Me.PrintPreviewBarItem43.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsLarge
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        SuperToolTip26.FixedTooltipWidth = True
        ToolTipTitleItem26.Text = "Exportar a XLS"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Exportar el documento en formato XLS y guardarlo en disco."
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        SuperToolTip26.MaxWidth = 210
        Me.PrintPreviewBarItem43.SuperTip = SuperToolTip26
        '
        'PrintPreviewBarItem44
        '
        Me.PrintPreviewBarItem44.Caption = "Documento XLSX"
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarItem44.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem44.Description = "Libro Microsoft Excel 2007"
        Me.PrintPreviewBarItem44.Enabled = False
        Me.PrintPreviewBarItem44.Id = 44
        Me.PrintPreviewBarItem44.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsx
        Me.PrintPreviewBarItem44.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportXlsxLarge
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        SuperToolTip27.FixedTooltipWidth = True
        ToolTipTitleItem27.Text = "Exportar a XLSX"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Exportar el documento a XLSX y guardarlo en disco."
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        SuperToolTip27.MaxWidth = 210
        Me.PrintPreviewBarItem44.SuperTip = SuperToolTip27
        '
        'PrintPreviewBarItem45
        '
        Me.PrintPreviewBarItem45.Caption = "Documento RTF"
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem45.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem45.Description = "Texto con formato enriquecido"
        Me.PrintPreviewBarItem45.Enabled = False
        Me.PrintPreviewBarItem45.Id = 45
        Me.PrintPreviewBarItem45.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportRtf
        Me.PrintPreviewBarItem45.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportRtfLarge
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        SuperToolTip28.FixedTooltipWidth = True
        ToolTipTitleItem28.Text = "Exportar a RTF"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Exportar el documento en formato RTF y guardarlo en disco."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        SuperToolTip28.MaxWidth = 210
        Me.PrintPreviewBarItem45.SuperTip = SuperToolTip28
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "Documento de Imagen"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem46.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem46.Description = "BMP, GIF, JPEG, PNG, TIFF, EMF, WMF"
        Me.PrintPreviewBarItem46.Enabled = False
        Me.PrintPreviewBarItem46.Id = 46
        Me.PrintPreviewBarItem46.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphic
        Me.PrintPreviewBarItem46.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_ExportGraphicLarge
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        SuperToolTip29.FixedTooltipWidth = True
        ToolTipTitleItem29.Text = "Exportar Imagen"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Exportar el documento en formato de imagen y guardarlo en disco."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        SuperToolTip29.MaxWidth = 210
        Me.PrintPreviewBarItem46.SuperTip = SuperToolTip29
        '
        'RibbonPage1
        '
        Me.RibbonPage1.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup2, Me.PrintPreviewRibbonPageGroup3, Me.PrintPreviewRibbonPageGroup5})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Imprimir Previsualización"
        '
        'PrintPreviewRibbonPageGroup2
        '
        Me.PrintPreviewRibbonPageGroup2.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PrintPreviewRibbonPageGroup2.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewRibbonPageGroup2.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PrintDirect
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem6)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem24)
        Me.PrintPreviewRibbonPageGroup2.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Print
        Me.PrintPreviewRibbonPageGroup2.Name = "PrintPreviewRibbonPageGroup2"
        Me.PrintPreviewRibbonPageGroup2.Text = "Imprimir"
        '
        'PrintPreviewRibbonPageGroup3
        '
        Me.PrintPreviewRibbonPageGroup3.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup3.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewRibbonPageGroup3.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_PageMargins
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem10)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem29)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem27)
        Me.PrintPreviewRibbonPageGroup3.ItemLinks.Add(Me.PrintPreviewBarItem28)
        Me.PrintPreviewRibbonPageGroup3.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.PageSetup
        Me.PrintPreviewRibbonPageGroup3.Name = "PrintPreviewRibbonPageGroup3"
        SuperToolTip30.FixedTooltipWidth = True
        ToolTipTitleItem30.Text = "Configurar Página"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Mostrar la ventana de Configuración de Página."
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        SuperToolTip30.MaxWidth = 210
        Me.PrintPreviewRibbonPageGroup3.SuperTip = SuperToolTip30
        Me.PrintPreviewRibbonPageGroup3.Text = "Configurar Página"
        '
        'PrintPreviewRibbonPageGroup5
        '
        Me.PrintPreviewRibbonPageGroup5.AllowTextClipping = False
        Me.PrintPreviewRibbonPageGroup5.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PrintPreviewRibbonPageGroup5.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewRibbonPageGroup5.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Zoom
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem14)
        Me.PrintPreviewRibbonPageGroup5.ItemLinks.Add(Me.PrintPreviewBarItem15)
        Me.PrintPreviewRibbonPageGroup5.Kind = DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroupKind.Zoom
        Me.PrintPreviewRibbonPageGroup5.Name = "PrintPreviewRibbonPageGroup5"
        Me.PrintPreviewRibbonPageGroup5.Text = "Ampliación"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Location = New System.Drawing.Point(1082, 78)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(90, 23)
        Me.SimpleButton2.TabIndex = 45
        Me.SimpleButton2.Text = "Vista Previa"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(750, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(173, 18)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "2° Seleccione una Plantilla"
        '
        'comboPlantilla
        '
        Me.comboPlantilla.DataSource = Me.PlantillasBindingSource1
        Me.comboPlantilla.DisplayMember = "nombrep"
        Me.comboPlantilla.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboPlantilla.FormattingEnabled = True
        Me.comboPlantilla.Location = New System.Drawing.Point(753, 77)
        Me.comboPlantilla.Name = "comboPlantilla"
        Me.comboPlantilla.Size = New System.Drawing.Size(303, 24)
        Me.comboPlantilla.TabIndex = 43
        Me.comboPlantilla.ValueMember = "observaciones1"
        '
        'PlantillasBindingSource1
        '
        Me.PlantillasBindingSource1.DataMember = "plantillas"
        Me.PlantillasBindingSource1.DataSource = Me.ProductosDataSet
        '
        'ProductosDataSet
        '
        Me.ProductosDataSet.DataSetName = "productosDataSet"
        Me.ProductosDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(480, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 18)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "1° Seleccione una Lista"
        '
        'comboLista
        '
        Me.comboLista.DataSource = Me.ListasBindingSource1
        Me.comboLista.DisplayMember = "NombreLista"
        Me.comboLista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboLista.FormattingEnabled = True
        Me.comboLista.Location = New System.Drawing.Point(483, 77)
        Me.comboLista.Name = "comboLista"
        Me.comboLista.Size = New System.Drawing.Size(250, 24)
        Me.comboLista.TabIndex = 39
        Me.comboLista.ValueMember = "IdLista"
        '
        'ListasBindingSource1
        '
        Me.ListasBindingSource1.DataMember = "listas"
        Me.ListasBindingSource1.DataSource = Me.ProductosDataSet
        '
        'txtBusquedaLista
        '
        Me.txtBusquedaLista.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBusquedaLista.Location = New System.Drawing.Point(97, 84)
        Me.txtBusquedaLista.Name = "txtBusquedaLista"
        Me.txtBusquedaLista.Size = New System.Drawing.Size(273, 23)
        Me.txtBusquedaLista.TabIndex = 35
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(301, 473)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(95, 23)
        Me.SimpleButton1.TabIndex = 33
        Me.SimpleButton1.Text = "Previsualizar"
        '
        'PlantillasBindingSource
        '
        Me.PlantillasBindingSource.DataMember = "plantillas"
        Me.PlantillasBindingSource.DataSource = Me.ProductosDataSet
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
        'PlantillasTableAdapter
        '
        Me.PlantillasTableAdapter.ClearBeforeFill = True
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.PrintPreviewBarItem3.Caption = "Find"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem3.ContextSpecifier = Me.DocumentViewerRibbonController1
        Me.PrintPreviewBarItem3.Enabled = False
        Me.PrintPreviewBarItem3.Id = 3
        Me.PrintPreviewBarItem3.ImageOptions.Image = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_Find
        Me.PrintPreviewBarItem3.ImageOptions.LargeImage = Global.Mis_Etiquetas.My.Resources.PrintRibbonControllerResources.RibbonPrintPreview_FindLarge
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        SuperToolTip31.FixedTooltipWidth = True
        ToolTipTitleItem31.Text = "Find"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Show the Find dialog to find text in the document."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        SuperToolTip31.MaxWidth = 210
        Me.PrintPreviewBarItem3.SuperTip = SuperToolTip31
        '
        'frmVistaPrevia2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1326, 531)
        Me.Controls.Add(Me.PanelControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVistaPrevia2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vista Previa"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.checkDecimal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentViewerRibbonController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillasBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductosDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XpServerModeView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProductosDataSet As Mis_Etiquetas.productosDataSet
    Friend WithEvents ListasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ListasTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.listasTableAdapter
    Friend WithEvents PlantillasBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlantillasTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.plantillasTableAdapter
    Friend WithEvents txtBusquedaLista As System.Windows.Forms.TextBox
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ProgressBarEditItem1 As DevExpress.XtraPrinting.Preview.ProgressBarEditItem
    Friend WithEvents DocumentViewerRibbonController1 As DevExpress.XtraPrinting.Preview.DocumentViewerRibbonController
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents PrintPreviewBarItem6 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem8 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem10 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem14 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem15 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem23 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem24 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem25 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem26 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem27 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem28 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem29 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem30 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem31 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem32 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem33 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem34 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem35 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem36 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem37 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem38 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem39 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem40 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem41 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem42 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem43 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem44 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem45 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem46 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents PrintPreviewBarItem49 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintPreviewStaticItem2 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents ZoomTrackBarEditItem1 As DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem
    Friend WithEvents RepositoryItemZoomTrackBar1 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents RibbonPage1 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup3 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents PrintPreviewRibbonPageGroup5 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PrintPreviewBarItem3 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents comboLista As System.Windows.Forms.ComboBox
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboPlantilla As System.Windows.Forms.ComboBox
    Friend WithEvents PlantillasBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ListasBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents XpServerModeView1 As DevExpress.Xpo.XPServerModeView
    Friend WithEvents checkDecimal As DevExpress.XtraEditors.CheckEdit
End Class
