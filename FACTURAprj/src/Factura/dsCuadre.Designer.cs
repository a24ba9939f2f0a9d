namespace Factura {
    
    
    /// <summary>
    ///Represents a strongly typed in-memory cache of data.
    ///</summary>
    [global::System.Serializable()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    [global::System.ComponentModel.ToolboxItem(true)]
    [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")]
    [global::System.Xml.Serialization.XmlRootAttribute("dsCuadre")]
    [global::System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")]
    public partial class dsCuadre : global::System.Data.DataSet {
        /// <summary>
        ///Represents the strongly named DataTable class.
        ///</summary>
        [global::System.Serializable()]
        [global::System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")]
        public partial class Datos_EmpresaDataTable : global::System.Data.TypedTableBase<Datos_EmpresaRow> {
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")]
            private void InitClass() {
                this.columnNombre_empresa = new global::System.Data.DataColumn("Nombre_empresa", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNombre_empresa);
                this.columnComentario = new global::System.Data.DataColumn("Comentario", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnComentario);
                this.columnDireccion = new global::System.Data.DataColumn("Direccion", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDireccion);
                this.columnCiudad = new global::System.Data.DataColumn("Ciudad", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCiudad);
                this.columnTelefono1 = new global::System.Data.DataColumn("Telefono1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTelefono1);
                this.columnTelefono2 = new global::System.Data.DataColumn("Telefono2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTelefono2);
                this.columnFax = new global::System.Data.DataColumn("Fax", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnFax);
                this.columnRNC = new global::System.Data.DataColumn("RNC", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRNC);
                this.columnEslogan = new global::System.Data.DataColumn("Eslogan", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEslogan);
                this.columnComentario1 = new global::System.Data.DataColumn("Comentario1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnComentario1);
                this.columnComentario2 = new global::System.Data.DataColumn("Comentario2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnComentario2);
                this.columnComentario3 = new global::System.Data.DataColumn("Comentario3", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnComentario3);
                this.columnIconos = new global::System.Data.DataColumn("Iconos", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnIconos);
                this.columnPosicion = new global::System.Data.DataColumn("Posicion", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPosicion);
                this.columnSiempre_ITBIS = new global::System.Data.DataColumn("Siempre_ITBIS", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSiempre_ITBIS);
                this.columnSolo_credito = new global::System.Data.DataColumn("Solo_credito", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSolo_credito);
                this.columnMostrar_facturacion = new global::System.Data.DataColumn("Mostrar_facturacion", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMostrar_facturacion);
                this.columnImagen = new global::System.Data.DataColumn("Imagen", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnImagen);
                this.columnITBIS = new global::System.Data.DataColumn("ITBIS", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnITBIS);
                this.columnTipoFactura = new global::System.Data.DataColumn("TipoFactura", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTipoFactura);
                this.columnPuertoModem = new global::System.Data.DataColumn("PuertoModem", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPuertoModem);
                this.columnMostrar_costo = new global::System.Data.DataColumn("Mostrar_costo", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMostrar_costo);
                this.columnUsa_cashDrawer = new global::System.Data.DataColumn("Usa_cashDrawer", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUsa_cashDrawer);
                this.columnPedir_clave = new global::System.Data.DataColumn("Pedir_clave", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPedir_clave);
                this.columnclave_abrir = new global::System.Data.DataColumn("clave_abrir", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnclave_abrir);
                this.columnCajero_caja = new global::System.Data.DataColumn("Cajero_caja", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCajero_caja);
                this.columnCajero_anular = new global::System.Data.DataColumn("Cajero_anular", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCajero_anular);
                this.columnTipo_label = new global::System.Data.DataColumn("Tipo_label", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTipo_label);
                this.columnMargen_izquierdo = new global::System.Data.DataColumn("Margen_izquierdo", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMargen_izquierdo);
                this.columnLetra1 = new global::System.Data.DataColumn("Letra1", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra1);
                this.columnLetra2 = new global::System.Data.DataColumn("Letra2", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra2);
                this.columnLetra3 = new global::System.Data.DataColumn("Letra3", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra3);
                this.columnLetra4 = new global::System.Data.DataColumn("Letra4", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra4);
                this.columnLetra5 = new global::System.Data.DataColumn("Letra5", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra5);
                this.columnLetra6 = new global::System.Data.DataColumn("Letra6", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra6);
                this.columnLetra7 = new global::System.Data.DataColumn("Letra7", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra7);
                this.columnLetra8 = new global::System.Data.DataColumn("Letra8", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra8);
                this.columnLetra9 = new global::System.Data.DataColumn("Letra9", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra9);
                this.columnLetra10 = new global::System.Data.DataColumn("Letra10", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLetra10);
                this.columnTipoCotizacion = new global::System.Data.DataColumn("TipoCotizacion", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTipoCotizacion);
                this.columnPoner_observaciones = new global::System.Data.DataColumn("Poner_observaciones", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPoner_observaciones);
                this.columnITBIS_manual = new global::System.Data.DataColumn("ITBIS_manual", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnITBIS_manual);
                this.columnFacturar_soloProducto = new global::System.Data.DataColumn("Facturar_soloProducto", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnFacturar_soloProducto);
                this.columnUtilizar_ITBIS = new global::System.Data.DataColumn("Utilizar_ITBIS", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUtilizar_ITBIS);
                this.columnManejar_3 = new global::System.Data.DataColumn("Manejar_3", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnManejar_3);
                this.columnMargenB = new global::System.Data.DataColumn("MargenB", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMargenB);
                this.columnMargenC = new global::System.Data.DataColumn("MargenC", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMargenC);
                this.columnITBIS_Descuento = new global::System.Data.DataColumn("ITBIS_Descuento", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnITBIS_Descuento);
                this.columnNoITBIS_Contado = new global::System.Data.DataColumn("NoITBIS_Contado", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNoITBIS_Contado);
                this.columnImprimir_precio = new global::System.Data.DataColumn("Imprimir_precio", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnImprimir_precio);
                this.columnPrinter_usar = new global::System.Data.DataColumn("Printer_usar", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPrinter_usar);
                this.columnFacturar_masuna = new global::System.Data.DataColumn("Facturar_masuna", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnFacturar_masuna);
                this.columnMes_email = new global::System.Data.DataColumn("Mes_email", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMes_email);
                this.columnCobrar_email = new global::System.Data.DataColumn("Cobrar_email", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCobrar_email);
                this.columnNombre_impuesto = new global::System.Data.DataColumn("Nombre_impuesto", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNombre_impuesto);
                this.columnFacturar_MAsVentanas = new global::System.Data.DataColumn("Facturar_MAsVentanas", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnFacturar_MAsVentanas);
                this.columnITBIS_SiempreActivo = new global::System.Data.DataColumn("ITBIS_SiempreActivo", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnITBIS_SiempreActivo);
                this.columnDebe_UsarVendedores = new global::System.Data.DataColumn("Debe_UsarVendedores", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDebe_UsarVendedores);
                this.columnPorcentual = new global::System.Data.DataColumn("Porcentual", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPorcentual);
                this.columnAncla_F12 = new global::System.Data.DataColumn("Ancla_F12", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAncla_F12);
                this.columnReg_patronal = new global::System.Data.DataColumn("Reg_patronal", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnReg_patronal);
                this.columnRepresentante = new global::System.Data.DataColumn("Representante", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRepresentante);
                this.columnClase_empresa = new global::System.Data.DataColumn("Clase_empresa", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnClase_empresa);
                this.columnRama_actividad = new global::System.Data.DataColumn("Rama_actividad", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRama_actividad);
                this.columnCapital_social = new global::System.Data.DataColumn("Capital_social", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCapital_social);
                this.columnHorario = new global::System.Data.DataColumn("Horario", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnHorario);
                this.columnVacaciones_inicia = new global::System.Data.DataColumn("Vacaciones_inicia", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVacaciones_inicia);
                this.columnVacaciones_termina = new global::System.Data.DataColumn("Vacaciones_termina", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVacaciones_termina);
                this.columnExencion = new global::System.Data.DataColumn("Exencion", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnExencion);
                this.columnLimite1 = new global::System.Data.DataColumn("Limite1", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLimite1);
                this.columnLimite2 = new global::System.Data.DataColumn("Limite2", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLimite2);
                this.columnAnexo1 = new global::System.Data.DataColumn("Anexo1", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAnexo1);
                this.columnAnexo2 = new global::System.Data.DataColumn("Anexo2", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAnexo2);
                this.columnPreparado = new global::System.Data.DataColumn("Preparado", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPreparado);
                this.columnAgencia_local = new global::System.Data.DataColumn("Agencia_local", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAgencia_local);
                this.columnNumero_poliza = new global::System.Data.DataColumn("Numero_poliza", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNumero_poliza);
                this.columnTipo_nomina = new global::System.Data.DataColumn("Tipo_nomina", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTipo_nomina);
                this.columnTipo_pago = new global::System.Data.DataColumn("Tipo_pago", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTipo_pago);
                this.columnNumero_testigo = new global::System.Data.DataColumn("Numero_testigo", typeof(long), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNumero_testigo);
                this.columnNombre_gerente = new global::System.Data.DataColumn("Nombre_gerente", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNombre_gerente);
                this.columnBanco = new global::System.Data.DataColumn("Banco", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnBanco);
                this.columnDedicada = new global::System.Data.DataColumn("Dedicada", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDedicada);
                this.columnAFP_Empleados = new global::System.Data.DataColumn("AFP_Empleados", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAFP_Empleados);
                this.columnAFP_Empresa = new global::System.Data.DataColumn("AFP_Empresa", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAFP_Empresa);
                this.columnTope_AFP = new global::System.Data.DataColumn("Tope_AFP", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTope_AFP);
                this.columnPorciento_IDSS = new global::System.Data.DataColumn("Porciento_IDSS", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPorciento_IDSS);
                this.columnTope_Seguro = new global::System.Data.DataColumn("Tope_Seguro", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTope_Seguro);
                this.columnRetroactivo = new global::System.Data.DataColumn("Retroactivo", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRetroactivo);
                this.columnCodigo_nomina = new global::System.Data.DataColumn("Codigo_nomina", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCodigo_nomina);
                this.columnCuenta_debitar = new global::System.Data.DataColumn("Cuenta_debitar", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCuenta_debitar);
                this.columnCuenta_leon = new global::System.Data.DataColumn("Cuenta_leon", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCuenta_leon);
                this.columnLimite3 = new global::System.Data.DataColumn("Limite3", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLimite3);
                this.columnAnexo3 = new global::System.Data.DataColumn("Anexo3", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAnexo3);
                this.columnCarta_atencion = new global::System.Data.DataColumn("Carta_atencion", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCarta_atencion);
                this.columnGerente_general = new global::System.Data.DataColumn("Gerente_general", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnGerente_general);
                this.columnVacaciones_colectivas = new global::System.Data.DataColumn("Vacaciones_colectivas", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnVacaciones_colectivas);
                this.columnNombre_administrador = new global::System.Data.DataColumn("Nombre_administrador", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNombre_administrador);
                this.columnARS_Empleados = new global::System.Data.DataColumn("ARS_Empleados", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnARS_Empleados);
                this.columnARS_Empresa = new global::System.Data.DataColumn("ARS_Empresa", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnARS_Empresa);
                this.columnTope_ARS = new global::System.Data.DataColumn("Tope_ARS", typeof(float), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTope_ARS);
                this.columnUsar_codigoBarraUnico = new global::System.Data.DataColumn("Usar_codigoBarraUnico", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUsar_codigoBarraUnico);
                this.columnFondos_caja = new global::System.Data.DataColumn("Fondos_caja", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnFondos_caja);
                this.columnEtiqueta_joyeria = new global::System.Data.DataColumn("Etiqueta_joyeria", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEtiqueta_joyeria);
                this.columnContrato_clientes = new global::System.Data.DataColumn("Contrato_clientes", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnContrato_clientes);
                this.columnUsar_ArchivoNCF = new global::System.Data.DataColumn("Usar_ArchivoNCF", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUsar_ArchivoNCF);
                this.columnRuta_NCF = new global::System.Data.DataColumn("Ruta_NCF", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRuta_NCF);
                this.columnNo_detallarCotizados = new global::System.Data.DataColumn("No_detallarCotizados", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNo_detallarCotizados);
                this.columnPedirCantidadPuntoV = new global::System.Data.DataColumn("PedirCantidadPuntoV", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPedirCantidadPuntoV);
                this.columnSoloActivosCxC = new global::System.Data.DataColumn("SoloActivosCxC", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnSoloActivosCxC);
                this.columnMes_Autofacturacion = new global::System.Data.DataColumn("Mes_Autofacturacion", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMes_Autofacturacion);
                this.columnRetenciones_alMes = new global::System.Data.DataColumn("Retenciones_alMes", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnRetenciones_alMes);
                this.columnAno_autofacturacion = new global::System.Data.DataColumn("Ano_autofacturacion", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnAno_autofacturacion);
                this.columnCadaCuantoLadoRojo = new global::System.Data.DataColumn("CadaCuantoLadoRojo", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCadaCuantoLadoRojo);
                this.columnContadorLadoAzul = new global::System.Data.DataColumn("ContadorLadoAzul", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnContadorLadoAzul);
                this.columnContadorRojo = new global::System.Data.DataColumn("ContadorRojo", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnContadorRojo);
                this.columnCantidadRojo = new global::System.Data.DataColumn("CantidadRojo", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCantidadRojo);
                this.columnMostrarArticulos = new global::System.Data.DataColumn("MostrarArticulos", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMostrarArticulos);
                this.columnEmpezar_Turno1 = new global::System.Data.DataColumn("Empezar_Turno1", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnEmpezar_Turno1);
                this.columnNoImprimirCreditoPuntoV = new global::System.Data.DataColumn("NoImprimirCreditoPuntoV", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNoImprimirCreditoPuntoV);
                this.columnNoFacturarArticulosSinExistencia = new global::System.Data.DataColumn("NoFacturarArticulosSinExistencia", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNoFacturarArticulosSinExistencia);
                this.columnPedirAutorizacionConFacturasVencidas = new global::System.Data.DataColumn("PedirAutorizacionConFacturasVencidas", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPedirAutorizacionConFacturasVencidas);
                this.columnNoModificarFacturas = new global::System.Data.DataColumn("NoModificarFacturas", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNoModificarFacturas);
                this.columnPorMayorPorDefecto = new global::System.Data.DataColumn("PorMayorPorDefecto", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPorMayorPorDefecto);
                this.columnNoVenderPostador = new global::System.Data.DataColumn("NoVenderPostador", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNoVenderPostador);
                this.columnLinea_puntoVenta = new global::System.Data.DataColumn("Linea_puntoVenta", typeof(short), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnLinea_puntoVenta);
                this.columnGuardar_bitacora = new global::System.Data.DataColumn("Guardar_bitacora", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnGuardar_bitacora);
                this.columnNoUsarTurnosEnCuadre = new global::System.Data.DataColumn("NoUsarTurnosEnCuadre", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnNoUsarTurnosEnCuadre);
                this.columnPor_cada = new global::System.Data.DataColumn("Por_cada", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPor_cada);
                this.columnCantidad_puntos = new global::System.Data.DataColumn("Cantidad_puntos", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCantidad_puntos);
                this.columnFacturar_sinExistencia = new global::System.Data.DataColumn("Facturar_sinExistencia", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnFacturar_sinExistencia);
                this.columnTipoNomina = new global::System.Data.DataColumn("TipoNomina", typeof(string), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnTipoNomina);
                this.columnDias_gracia = new global::System.Data.DataColumn("Dias_gracia", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDias_gracia);
                this.columnDias_gracia_mora = new global::System.Data.DataColumn("Dias_gracia_mora", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDias_gracia_mora);
                this.columnPorciento_mora = new global::System.Data.DataColumn("Porciento_mora", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPorciento_mora);
                this.columnDescuento_maximo = new global::System.Data.DataColumn("Descuento_maximo", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDescuento_maximo);
                this.columnPorciento_financiamiento = new global::System.Data.DataColumn("Porciento_financiamiento", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPorciento_financiamiento);
                this.columnMora_facturas = new global::System.Data.DataColumn("Mora_facturas", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMora_facturas);
                this.columnUsar_propina = new global::System.Data.DataColumn("Usar_propina", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnUsar_propina);
                this.columnPorciento_propina = new global::System.Data.DataColumn("Porciento_propina", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnPorciento_propina);
                this.columnMaximo_sucursales = new global::System.Data.DataColumn("Maximo_sucursales", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMaximo_sucursales);
                this.columnMonto_cuota = new global::System.Data.DataColumn("Monto_cuota", typeof(double), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnMonto_cuota);
                this.columnCuota_pagada = new global::System.Data.DataColumn("Cuota_pagada", typeof(bool), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnCuota_pagada);
                this.columnDia_pago = new global::System.Data.DataColumn("Dia_pago", typeof(int), null, global::System.Data.MappingType.Element);
                base.Columns.Add(this.columnDia_pago);
                this.columnNombre_empresa.MaxLength = 40;
                this.columnComentario.MaxLength = 60;
                this.columnDireccion.MaxLength = 40;
                this.columnCiudad.MaxLength = 25;
                this.columnTelefono1.MaxLength = 12;
                this.columnTelefono2.MaxLength = 12;
                this.columnFax.MaxLength = 12;
                this.columnRNC.MaxLength = 15;
                this.columnEslogan.MaxLength = 50;
                this.columnComentario1.MaxLength = 55;
                this.columnComentario2.MaxLength = 55;
                this.columnComentario3.MaxLength = 55;
                this.columnPosicion.MaxLength = 1;
                this.columnImagen.MaxLength = 80;
                this.columnTipoFactura.MaxLength = 1;
                this.columnLetra1.MaxLength = 1;
                this.columnLetra2.MaxLength = 1;
                this.columnLetra3.MaxLength = 1;
                this.columnLetra4.MaxLength = 1;
                this.columnLetra5.MaxLength = 1;
                this.columnLetra6.MaxLength = 1;
                this.columnLetra7.MaxLength = 1;
                this.columnLetra8.MaxLength = 1;
                this.columnLetra9.MaxLength = 1;
                this.columnLetra10.MaxLength = 1;
                this.columnTipoCotizacion.MaxLength = 1;
                this.columnPrinter_usar.MaxLength = 1;
                this.columnNombre_impuesto.MaxLength = 8;
                this.columnReg_patronal.MaxLength = 15;
                this.columnRepresentante.MaxLength = 30;
                this.columnClase_empresa.MaxLength = 15;
                this.columnRama_actividad.MaxLength = 1;
                this.columnHorario.MaxLength = 13;
                this.columnVacaciones_inicia.MaxLength = 5;
                this.columnVacaciones_termina.MaxLength = 5;
                this.columnPreparado.MaxLength = 30;
                this.columnAgencia_local.MaxLength = 25;
                this.columnTipo_nomina.MaxLength = 1;
                this.columnTipo_pago.MaxLength = 1;
                this.columnNombre_gerente.MaxLength = 30;
                this.columnBanco.MaxLength = 3;
                this.columnDedicada.MaxLength = 55;
                this.columnCuenta_debitar.MaxLength = 13;
                this.columnCarta_atencion.MaxLength = 30;
                this.columnGerente_general.MaxLength = 30;
                this.columnNombre_administrador.MaxLength = 30;
                this.columnRuta_NCF.MaxLength = 60;
                this.columnTipoNomina.MaxLength = 1;
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")]
            public Datos_EmpresaRow NewDatos_EmpresaRow() {
                return ((Datos_EmpresaRow)(this.NewRow()));
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")]
            protected override global::System.Data.DataRow NewRowFromBuilder(global::System.Data.DataRowBuilder builder) {
                return new Datos_EmpresaRow(builder);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")]
            protected override global::System.Type GetRowType() {
                return typeof(Datos_EmpresaRow);
            }
            
            [global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
            [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")]
            protected override void OnRowChanged(global::System.Data.DataRowChangeEventArgs e) {
                base.OnRowChanged(e);
                if ((this.Datos_EmpresaRowChanged != null)) {
                    this.Datos_EmpresaRowChanged(this, new Datos_EmpresaRowChangeEvent(((Datos_EmpresaRow)(e.Row)), e.Action));
                }
            }
        }
    }
}

#pragma warning restore 1591
