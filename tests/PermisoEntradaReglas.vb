''' <summary>The rules and error paths that the permit's jobs rest on.</summary>
Public Class PermisoEntradaReglas
    Inherits Prueba

    ''' <summary>
    ''' Grabar on an empty new permit must mark every required field, and must leave unmarked
    ''' txtEstado and txtRef, which is required only for company "10" in the next test.
    ''' </summary>
    <Test> Public Sub ValidaCampos_MarcaCadaCampoVacioYNoGraba()
        Dim f = Abrir(Inicio.Button1)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        CollectionAssert.Contains(Mensajes, "Debe llenar todos los campos ")
        For Each campo As Control In {f.txtCapitan, f.txtBuque, f.txtTRB, f.txtnivelproteccion, f.txtEdo}
            Assert.AreEqual("Verifique este campo", f.errorProviderForm.GetError(campo), campo.Name)
        Next
        Assert.AreEqual("Se debe agregar almenos un archivo", f.errorProviderForm.GetError(f.UcArchivos1))
        Assert.AreEqual("Seleccionar lo ultimos puertos", f.errorProviderForm.GetError(f.gridUltimosPuertos))
        Assert.AreEqual("", f.errorProviderForm.GetError(f.txtEstado))
        Assert.AreEqual("", f.errorProviderForm.GetError(f.txtRef))
        ' A row with a date but no port replaces the grid's error with a different text, so an
        ' incomplete row fails the check on its own.
        Dim grid As DataGridView = f.gridUltimosPuertos
        Escribir(grid, grid.Rows(grid.NewRowIndex).Cells("FECHA"), "05/03/2024")
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        Assert.AreEqual("Verifique que los campos esten completos", f.errorProviderForm.GetError(f.gridUltimosPuertos))
        ' With no documents folder, neither of the two attempts stored anything.
        Assert.IsFalse(Directory.Exists(Path.Combine(Datos, "documentos")))
    End Sub

    ''' <summary>
    ''' Changing nidempresa and reopening 7506 shows how capture depends on the company: 208 owns it
    ''' and may edit but not txtRef, 209 sees it read-only, and "10" may edit txtRef, which is then
    ''' required.
    ''' </summary>
    <Test> Public Sub Captura_SegunEmpresaYEstadoDelDocumento()
        GrabarPermiso()
        Dim propio = Abrir(Inicio.Button2)
        Assert.IsTrue(propio.txtCapitan.Enabled)
        Assert.IsFalse(propio.txtRef.Enabled)
        propio.Close()
        PAR_ValidaUsuario.nidempresa = "209"
        Dim ajeno = Abrir(Inicio.Button2)
        Assert.IsFalse(ajeno.txtCapitan.Enabled)
        ' txtDesc stays enabled but read-only, unlike the other fields.
        Assert.IsTrue(ajeno.txtDesc.Enabled And ajeno.txtDesc.ReadOnly)
        Assert.AreEqual(Infragistics.Win.DefaultableBoolean.False, ajeno.gridUltimosPuertos.DisplayLayout.Override.AllowUpdate)
        ajeno.Close()
        PAR_ValidaUsuario.nidempresa = "10"
        Dim api = Abrir(Inicio.Button2)
        Assert.IsTrue(api.txtRef.Enabled)
        Dim guardado = File.ReadAllText(Path.Combine(Datos, "documentos", "7506.xml"))
        Pulsar(api.BarraSuperior1.tlbarBtnGrabar)
        Assert.AreEqual("Verifique este campo", api.errorProviderForm.GetError(api.txtRef))
        CollectionAssert.Contains(Mensajes, "Debe llenar todos los campos ")
        ' Comparing the stored XML before and after shows that the failed Grabar left the document
        ' untouched.
        Assert.AreEqual(guardado, File.ReadAllText(Path.Combine(Datos, "documentos", "7506.xml")))
        api.Close()
        ' Approving through the service with user 640 lets Init open an approved document, where
        ' nothing can be captured but printing stays enabled.
        WS_WSEDIV2ControlEJB.DocumentoCambiaEstado("7506", enumEstadoDeDocumento.APROBADO, "640")
        Dim aprobado As New documentoCapitaniaPermisoEntrada
        aprobado.Init(enumEstadoDeDocumento.APROBADO, enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA, enumRolesUsuario.TRANSPORTISTA, 7506)
        Assert.IsFalse(aprobado.txtCapitan.Enabled)
        Assert.IsFalse(aprobado.txtRef.Enabled)
        Assert.IsTrue(aprobado.BarraSuperior1.tlbarBtnImpresion.Enabled)
    End Sub

    ''' <summary>
    ''' For company "10", Nuevo is refused with a message, and the form keeps its query state with
    ''' capture locked.
    ''' </summary>
    <Test> Public Sub Nuevo_NoLoCreanLosMiembrosDeLaAPI()
        PAR_ValidaUsuario.nidempresa = "10"
        Dim f = Abrir(Inicio.Button1)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        CollectionAssert.Contains(Mensajes, "El Documento no debe ser creado por miembros de API")
        Assert.AreEqual(enumEstadoDeDocumento.CONSULTA_MODIFICACION_REPORTES, f.gEstadoDocumentoActual)
        Assert.IsFalse(f.txtCapitan.Enabled)
    End Sub

    ''' <summary>
    ''' The approval checks stop at the first one that fails: first an empty captain, then, with the
    ''' captain restored, the document assigned to user 641; neither attempt changes the state or
    ''' stores a signature.
    ''' </summary>
    <Test> Public Sub Aprobar_SeDetieneEnElPasoQueFalla()
        GrabarPermiso()
        Dim f = Abrir(Inicio.Button2)
        f.txtCapitan.Text = ""
        Pulsar(f.BarraSuperior1.tlbarBtnAprobar)
        CollectionAssert.Contains(Mensajes, "El documento debe estar completo en su información, debe llenar todos los campos")
        f.txtCapitan.Text = "JUAN PEREZ"
        WS_WSEDIV2ControlEJB.DocumentoAsigna("7506", "208", "641")
        Pulsar(f.BarraSuperior1.tlbarBtnAprobar)
        CollectionAssert.Contains(Mensajes, "El documento esta siendo operado por otro usuario")
        Assert.AreEqual(enumEstadoDeDocumento.DOCUMENTO_PRECARGADO, f.gEstadoDocumentoActual)
        Assert.AreEqual(CInt(enumEstadoDeDocumento.DOCUMENTO_PRECARGADO), Almacenado("7506").nidestado_documento)
        Assert.IsNull(WS_WSEDIV2ControlEJB.FirmaConsulta("7506"))
    End Sub

    ''' <summary>
    ''' An id the service does not hold shows an error message and leaves the code field empty.
    ''' </summary>
    <Test> Public Sub ObtenerDocumento_QueElServicioNoTieneMuestraElError()
        Dim f As New documentoCapitaniaPermisoEntrada
        f.Init(enumEstadoDeDocumento.DOCUMENTO_PRECARGADO, enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA, enumRolesUsuario.TRANSPORTISTA, 9999)
        CollectionAssert.Contains(Mensajes, "No existe el documento 9999")
        Assert.AreEqual("", f.txtCodigo.Text)
    End Sub

End Class
