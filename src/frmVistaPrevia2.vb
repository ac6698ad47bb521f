''' <summary>
''' Lets the user pick a label template and a price list, with an optional decimal-price flag, and
''' shows a preview of the matching report in DocumentViewer1. On load, the plantillas and listas
''' tables are filled through their table adapters and both combos are positioned. The search box
''' refills the listas table as the user types, which narrows the lists on offer. The preview button
''' matches the template combo's selected value, a string key, against a long If/ElseIf chain that
''' creates one report class. It passes the list id and decimal flag as hidden report parameters,
''' builds the document and hands it to the viewer, so a new template needs a branch whose key
''' equals the combo's value for it.
''' </summary>
Public Class frmVistaPrevia2


    ''' <summary>
    ''' Both tables are filled before the combo indexes are set, because the binding sources only
    ''' have rows, and so a meaningful Position, once Fill has loaded them. Reordering these steps
    ''' would set the indexes against empty data.
    ''' </summary>
    Private Sub frmVistaPrevia2_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.PlantillasTableAdapter.Fill(Me.ProductosDataSet.plantillas)

        Me.ListasTableAdapter.Fill(Me.ProductosDataSet.listas)
        ' Each combo starts on its binding source's current row. If a table loaded no rows, the
        ' source reports Position -1 and that value is passed to the combo unchanged.
        comboPlantilla.SelectedIndex = PlantillasBindingSource1.Position
        comboLista.SelectedIndex = ListasBindingSource1.Position
    End Sub

    ''' <summary>
    ''' Turns the search box into a live filter on the listas table, so the list combo only offers
    ''' lists whose name matches the typed text. The filtering itself happens in the adapter's
    ''' FillByNombreLista query. This handler only decides when to run it and when to restore the
    ''' full table.
    ''' </summary>
    Private Sub txtBusquedaLista_TextChanged(sender As Object, e As EventArgs) Handles txtBusquedaLista.TextChanged
        Dim texto As String = txtBusquedaLista.Text

        ' A query runs only once the text has three or more characters, which avoids a database
        ' round trip for the first one or two keystrokes. Lengths 1 and 2 do nothing and leave the
        ' previous rows in place. For example, typing "a", "ab" and then "abc" queries once, on
        ' "abc". Deleting back to "ab" still shows the "abc" results, because no branch handles
        ' that length.
        If texto.Length > 2 Then
            Me.ListasTableAdapter.FillByNombreLista(Me.ProductosDataSet.listas, texto)
        ElseIf txtBusquedaLista.Text = "" Then
            ' Only a completely empty box reloads every list. This is the one way to get back from
            ' a filtered result to the full table.
            Me.ListasTableAdapter.Fill(Me.ProductosDataSet.listas)
        End If
    End Sub

    ''' <summary>
    ''' Builds and shows the preview for the chosen template and list. The flow is: confirm, read
    ''' the two combo values and the checkbox, select one report class by key, set its parameters,
    ''' generate its pages, then assign it to the viewer. Each click creates a new report instance
    ''' and replaces whatever document the viewer was showing.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' Generation runs inside this handler, so the form stays busy until the report is built,
        ' and the message warns about that. Any answer other than Yes leaves before anything is
        ' read or created.
        If MsgBox("Este Proceso podría tardar según la cantidad de etiquetas a crear, desea continuar?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub

        ' The template combo's SelectedValue is a string key compared against the literals below.
        ' With nothing selected it is Nothing, which matches no branch, so the viewer keeps its
        ' previous document.
        Dim plantilla As String = comboPlantilla.SelectedValue
        ' The list combo's SelectedValue is the numeric list id that every report receives as
        ' parameter1. An empty selection converts to 0 here.
        Dim lista As Integer = comboLista.SelectedValue
        Dim preciosDecimales As Boolean

        ' Copies the checkbox state into the flag that most branches pass as decimal_param. The
        ' If/Else yields the same value as reading checkDecimal.Checked directly.
        If checkDecimal.Checked = True Then
            preciosDecimales = True
        Else
            preciosDecimales = False
        End If

        ' Exactly one branch can match, because every key is a distinct literal. There is no Else,
        ' so an unknown key produces no report and no message. Branches must keep the same four
        ' steps in order: create the report, set its parameters, call CreateDocument, then assign
        ' it to the viewer.
        If plantilla = "ProductosxListaReport" Then

            Dim prueba As New ProductosxListaReport
            ' parameter1 carries the selected list id into the report. Setting Visible to False
            ' keeps it out of the viewer's parameter panel, so the user cannot override the value
            ' chosen on this form.
            prueba.parameter1.Value = lista
            prueba.parameter1.Visible = False
            ' decimal_param receives the checkbox state and is hidden in the same way as
            ' parameter1. Both values must be set before CreateDocument, because the document is
            ' built from whatever the parameters hold at that moment.
            prueba.decimal_param.Value = preciosDecimales
            prueba.decimal_param.Visible = False
            ' Generates the pages right away, so the viewer receives an already built document
            ' rather than building it on assignment.
            prueba.CreateDocument()

            ' Assigning a new DocumentSource swaps out the previous preview. Nothing else holds
            ' the old report instance after this.
            DocumentViewer1.DocumentSource = prueba

            '///////////////////////////////// PLANTILLA 2
        ElseIf plantilla = "stickers3x1_5" Then

            Dim prueba As New stickers3x1_5
            prueba.parameter1.Value = lista
            prueba.parameter1.Visible = False
            prueba.decimal_param.Value = preciosDecimales
            prueba.decimal_param.Visible = False
            prueba.CreateDocument()

            DocumentViewer1.DocumentSource = prueba
        ElseIf plantilla = "BratezaReport" Then


            Dim porMayor As New BratezaReport
            porMayor.parameter1.Visible = False
            porMayor.parameter1.Value = lista
            porMayor.decimal_param.Value = preciosDecimales
            porMayor.decimal_param.Visible = False
            porMayor.CreateDocument()

            DocumentViewer1.DocumentSource = porMayor
        ElseIf plantilla = "PrecioSinBarrasReport" Then

            Dim preciosinbarras As New PrecioSinBarrasReport
            preciosinbarras.parameter1.Value = lista
            preciosinbarras.parameter1.Visible = False
            preciosinbarras.decimal_param.Value = preciosDecimales
            preciosinbarras.decimal_param.Visible = False
            preciosinbarras.CreateDocument()

            DocumentViewer1.DocumentSource = preciosinbarras

        ElseIf plantilla = "SinBarrasConImagen" Then

            Dim preciosinbarras As New SinBarrasConImagen
            preciosinbarras.parameter1.Value = lista
            preciosinbarras.parameter1.Visible = False
            preciosinbarras.decimal_param.Value = preciosDecimales
            preciosinbarras.decimal_param.Visible = False
            preciosinbarras.CreateDocument()

            DocumentViewer1.DocumentSource = preciosinbarras
        ElseIf plantilla = "TipoBalanzaReport1" Then

            Dim tipobalanza As New TipoBalanzaReport1
            tipobalanza.parameter1.Value = lista
            tipobalanza.parameter1.Visible = False
            tipobalanza.decimal_param.Value = preciosDecimales
            tipobalanza.decimal_param.Visible = False
            tipobalanza.CreateDocument()

            DocumentViewer1.DocumentSource = tipobalanza

        ElseIf plantilla = "TipoBalanza2Report" Then

            Dim tipobalanza As New TipoBalanza2Report
            tipobalanza.parameter1.Value = lista
            tipobalanza.parameter1.Visible = False
            tipobalanza.decimal_param.Value = preciosDecimales
            tipobalanza.decimal_param.Visible = False
            tipobalanza.CreateDocument()

            DocumentViewer1.DocumentSource = tipobalanza

            '/////////////////////////////////////////////////////////// OTRA NUEVA
        ElseIf plantilla = "balanza3Report" Then

            Dim tipobalanza As New balanza3Report
            tipobalanza.parameter1.Value = lista
            tipobalanza.parameter1.Visible = False
            tipobalanza.decimal_param.Value = preciosDecimales
            tipobalanza.decimal_param.Visible = False
            tipobalanza.CreateDocument()

            DocumentViewer1.DocumentSource = tipobalanza

            '/////////////////////////////////////////////////////////// OTRA NUEVA
        ElseIf plantilla = "husar80DescCod" Then


            ' Only parameter1 is assigned for this template, so the state of the decimal checkbox
            ' has no effect on it.
            Dim codigopersonalizado As New husar80DescCod
            codigopersonalizado.parameter1.Value = lista
            codigopersonalizado.parameter1.Visible = False

            codigopersonalizado.CreateDocument()

            DocumentViewer1.DocumentSource = codigopersonalizado
            '/////////////////////////////////////////////////////////// OTRA NUEVA
        ElseIf plantilla = "husar80CodPrecio" Then


            Dim codigopersonalizado As New husar80CodPrecio
            codigopersonalizado.parameter1.Value = lista
            codigopersonalizado.parameter1.Visible = False
            codigopersonalizado.decimal_param.Value = preciosDecimales
            codigopersonalizado.decimal_param.Visible = False

            codigopersonalizado.CreateDocument()

            DocumentViewer1.DocumentSource = codigopersonalizado

        ElseIf plantilla = "hus80CodeBarconText" Then


            ' Like the husar80DescCod branch, this one sets only the list id before generating.
            Dim codigopersonalizado As New hus80CodeBarconText
            codigopersonalizado.parameter1.Value = lista
            codigopersonalizado.parameter1.Visible = False

            codigopersonalizado.CreateDocument()

            DocumentViewer1.DocumentSource = codigopersonalizado

        ElseIf plantilla = "reporteZapatos" Then


            ' Again only the list id is assigned. decimal_param is neither set nor hidden for this
            ' report class.
            Dim codigopersonalizado As New reporteZapatos
            codigopersonalizado.parameter1.Value = lista
            codigopersonalizado.parameter1.Visible = False

            codigopersonalizado.CreateDocument()

            DocumentViewer1.DocumentSource = codigopersonalizado

        ElseIf plantilla = "tipoBalanza4" Then


            Dim codigopersonalizado As New tipoBalanza4
            codigopersonalizado.parameter1.Value = lista
            codigopersonalizado.parameter1.Visible = False
            codigopersonalizado.decimal_param.Value = preciosDecimales
            codigopersonalizado.decimal_param.Visible = False
            codigopersonalizado.CreateDocument()

            DocumentViewer1.DocumentSource = codigopersonalizado

        ElseIf plantilla = "gondola7cmX2cm" Then


            Dim prueba As New gondola7cmX2cm
            prueba.parameter1.Value = lista
            prueba.parameter1.Visible = False
            prueba.decimal_param.Value = preciosDecimales
            prueba.decimal_param.Visible = False
            prueba.CreateDocument()

            DocumentViewer1.DocumentSource = prueba

        ElseIf plantilla = "gondola7cmX2cmVer" Then


            ' Same class and parameter steps as mostrarReport below, which builds this preview
            ' from its own arguments instead of reading them from the form's controls.
            Dim prueba As New gondola7cmX2cmVer
            prueba.parameter1.Value = lista
            prueba.parameter1.Visible = False
            prueba.decimal_param.Value = preciosDecimales
            prueba.decimal_param.Visible = False
            prueba.CreateDocument()

            DocumentViewer1.DocumentSource = prueba

        ElseIf plantilla = "bratezaToy" Then


            Dim brateza As New bratezaToy
            brateza.parameter1.Value = lista
            brateza.parameter1.Visible = False
            brateza.decimal_param.Value = preciosDecimales
            brateza.decimal_param.Visible = False
            brateza.CreateDocument()

            DocumentViewer1.DocumentSource = brateza

        ElseIf plantilla = "cedis" Then


            Dim brateza As New cedis
            brateza.parameter1.Value = lista
            brateza.parameter1.Visible = False
            brateza.decimal_param.Value = preciosDecimales
            brateza.decimal_param.Visible = False
            brateza.CreateDocument()

            DocumentViewer1.DocumentSource = brateza

        ElseIf plantilla = "Gondola2Precios" Then


            Dim gondo As New Gondola2Precios
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "cartela4dosprecios" Then


            Dim gondo As New cartela4dosprecios
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "gondoladospreciosimagen" Then


            Dim gondo As New gondoladospreciosimagen
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "cartela2preciosimagen" Then


            Dim gondo As New cartela2preciosimagen
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "mayorista3PreciosResaltados" Then


            Dim gondo As New mayorista3PreciosResaltados
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "mayorista3Precios" Then


            Dim gondo As New mayorista3Precios
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "mayorista3PreciosA4" Then


            ' The key text and the class differ here: the "mayorista3PreciosA4" key creates
            ' mayoristacartela4. The string key, not the class name, is what must match the
            ' combo's value.
            Dim gondo As New mayoristacartela4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "Etiquetas2EnA4" Then


            Dim gondo As New Etiquetas2EnA4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "Gondola2ConFecha" Then


            Dim gondo As New Gondola2ConFecha
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "Etiquetas4EnA4" Then


            Dim gondo As New Etiquetas4EnA4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "MayoristaPrecioTotal" Then


            Dim gondo As New MayoristaPrecioTotal
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "calrefen" Then


            Dim gondo As New calrefen
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "PrecioMayoristaMinorista" Then


            ' The key "PrecioMayoristaMinorista" creates the mayorista3PreciosA4 class, while the
            ' mayorista3PreciosA4 key above maps elsewhere. Only the list id is set for this
            ' report.
            Dim gondo As New mayorista3PreciosA4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "HusaresH34116" Then


            Dim gondo As New HusaresH34116
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "rollo80_corte_barras" Then


            Dim rollo As New rollo80_corte_barras
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "rollo80_corte_codetext" Then


            Dim rollo As New rollo80_corte_codetext
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "rollo80_continuo_barras" Then


            Dim rollo As New rollo80_continuo_barras
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "rollo80_continuo_codetext" Then


            Dim rollo As New rollo80_continuo_codetext
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

            '/////////////////////////////////////// ROLLO 50
        ElseIf plantilla = "rollo_50_corte_barras" Then


            ' The four rollo_50 branches repeat the rollo80 pattern above, one class per key, each
            ' with both hidden parameters.
            Dim rollo As New rollo_50_corte_barras
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "rollo_50_corte_codetext" Then


            Dim rollo As New rollo_50_corte_codetext
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "rollo_50_continuo_barras" Then


            Dim rollo As New rollo_50_continuo_barras
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "rollo_50_continuo_codetext" Then


            Dim rollo As New rollo_50_continuo_codetext
            rollo.parameter1.Value = lista
            rollo.parameter1.Visible = False
            rollo.decimal_param.Value = preciosDecimales
            rollo.decimal_param.Visible = False
            rollo.CreateDocument()

            DocumentViewer1.DocumentSource = rollo

        ElseIf plantilla = "logo_tortalin" Then


            Dim gondo As New logo_tortalin
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "logo_tortalin2" Then


            Dim gondo As New logo_tortalin2
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "ofertaPalabra1xa4" Then


            Dim gondo As New ofertaPalabra1xa4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "ofertaBasico1xa4" Then


            Dim gondo As New ofertaBasico1xa4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "OfertaPalabra2enA4" Then


            Dim gondo As New OfertaPalabra2enA4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "OfertaBasico2enA4" Then


            Dim gondo As New OfertaBasico2enA4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "ofertaPalabraChico" Then


            Dim gondo As New ofertaPalabraChico
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "ofertaBasicoChico" Then


            Dim gondo As New ofertaBasicoChico
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "calrefen1" Then


            Dim gondo As New calrefen1
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "calrefen2" Then


            Dim gondo As New calrefen2
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "calrefen3" Then


            ' Same steps as the neighbouring calrefen branches. Only the blank lines between the
            ' statements differ.
            Dim gondo As New calrefen3

            gondo.parameter1.Value = lista

            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False

            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo


        ElseIf plantilla = "calrefen4" Then


            Dim gondo As New calrefen4
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "cybevo" Then


            Dim gondo As New cybevo
            gondo.parameter1.Value = lista
            gondo.parameter1.Visible = False
            gondo.decimal_param.Value = preciosDecimales
            gondo.decimal_param.Visible = False
            gondo.CreateDocument()

            DocumentViewer1.DocumentSource = gondo

        ElseIf plantilla = "bratezaDescuento" Then


            ' This is the last branch in the chain, and it sets only the list id. A key that falls
            ' through here reaches End If with the viewer unchanged.
            Dim prueba As New bratezaDescuento
            prueba.parameter1.Value = lista
            prueba.parameter1.Visible = False


            prueba.CreateDocument()

            DocumentViewer1.DocumentSource = prueba
        End If
    End Sub

    ''' <summary>
    ''' Builds a gondola7cmX2cmVer preview from its arguments rather than from the form's controls.
    ''' idLista goes into parameter1 and conDecimal into decimal_param, both hidden, and then the
    ''' document is generated. The setup matches the click handler's branch for the same class, so
    ''' it leaves the viewer in the same state that branch would.
    ''' </summary>
    Private Sub mostrarReport(nombreReporte As String, idLista As Integer, conDecimal As Boolean)
        Dim prueba As New gondola7cmX2cmVer
        prueba.parameter1.Value = idLista
        prueba.parameter1.Visible = False
        prueba.decimal_param.Value = conDecimal
        prueba.decimal_param.Visible = False
        prueba.CreateDocument()

        ' Assigning the report replaces the viewer's current document, the same as in the click
        ' handler.
        DocumentViewer1.DocumentSource = prueba
    End Sub
End Class
