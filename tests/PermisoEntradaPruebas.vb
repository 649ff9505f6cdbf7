''' <summary>One test a job of the program, as Form1 and the permit form join them.</summary>
Public Class PermisoEntradaPruebas
    Inherits Prueba

    ''' <summary>
    ''' The user fields are filled by the first Form1's load in Preparar, so they describe the demo
    ''' user before this test does anything; the permission ids must be exactly "1" then "11", in
    ''' that order.
    ''' </summary>
    <Test> Public Sub Inicio_FirmaAlUsuarioDemoYFijaSusRoles()
        Assert.AreEqual("640", PAR_ValidaUsuario.nidusuario)
        Assert.AreEqual("208", PAR_ValidaUsuario.nidempresa)
        Assert.AreEqual("1", PAR_TRA)
        Assert.AreEqual("1", PAR_NAV)
        Assert.IsNotEmpty(PAR_ValidaUsuario.NEmpresa)
        CollectionAssert.AreEqual({"1", "11"}, PAR_ValidaUsuario.usuarioPermisos.Select(Function(p) p.nidpermisos))
        ' Deleting usuarios.xml from this test's own data folder (copied in Preparar) makes the
        ' second Form1's sign-in fail, and Reloj_Tick closes the resulting message box and keeps
        ' its text in Mensajes for the check below.
        File.Delete(Path.Combine(Datos, "usuarios.xml"))
        Call New Form1().Show()
        Application.DoEvents()
        Assert.IsTrue(Mensajes.Exists(Function(m) m.StartsWith("No se pudo iniciar la sesión: ") And m.Contains("usuarios.xml")))
    End Sub

    ''' <summary>
    ''' Button1 opens the permit form with its capture fields locked, and only Nuevo moves it to
    ''' DOCUMENTO_EN_CAPTURA and unlocks them.
    ''' </summary>
    <Test> Public Sub Grabar_AbreUnFormularioQueNuevoDejaEnCaptura()
        Dim f = Abrir(Inicio.Button1)
        Assert.IsFalse(f.txtCapitan.Enabled)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        Assert.AreEqual(enumEstadoDeDocumento.DOCUMENTO_EN_CAPTURA, f.gEstadoDocumentoActual)
        Assert.AreEqual("Nuevo", f.txtEstado.Text)
        Assert.AreEqual("En Elaboración", f.txtCodigo.Text)
        Assert.AreEqual(PAR_ValidaUsuario.NUsuario, f.txtEmisor.Text)
        Assert.IsTrue(f.txtCapitan.Enabled)
        Assert.IsTrue(f.BarraSuperior1.tlbarBtnGrabar.Enabled)
    End Sub

    <Test> Public Sub Catalogos_LlenanLasListas()
        Dim f = Abrir(Inicio.Button1)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        ' Each catalog table must have rows once Nuevo has run; passing TableName as the message
        ' makes a failure name the empty table.
        For Each tabla In {f.DS_Auxiliar1.PUERTOS, f.DS_Auxiliar1.MUELLES, f.DS_Auxiliar1.PAISES, f.DS_Auxiliar1.BUQUES, f.DS_Auxiliar1.TIPOS_BUQUES, f.DS_Auxiliar1.EMP_REMOLCADORES}
            Assert.IsNotEmpty(tabla.Rows, tabla.TableName)
        Next
        ' Setting Value by code must show the catalog description as Text, e.g. code "BUQ002"
        ' shows "MAERSK KOLKATA" and "LR" shows "LIBERIA".
        f.txtBuque.Value = "BUQ002"
        f.txtmuelle.Value = "M05"
        f.txtBandera.Value = "LR"
        f.txtRemolcadores.Value = "3"
        Assert.AreEqual("MAERSK KOLKATA", f.txtBuque.Text)
        Assert.AreEqual("MUELLE 5 USOS MULTIPLES", f.txtmuelle.Text)
        Assert.AreEqual("LIBERIA", f.txtBandera.Text)
        Assert.AreEqual("REMOLQUES DEL GOLFO", f.txtRemolcadores.Text)
    End Sub

    <Test> Public Sub Viaje_LlenaLosCamposDelViajeElegido()
        Dim f = Abrir(Inicio.Button1)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        ' The index is zero-based, so 1 makes Reloj_Tick select the second item of lstViajes in
        ' Dialog1; Capturar leaves it at 0, which is why saved permits show MSC ANNA rather than
        ' MAERSK KOLKATA.
        ElegirViaje = 1
        f.buscaViaje.PerformClick()
        Assert.AreEqual("1502", f.txtViaje.Text)
        Assert.AreEqual("MAERSK KOLKATA", f.txtBuque.Text)
        Assert.AreEqual("LIBERIA", f.txtBandera.Text)
        Assert.AreEqual(f.txtcaladoproa.Value, f.txtcaladopopa.Value)
        Assert.IsNotEmpty(f.txtTRB.Text)
        Assert.IsNotEmpty(f.txtTRN.Text)
        Assert.IsInstanceOf(Of Date)(f.txtETA.Value)
        Assert.IsInstanceOf(Of Date)(f.txtETF.Value)
        Assert.AreEqual(PAR_ValidaUsuario.NEmpresa, f.txtNaviera.Text)
        ' Once a voyage fills the ship, the field becomes read-only.
        Assert.IsTrue(f.txtBuque.ReadOnly)
    End Sub

    <Test> Public Sub UltimosPuertos_CopianElCodigoDelPuertoElegido()
        Dim f = Abrir(Inicio.Button1)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        ' AgregarPuerto types the date first, which creates the row, and then the port into that
        ' row, at RowCount - 2 because the new-row placeholder stays last.
        AgregarPuerto(f, "VERACRUZ", "10/04/2024")
        Assert.AreEqual(1, f.gridUltimosPuertos.Rows.Count)
        Assert.AreEqual("MXVER", f.gridUltimosPuertos.Rows(0).Cells("NIDPUERTO").Value)
        Assert.AreEqual("VERACRUZ", f.gridUltimosPuertos.Rows(0).Cells("PUERTO").Text)
        ' A VB date literal is month/day, so "10/04/2024" typed into the cell must be read as 10
        ' April.
        Assert.AreEqual(#4/10/2024#, f.gridUltimosPuertos.Rows(0).Cells("FECHA").Value)
    End Sub

    ''' <summary>
    ''' The first Grabar creates the document, numbered 7506 by the store; the second Grabar must
    ''' update that same document rather than create another.
    ''' </summary>
    <Test> Public Sub Grabar_CreaElDocumentoYLuegoLoActualiza()
        Dim f = Capturar()
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        CollectionAssert.Contains(Mensajes, "Documento creado con éxito, No olvide Firmar")
        Assert.AreEqual("7506", f.gobjEJBDocumento.nid)
        Assert.AreEqual(enumEstadoDeDocumento.DOCUMENTO_PRECARGADO, f.gEstadoDocumentoActual)
        Assert.AreEqual("Precargado", f.txtEstado.Text)
        Assert.AreEqual("COLIMA", f.txtEdo.Text)
        Assert.AreEqual("JUAN PEREZ", Almacenado("7506").captpermisoentrada(0).capitan)
        f.txtCapitan.Text = "PEDRO LOPEZ"
        f.UcArchivos1.agregarArchivo(Archivo("anexo.txt", "Lista de tripulantes"))
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        CollectionAssert.Contains(Mensajes, "Documento actualizado, No olvide Firmar")
        Dim permiso = Almacenado("7506").captpermisoentrada(0)
        Assert.AreEqual("PEDRO LOPEZ", permiso.capitan)
        Assert.AreEqual("COLIMA", permiso.estado)
        ' MANZANILLO, typed into the grid by Capturar, is stored as port code MXZLO.
        Assert.AreEqual("MXZLO", permiso.captUltimosPuertos(0).nidpuerto)
        ' No 7507.xml means the second save did not create a second document.
        Assert.IsFalse(File.Exists(Path.Combine(Datos, "documentos", "7507.xml")))
    End Sub

    ''' <summary>
    ''' Capturar has already attached anexo.txt, so one more file makes two, and index 1 must hold
    ''' the file added here, so the order of addition is kept.
    ''' </summary>
    <Test> Public Sub Archivos_SeGuardanConElDocumento()
        Dim f = Capturar()
        f.UcArchivos1.agregarArchivo(Archivo("manifiesto.txt", "Manifiesto de carga"))
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        Dim archivos = Almacenado("7506").relacion_Archivos
        Assert.AreEqual(2, archivos.Length)
        Assert.AreEqual("Manifiesto de carga", Text.Encoding.UTF8.GetString(archivos(1).archivo))
        Assert.AreEqual(2, f.UcArchivos1.Cuantos)
    End Sub

    <Test> Public Sub Pago_SeEligeSeGuardaYSeVe()
        Dim f = Capturar()
        ' Capturar sets ArchivoElegido to the path of pago.txt, which Reloj_Tick types into the
        ' file dialog; the comparison uses ToUpper so that letter case is ignored.
        Assert.AreEqual(ArchivoElegido.ToUpper, f.txtArchivo.Text.ToUpper)
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        Assert.AreEqual("Recibo 778899", Text.Encoding.UTF8.GetString(Almacenado("7506").captpermisoentrada(0).archivo))
        ' Clic selects the tab holding the button first; the file dialog opens again and is
        ' answered with the same file before btnverpago shows its content in the "Contenido
        ' Archivo" window.
        Clic(f.btnbuscararchivo)
        Clic(f.btnverpago)
        Dim ventana = Application.OpenForms.Cast(Of Form).Single(Function(v) v.Text = "Contenido Archivo")
        Assert.AreEqual("Recibo 778899", ventana.Controls(0).Text)
    End Sub

    ''' <summary>
    ''' GrabarPermiso leaves document 7506 in the store, and Button2 opens it, so every value below
    ''' must come back from storage.
    ''' </summary>
    <Test> Public Sub Cargar_MuestraElDocumento7506()
        GrabarPermiso()
        Dim f = Abrir(Inicio.Button2)
        Assert.AreEqual("10-30-7506", f.txtCodigo.Text)
        Assert.AreEqual("Precargado", f.txtEstado.Text)
        Assert.AreEqual("JUAN PEREZ", f.txtCapitan.Text)
        Assert.AreEqual("MSC ANNA", f.txtBuque.Text)
        Assert.AreEqual("COLIMA", f.txtEdo.Text)
        Assert.AreEqual(1, f.gridUltimosPuertos.Rows.Count)
        Assert.AreEqual(1, f.UcArchivos1.Cuantos)
        Assert.IsTrue(f.BarraSuperior1.tlbarBtnAprobar.Enabled)
    End Sub

    ''' <summary>
    ''' A successful approval raises no message box, sets Aprobado both on the form and in the
    ''' store, records a signature and locks capture.
    ''' </summary>
    <Test> Public Sub Aprobar_FirmaYDejaElDocumentoAprobado()
        GrabarPermiso()
        Dim f = Abrir(Inicio.Button2)
        Pulsar(f.BarraSuperior1.tlbarBtnAprobar)
        Assert.IsEmpty(Mensajes)
        Assert.AreEqual("Aprobado", f.txtEstado.Text)
        Assert.AreEqual(enumEstadoDeDocumento.APROBADO, f.gEstadoDocumentoActual)
        Assert.AreEqual(CInt(enumEstadoDeDocumento.APROBADO), Almacenado("7506").nidestado_documento)
        ' Before approval FirmaConsulta gives no signature (see
        ' Aprobar_SeDetieneEnElPasoQueFalla), so this text must have been written by the approval.
        StringAssert.StartsWith("Firmado digitalmente", WS_WSEDIV2ControlEJB.FirmaConsulta("7506"))
        Assert.IsFalse(f.txtCapitan.Enabled)
    End Sub

    <Test> Public Sub Rechazar_DejaElDocumentoRechazado()
        GrabarPermiso()
        Dim f = Abrir(Inicio.Button2)
        Pulsar(f.BarraSuperior1.tlbarBtnRechazar)
        Assert.AreEqual("Rechazado", f.txtEstado.Text)
        Assert.AreEqual(enumEstadoDeDocumento.DOCUMENTO_RECHAZADO, f.gEstadoDocumentoActual)
        Assert.AreEqual(CInt(enumEstadoDeDocumento.DOCUMENTO_RECHAZADO), Almacenado("7506").nidestado_documento)
        Assert.IsFalse(f.BarraSuperior1.tlbarBtnAprobar.Enabled)
    End Sub

    <Test> Public Sub Imprimir_MuestraElReporteConLosValoresDelPermiso()
        GrabarPermiso()
        Dim f = Abrir(Inicio.Button2)
        Pulsar(f.BarraSuperior1.tlbarBtnImpresion)
        ' The viewer's Text holds "name: value" entries; expedienteFirma must match the form's own
        ' firmaReportes.
        Dim reporte = Application.OpenForms.OfType(Of FormaDeImpresion).Single.CrystalReportViewer1.Text
        StringAssert.Contains("capitan: JUAN PEREZ", reporte)
        StringAssert.Contains("bandera: PANAMA", reporte)
        StringAssert.Contains("nombreBuque: MSC ANNA", reporte)
        StringAssert.Contains("codigoDocumento: 10-30-7506", reporte)
        StringAssert.Contains("expedienteFirma: " & f.firmaReportes, reporte)
    End Sub

    ''' <summary>
    ''' Counts calls to ejecutarConsulta, the method the form calls on the object passed as the last
    ''' argument of Init, so the next test can check that closing refreshes it exactly once.
    ''' </summary>
    Public Class Padre
        Public Consultas As Integer
        Public Sub ejecutarConsulta()
            Consultas += 1
        End Sub
    End Class

    <Test> Public Sub Cerrar_CierraElFormularioYRefrescaAlPadre()
        GrabarPermiso()
        Dim lista As New Padre
        Dim f As New documentoCapitaniaPermisoEntrada
        ' The form is built directly instead of through Form1, so that the counting Padre can be
        ' passed to Init.
        f.Init(enumEstadoDeDocumento.DOCUMENTO_PRECARGADO, enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA, enumRolesUsuario.TRANSPORTISTA, 7506, lista)
        f.Show()
        Pulsar(f.BarraSuperior1.tlbarBtnCerrar)
        Assert.IsTrue(f.IsDisposed)
        Assert.AreEqual(1, lista.Consultas)
    End Sub

    ''' <summary>
    ''' An action passed as the last argument of Init is run at once: NUEVO with id 0 leaves a
    ''' capturable new document, and RECHAZAR on 7506 changes the stored state with no button
    ''' pressed.
    ''' </summary>
    <Test> Public Sub Init_EjecutaLaAccionInicial()
        Dim f As New documentoCapitaniaPermisoEntrada
        f.Init(enumEstadoDeDocumento.CONSULTA_MODIFICACION_REPORTES, enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA, enumRolesUsuario.TRANSPORTISTA, 0, Nothing, enumAccionesDeDocumento.NUEVO)
        Assert.AreEqual("Nuevo", f.txtEstado.Text)
        Assert.IsTrue(f.txtCapitan.Enabled)
        f.Dispose()
        GrabarPermiso()
        f = New documentoCapitaniaPermisoEntrada
        f.Init(enumEstadoDeDocumento.DOCUMENTO_PRECARGADO, enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA, enumRolesUsuario.TRANSPORTISTA, 7506, Nothing, enumAccionesDeDocumento.RECHAZAR)
        Assert.AreEqual(CInt(enumEstadoDeDocumento.DOCUMENTO_RECHAZADO), Almacenado("7506").nidestado_documento)
    End Sub

End Class
