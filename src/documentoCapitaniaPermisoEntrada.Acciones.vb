' Runs the workflow of one document form that records a vessel's arrival data: capture, save,
' approval, rejection and printing. Init loads or prepares the document, sets control and toolbar
' states, and then runs an optional first action. The toolbar handlers at the end call the same
' Nuevo, Guardar, Aprobar, Rechazar and imprimirDocumento routines. Every routine works on the
' shared document object gobjEJBDocumento and the state field gEstadoDocumentoActual, and most
' finish by recomputing buttons and editable fields from that state. Option Strict Off lets
' late-bound members such as objParent and implicit type conversions compile.
Option Compare Text
Option Strict Off
Option Explicit On
Imports MdlGeneralesEX

Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    ''' <summary>
    ''' Must run before any other routine, because it sets the message controller, parent, state,
    ''' role and document type that they all read. The order matters: controls are cleared, then the
    ''' document is loaded and shown, then every input is disabled and buttons are set. Only then
    ''' does habilitarDeshabilitarCaptura re-enable what the state and role allow. The first action
    ''' runs last so it sees that final state. Any exception shows the coded message with the
    ''' document code.
    ''' </summary>
    Public Sub Init(ByVal penumEstadoDoc As MdlGeneralesEX.mdlGenerales.enumEstadoDeDocumento, _
     ByVal pTipoDocumento As MdlGeneralesEX.mdlGenerales.enumTipoDocumento, _
     ByVal pTipoRolDocumento As MdlGeneralesEX.mdlGenerales.enumRolesUsuario, _
     Optional ByVal pObjDocumento As Integer = 0, _
     Optional ByVal pParent As Object = Nothing, _
     Optional ByVal penumAccionInicialDeDocumento As MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento = MdlGeneralesEX.mdlGenerales.enumAccionesDeDocumento.SOLO_MOSTRAR)


        ' The new controller is replaced by the instance ActualizaControlMensajes returns. The
        ' role checks below compare against its RespuestaCorrecta.
        PAR_ControlMensajes = New MdlGeneralesEX.clControlMensajes
        PAR_ControlMensajes = PAR_ControlMensajes.ActualizaControlMensajes()

        objParent = pParent

        ' Sets the root to the process working directory; imprimirDocumento later overwrites it
        ' with the application startup path.
        PAR_DIRECTORIOROOT = System.IO.Directory.GetCurrentDirectory

        Try
            mdlGenerales.limpiarControles(Me)

            gEstadoDocumentoActual = penumEstadoDoc
            gobjParent = pParent
            Me.pTipoRolDocumento = pTipoRolDocumento
            gTipoDocumento = pTipoDocumento
            ' In the report consultation and modification state, no document is loaded here and
            ' every control stays disabled.
            If penumEstadoDoc = mdlGenerales.enumEstadoDeDocumento.CONSULTA_MODIFICACION_REPORTES Then
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
            Else
                ' With an id of 0 the document is fetched and then shown through mostrarDatos;
                ' with any other id only obtenerDocumento runs.
                If pObjDocumento = 0 Then
                    obtenerDocumento(pObjDocumento)
                    mostrarDatos()
                Else
                    obtenerDocumento(pObjDocumento)
                End If
            End If
            ' Disabling everything first gives habilitarDeshabilitarCaptura a known starting
            ' point, so it only has to switch on what the current state permits.
            mdlGenerales.habilitaDeshabilitaControles(Me, False)  'Deshabilitar todo los campos de captura. 
            habilitaBotonesPorEstado(gEstadoDocumentoActual, Me.pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            habilitarDeshabilitarCaptura()


            ' For example, passing APROBAR opens the form and immediately runs the full approval
            ' chain in Aprobar, with all its messages. SOLO_MOSTRAR and VALIDAR add nothing beyond
            ' the setup above.
            Select Case penumAccionInicialDeDocumento
                Case mdlGenerales.enumAccionesDeDocumento.APROBAR
                    Aprobar()
                Case mdlGenerales.enumAccionesDeDocumento.AUTOASIGNAR
                    Autoasignar("", "")
                Case mdlGenerales.enumAccionesDeDocumento.COPIAR
                    Copiar()
                Case mdlGenerales.enumAccionesDeDocumento.GUARDAR
                    Guardar()
                Case mdlGenerales.enumAccionesDeDocumento.IMPRIMIR
                    imprimirDocumento()
                Case mdlGenerales.enumAccionesDeDocumento.MOSTRAR_INCIDENCIAS
                    mdlGenerales.mostrarIncidencias(gobjEJBDocumento)
                Case mdlGenerales.enumAccionesDeDocumento.NUEVO
                    Nuevo()
                Case mdlGenerales.enumAccionesDeDocumento.RECHAZAR
                    Rechazar()
                Case mdlGenerales.enumAccionesDeDocumento.SOLO_MOSTRAR
                Case mdlGenerales.enumAccionesDeDocumento.VALIDAR
            End Select
        Catch ex As Exception
            MessageBox.Show("´Código(3):Problema al cargar el documento, Informe al administrador del sistema documento:" & gobjEJBDocumento.codigo_de_documento)
        End Try
    End Sub
    ''' <summary>
    ''' Copies the loaded document into the form. With blnInicializaBloqueEncabezado set to False,
    ''' the code, creation date and status boxes keep their current contents.
    ''' </summary>
    Private Sub mostrarDatos(Optional ByVal blnInicializaBloqueEncabezado As Boolean = True)

        Dim NumeroDeArchivosRelacionados As Integer = 0
        Dim x As Integer = 0

        Try

            If blnInicializaBloqueEncabezado Then
                txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
                txtEstado.Text = gobjEJBDocumento.estado_documento
            End If
            ' Writes the form caption into the document's description and subject, so both fields
            ' take whatever title the form currently has.
            gobjEJBDocumento.descripcion = Me.Text
            gobjEJBDocumento.asunto = Me.Text

            ' Joins the first name and both surnames with single spaces; for example, parts N, P
            ' and M give "N P M".
            txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & _
              gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & _
              gobjEJBDocumento.usuario_Solicitante.apellido_Materno

            ' This assumes documentoAduanaMultiple has at least one element. If it is empty or
            ' Nothing, the outer Catch shows the error and the rest of this method is skipped.
            txtFechaEntrada.Value = gobjEJBDocumento.documentoAduanaMultiple(0).finicioOperacion

            ' Failures in each inner block are swallowed here, so a missing file list or company
            ' list does not reach the outer handler.
            Try
                NumeroDeArchivosRelacionados = gobjEJBDocumento.relacion_Archivos.Length
                For x = 0 To NumeroDeArchivosRelacionados - 1
                Next
            Catch ex As Exception
            End Try
            Try
                ' A Nothing company list is tested explicitly. An empty array gives a length of 0,
                ' so the loop runs zero times.
                If gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas Is Nothing Then
                Else
                    NumeroDeArchivosRelacionados = gobjEJBDocumento.documentoAduanaMultiple(0).aduanaMultipleEmpresas.Length
                    x = 0
                    For x = 0 To NumeroDeArchivosRelacionados - 1
                    Next
                End If
            Catch ex As Exception
            End Try

        Catch ex As Exception
            ' Any other failure is shown as the raw exception message, and the fields set after
            ' the failing line stay unchanged.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets which inputs are editable, based on gEstadoDocumentoActual, the user's role and the
    ''' user's company. In capture or preloaded state with the required role, a user from the owning
    ''' company gets every control enabled. A user from another company gets controls disabled
    ''' except the description box, the attachment control and the ports grid, which stay viewable
    ''' but not editable.
    ''' </summary>
    Protected Sub habilitarDeshabilitarCaptura() Implements MdlGeneralesEX.MFB.habilitarDeshabilitarCaptura
        If (gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_EN_CAPTURA Or _
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO) And _
            mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then

            Dim bIssameCia As Boolean
            ' Ownership test: the document's company id must equal the logged-in user's company
            ' id.
            bIssameCia = gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            If bIssameCia Then
                mdlGenerales.habilitaDeshabilitaControles(Me, True)
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)

            Else
                mdlGenerales.habilitaDeshabilitaControles(Me, False)
                habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                ' Enabled plus ReadOnly lets the user scroll and select the description text
                ' without changing it.
                txtDesc.Enabled = True
                txtDesc.ReadOnly = True

                UcArchivos1.paraVisualizar()
                gridUltimosPuertos.Enabled = True

                ' The grid is enabled just above, so AllowUpdate False on its override is what
                ' keeps its rows from being edited.
                gridUltimosPuertos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False


            End If
        ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.EN_PROCESO_ENVIO_SIVIA Or _
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.EN_PROCESO_APROBACION Or _
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.APROBADO Or _
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.ENVIADO_SIVIA Or _
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO Or _
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_RECHAZADO Or _
        gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.REPORTES_EN_MODIFICACION Then

            'Validar si es aprobado se habilita impresion
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.APROBADO And PAR_ValidaUsuario.nidempresa.Equals("10") Then
                BarraSuperior1.tlbarBtnImpresion.Enabled = True
            End If

            ' Reached for the listed in-process, approved, sent, rejected and report states. A
            ' preloaded document also lands here when the role test of the first branch fails, so
            ' such users see it read-only.
            UcArchivos1.paraVisualizar()
            gridUltimosPuertos.Enabled = True
            gridUltimosPuertos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            txtDesc.Enabled = True
            txtDesc.ReadOnly = True


        ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.REPORTES_EN_MODIFICACION And mdlGenerales.tieneElRolUsuario(pTipoRolDocumento).Equals(PAR_ControlMensajes.RespuestaCorrecta) Then


        End If

        ' Whichever branch ran, the code, sender, status, creation date and voyage fields always
        ' end disabled.
        txtCodigo.Enabled = False
        txtEmisor.Enabled = False
        txtEstado.Enabled = False
        dtpFechaDeCreacion.Enabled = False
        txtViaje.Enabled = False
        ' Reference, alphanumeric reference and amount are editable only when the user's company
        ' id equals "10" and the document is preloaded; every other combination disables them.
        If PAR_ValidaUsuario.nidempresa.Equals("10") And gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO Then
            txtRef.Enabled = True
            txtRefAlfa.Enabled = True
            txtImporte.Enabled = True

        Else
            txtRef.Enabled = False
            txtRefAlfa.Enabled = False
            txtImporte.Enabled = False

        End If




    End Sub

    Public Sub Nuevo()
        ' The current document is replaced only after the permission check, so a denied user
        ' keeps the document on screen.
        If mdlGenerales.validaPermisoDeCreacion(mdlGenerales.enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA) Then
            ' The new object takes the user's company id, so the ownership test in
            ' habilitarDeshabilitarCaptura passes for its creator.
            gobjEJBDocumento = New MdlGeneralesEX.WSEDIV2ControlEJB.ClsDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            mdlGenerales.habilitaDeshabilitaControles(Me, True)
            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_EN_CAPTURA
            ' Clearing comes after enabling. The header boxes then get placeholder texts, because
            ' no code exists until the first save.
            mdlGenerales.limpiarControles(Me)
            ' The entry date picker rejects dates before the current day.
            txtFechaEntrada.MinDate = Today
            txtEmisor.Text = PAR_ValidaUsuario.NUsuario
            txtEstado.Text = "Nuevo"
            txtCodigo.Text = "En Elaboración"
            ' Hides the left and right navigation buttons while a new document is being captured.
            BarraSuperior1.tlbarBtnIzq.Visible = False
            BarraSuperior1.tlbarBtnDer.Visible = False
            habilitarDeshabilitarCaptura()
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
            buscaViaje.Enabled = True
        Else
            MsgBox("El Documento no debe ser creado por miembros de API")
        End If
        ' EnlazarControles runs on both paths, including after creation was denied.
        EnlazarControles()
    End Sub

    ''' <summary>
    ''' Each step runs only if the one before it returned True, and each failure shows its own
    ''' message. The state becomes APROBADO only after validation, the lock check in
    ''' validaAutoAsignacion(False), the save, the digital signature and the flow change all
    ''' succeed. The flow change uses the user's company and user id.
    ''' </summary>
    Public Sub Aprobar()
        Dim strMensajeResultadoValidacion As String
        strMensajeResultadoValidacion = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If validaAutoAsignacion(False) Then
                If actualizacionDeDocumento() Then
                    If firmarDocumentoDigitalmente() Then
                        If ControlDeFlujos(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario) Then
                            ' The document object, the status text and gEstadoDocumentoActual are
                            ' all set to approved, so the two calls at the end see the new state.
                            gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.APROBADO
                            txtEstado.Text = "Aprobado"
                            gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.APROBADO

                            mdlGenerales.habilitaDeshabilitaControles(Me, False)
                        Else
                            MsgBox("Problema con el Cambio de Flujo")
                        End If
                    Else
                        MsgBox("Error al firmar digitalmente el documento")
                    End If
                Else
                    MsgBox("Error en la Actualización Antes del Firmado")
                End If
            Else
                MsgBox("El documento esta siendo operado por otro usuario")
            End If
        Else
            MsgBox("El documento debe estar completo en su información, debe llenar todos los campos" & strMensajeResultadoValidacion)
        End If
        ' Restoring the cursor and recomputing buttons and then fields happen on every outcome.
        ' For an approved document, the field pass takes the read-only branch and, for company
        ' "10", enables printing.
        Me.Cursor = Cursors.Default
        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        habilitarDeshabilitarCaptura()
    End Sub

    ''' <summary>
    ''' The state decides between a first save and a later one. DOCUMENTO_EN_CAPTURA creates the
    ''' record, while a preloaded or returned-for-modification document is updated. Either success
    ''' leaves the state preloaded and sets gblnHuboCambios. Other states save nothing, but they
    ''' still reload and recompute buttons.
    ''' </summary>
    Private Sub Guardar()

        Dim strMensajeResultadoValidacion As String
        strMensajeResultadoValidacion = ""
        Me.Cursor = Cursors.WaitCursor
        If validaDatos() Then
            If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_EN_CAPTURA Then
                ''Documento De Captura se supone que es la primera vez que grabó. 
                If CrearDocumento() Then
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
                    MsgBox("Documento creado con éxito, No olvide Firmar")
                    gblnHuboCambios = True
                Else
                    ' A failed creation marks only the local object as inconsistent.
                    ' gEstadoDocumentoActual stays in capture, so the next Guardar tries creation
                    ' again.
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_INCONSISTENTE
                    MsgBox("Problemas al Crear el Documento, Verifique el Numero de Viaje")
                End If
            ElseIf gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO Or gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.REPORTES_DEVUELTOS_PARA_SU_MODIFICACION Then
                If actualizacionDeDocumento() Then
                    ''se actualiza... hasta aquí el estado del documento sigue siendo el mismo.. 
                    gobjEJBDocumento.nidestado_documento = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
                    gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
                    gblnHuboCambios = True
                    MsgBox("Documento actualizado, No olvide Firmar")
                End If
            End If
            ' Reloads by nid after every outcome of a valid save, so the form matches what
            ' obtenerDocumento returns. Only buttons are recomputed here; field editability is
            ' left as it was.
            obtenerDocumento(gobjEJBDocumento.nid)
            habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
        Else
            MsgBox("Debe llenar todos los campos " & strMensajeResultadoValidacion)
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub Copiar()
    End Sub

    ''' <summary>
    ''' Reloads the document, then fills the CrEntrada report with DS_Auxiliar1 as its data source
    ''' and one named parameter per form value, uppercasing most text. A name the report does not
    ''' define makes SetParameterValue throw, which ends in the generic message below. The report
    ''' opens in a FormaDeImpresion window shown without blocking this form.
    ''' </summary>
    Public Sub imprimirDocumento()
        Try
            Dim imprimir As New MdlGeneralesEX.FormaDeImpresion
            Dim Dcaptura As New CrEntrada

            ' The root is reset to the startup path before printing, replacing the working
            ' directory recorded in Init.
            PAR_DIRECTORIOROOT = Application.StartupPath
            ' The reload comes before the controls are read, so anything obtenerDocumento
            ' refreshes is current in the report.
            obtenerDocumento(gobjEJBDocumento.nid)

            Dcaptura.SetDataSource(DS_Auxiliar1)
            Dcaptura.SetParameterValue("bandera", Me.txtBandera.Text.ToUpper)
            Dcaptura.SetParameterValue("trb", Me.txtTRB.Value)
            Dcaptura.SetParameterValue("trn", Me.txtTRN.Value)
            Dcaptura.SetParameterValue("caladoProa", Me.txtcaladoproa.Value)
            Dcaptura.SetParameterValue("caladoPopa", Me.txtcaladopopa.Value)
            Dcaptura.SetParameterValue("codigoDocumento", Me.txtCodigo.Text)
            Dcaptura.SetParameterValue("fechaCreacion", Me.dtpFechaDeCreacion.Text)
            Dcaptura.SetParameterValue("nombreBuque", Me.txtBuque.Text.ToUpper)
            ' Builds the applicant name the same way as mostrarDatos, but in uppercase. ToString
            ' on a Nothing part throws and falls to the catch.
            Dcaptura.SetParameterValue("usuarioSolicitante", gobjEJBDocumento.usuario_Solicitante.nombre.ToString.ToUpper & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno.ToString.ToUpper & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno.ToString.ToUpper)
            Dcaptura.SetParameterValue("empresaSolicitante", gobjEJBDocumento.empresa_Solicitante.razon_Social.ToString.ToUpper)
            Dcaptura.SetParameterValue("fechamovimiento", Me.txtFechaEntrada.Text)
            Dcaptura.SetParameterValue("imo", Me.txtIMO.Value)
            Dcaptura.SetParameterValue("eslora", Me.txtEslora.Value)
            Dcaptura.SetParameterValue("manga", Me.txtManga.Value)
            Dcaptura.SetParameterValue("desc", Me.txtDesc.Text.ToUpper)
            Dcaptura.SetParameterValue("puertoregistro", Me.txtpuertoregistro.Text.ToUpper)
            Dcaptura.SetParameterValue("muelle", Me.txtmuelle.Text.ToUpper)
            Dcaptura.SetParameterValue("color", Me.txtColor.Text.ToUpper)
            Dcaptura.SetParameterValue("documento", Me.txtCodigo.Text.ToUpper)
            Dcaptura.SetParameterValue("tipoBuque", Me.txtTipodeBuque.Text.ToUpper)
            Dcaptura.SetParameterValue("remolcador", Me.txtRemolcadores.Text)
            Dcaptura.SetParameterValue("capitan", Me.txtCapitan.Text)
            Dcaptura.SetParameterValue("ETA", txtETA.Value)
            Dcaptura.SetParameterValue("ETF", txtETF.Value)
            ' The signature parameter takes whatever firmaReportes returns when the report is
            ' built.
            Dcaptura.SetParameterValue("ExpedienteFirma", firmaReportes())

            imprimir.CrystalReportViewer1.ReportSource = Dcaptura
            imprimir.Show()
        Catch ex As Exception
            MsgBox("Problemas en la informacin de Impresin, Comunique a la API para verificar")
        End Try
    End Sub

    ''' <summary>
    ''' Validates and saves before calling RechazarDocumento. The status text and field states
    ''' change only if gEstadoDocumentoActual equals DOCUMENTO_RECHAZADO after that call returns.
    ''' Buttons are recomputed on every path, including validation or save failure.
    ''' </summary>
    Public Sub Rechazar()
        If validaDatos() Then
            ''Se guarda primero 
            If actualizacionDeDocumento() Then
                RechazarDocumento()
                If gEstadoDocumentoActual = mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_RECHAZADO Then
                    habilitarDeshabilitarCaptura()
                    habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
                    txtEstado.Text = "Rechazado"
                End If


            Else
                MessageBox.Show("Error el documento no puede ser actualizado")
            End If
        Else
            MessageBox.Show("Error de Validación de datos")
        End If

        habilitaBotonesPorEstado(gEstadoDocumentoActual, pTipoRolDocumento, gTipoDocumento, gobjEJBDocumento)
    End Sub

    ''' <summary>
    ''' Each toolbar handler calls the same routine Init uses for the matching first action, so a
    ''' button click and a first action behave the same.
    ''' </summary>
    Private Sub BarraSuperior1_ApiAprobar_Click() Handles BarraSuperior1.ApiAprobar_Click
        Aprobar()
    End Sub

    Private Sub BarraSuperior1_ApiAutoasignar_Click() Handles BarraSuperior1.ApiAutoasignar_Click
    End Sub

    ''' <summary>
    ''' Closing goes through Salir rather than closing the form directly.
    ''' </summary>
    Private Sub BarraSuperior1_ApiCerrar_Click() Handles BarraSuperior1.ApiCerrar_Click
        Salir()
    End Sub

    Private Sub BarraSuperior1_ApiCopiarDocumento_Click() Handles BarraSuperior1.ApiCopiarDocumento_Click
    End Sub

    Private Sub BarraSuperior1_ApiDer_Click() Handles BarraSuperior1.ApiDer_Click
    End Sub

    Private Sub BarraSuperior1_ApiDesHacer_Click() Handles BarraSuperior1.ApiDesHacer_Click
    End Sub

    Private Sub BarraSuperior1_ApiGrabar_Click() Handles BarraSuperior1.ApiGrabar_Click
        Guardar()
    End Sub

    Private Sub BarraSuperior1_ApiImpresion_Click() Handles BarraSuperior1.ApiImpresion_Click
        imprimirDocumento()
    End Sub

    Private Sub BarraSuperior1_ApiIzq_Click() Handles BarraSuperior1.ApiIzq_Click
    End Sub

    Private Sub BarraSuperior1_ApiRechazar_Click() Handles BarraSuperior1.ApiRechazar_Click
        Rechazar()
    End Sub

    Private Sub BarraSuperior1_ApiNuevo_Click() Handles BarraSuperior1.ApiNuevo_Click
        Nuevo()
    End Sub
End Class
