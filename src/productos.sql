-- productos.mdb (a SQLite file): schema and the rows a new database needs. The Jet OLE DB
-- stand-in runs this script when the file is missing.
BEGIN;

CREATE TABLE listas (IdLista INTEGER PRIMARY KEY AUTOINCREMENT, NombreLista TEXT,
  EsOferta BOOLEAN DEFAULT 0, ConImagen BOOLEAN DEFAULT 0, ConTexto BOOLEAN DEFAULT 0,
  ConPromo BOOLEAN DEFAULT 0, TextoGlobal TEXT, ImagenGlobal TEXT);

CREATE TABLE productos (IdProducto INTEGER PRIMARY KEY AUTOINCREMENT, codigo_de_barras TEXT,
  descripcion TEXT, precio DECIMAL, rubro TEXT, subrubro TEXT, tipo_producto TEXT, imagen TEXT,
  precio_x_unidad DECIMAL, unidad_medida TEXT, empresa TEXT, direccion_empresa TEXT,
  codigo_interno TEXT, rne TEXT, rnpa TEXT, code TEXT, marca TEXT, modelo TEXT, color TEXT,
  size TEXT, dato1 TEXT);

CREATE TABLE productoslista (IdItem INTEGER PRIMARY KEY AUTOINCREMENT, IdLista TEXT,
  cod_barras TEXT, descripcion TEXT, precio DECIMAL, precio2 DECIMAL, precio3 DECIMAL,
  texto_especial TEXT, ruta_imagen TEXT, ruta_cobarras TEXT, precioPeso TEXT, unidadMedida TEXT,
  valor TEXT, fechaElaboracion DATETIME, lote1 TEXT, fechaVencimiento DATETIME, nomEmpresa1 TEXT,
  direccion1 TEXT, codigo_interno1 TEXT, rne1 TEXT, rnpa1 TEXT, coderopa TEXT, marcaropa TEXT,
  modeloropa TEXT, colorropa TEXT, sizeropa TEXT, rubro TEXT, subrubro TEXT, idproducto INTEGER,
  cant2 INTEGER, cant3 INTEGER, precio4 DECIMAL, cant4 INTEGER, unidad_medida TEXT);

CREATE TABLE plantillas (IdPlantilla INTEGER PRIMARY KEY AUTOINCREMENT, nombrep TEXT, observaciones1 TEXT);
CREATE TABLE Rubros (IdRubro INTEGER PRIMARY KEY AUTOINCREMENT, rubro TEXT);
CREATE TABLE Subrubros (IdSubrubro INTEGER PRIMARY KEY AUTOINCREMENT, subrubro TEXT);
CREATE TABLE listasparaimp (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdLista TEXT);

-- One row per template that frmVistaPrevia2 can show: observaciones1 is the key it tests.
INSERT INTO plantillas (nombrep, observaciones1) VALUES
  ('Productos por lista', 'ProductosxListaReport'),
  ('Stickers 3 x 1,5', 'stickers3x1_5'),
  ('Brateza', 'BratezaReport'),
  ('Precio sin barras', 'PrecioSinBarrasReport'),
  ('Sin barras con imagen', 'SinBarrasConImagen'),
  ('Tipo balanza 1', 'TipoBalanzaReport1'),
  ('Tipo balanza 2', 'TipoBalanza2Report'),
  ('Tipo balanza 3', 'balanza3Report'),
  ('Rollo 80 descripción y código', 'husar80DescCod'),
  ('Rollo 80 código y precio', 'husar80CodPrecio'),
  ('Rollo 80 barras con texto', 'hus80CodeBarconText'),
  ('Zapatos', 'reporteZapatos'),
  ('Tipo balanza 4', 'tipoBalanza4'),
  ('Góndola 7 x 2 cm', 'gondola7cmX2cm'),
  ('Góndola 7 x 2 cm vertical', 'gondola7cmX2cmVer'),
  ('Brateza juguetes', 'bratezaToy'),
  ('Cedis', 'cedis'),
  ('Góndola dos precios', 'Gondola2Precios'),
  ('Cartela 4 dos precios', 'cartela4dosprecios'),
  ('Góndola dos precios con imagen', 'gondoladospreciosimagen'),
  ('Cartela 2 precios con imagen', 'cartela2preciosimagen'),
  ('Mayorista 3 precios resaltados', 'mayorista3PreciosResaltados'),
  ('Mayorista 3 precios', 'mayorista3Precios'),
  ('Mayorista 3 precios A4', 'mayorista3PreciosA4'),
  ('Etiquetas 2 en A4', 'Etiquetas2EnA4'),
  ('Góndola 2 con fecha', 'Gondola2ConFecha'),
  ('Etiquetas 4 en A4', 'Etiquetas4EnA4'),
  ('Mayorista precio total', 'MayoristaPrecioTotal'),
  ('Calrefen', 'calrefen'),
  ('Precio mayorista y minorista', 'PrecioMayoristaMinorista'),
  ('Husares H34116', 'HusaresH34116'),
  ('Rollo 80 corte con barras', 'rollo80_corte_barras'),
  ('Rollo 80 corte con código en texto', 'rollo80_corte_codetext'),
  ('Rollo 80 continuo con barras', 'rollo80_continuo_barras'),
  ('Rollo 80 continuo con código en texto', 'rollo80_continuo_codetext'),
  ('Rollo 50 corte con barras', 'rollo_50_corte_barras'),
  ('Rollo 50 corte con código en texto', 'rollo_50_corte_codetext'),
  ('Rollo 50 continuo con barras', 'rollo_50_continuo_barras'),
  ('Rollo 50 continuo con código en texto', 'rollo_50_continuo_codetext'),
  ('Logo Tortalin', 'logo_tortalin'),
  ('Logo Tortalin 2', 'logo_tortalin2'),
  ('Oferta palabra 1 en A4', 'ofertaPalabra1xa4'),
  ('Oferta básico 1 en A4', 'ofertaBasico1xa4'),
  ('Oferta palabra 2 en A4', 'OfertaPalabra2enA4'),
  ('Oferta básico 2 en A4', 'OfertaBasico2enA4'),
  ('Oferta palabra chico', 'ofertaPalabraChico'),
  ('Oferta básico chico', 'ofertaBasicoChico'),
  ('Calrefen 1', 'calrefen1'),
  ('Calrefen 2', 'calrefen2'),
  ('Calrefen 3', 'calrefen3'),
  ('Calrefen 4', 'calrefen4'),
  ('Cybevo', 'cybevo'),
  ('Brateza descuento', 'bratezaDescuento');

COMMIT;
