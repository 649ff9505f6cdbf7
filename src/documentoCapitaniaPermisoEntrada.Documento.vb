' Captures and reloads a document of vessel particulars, billing details and a list of last ports
' called at, held in the shared gobjEJBDocumento. CrearDocumento copies the form into the first
' captpermisoentrada entry, sends it to the web service with operation "I" and an encrypted token,
' then stores each attached file. obtenerDocumento runs the other way: it clears the form, reloads
' the XML catalogs through enlazarControles, queries the document by nid and copies every field
' back into the controls. The Load handler must set gTipoDocumento before CrearDocumento writes it
' into the header. Catalogs must be bound before combo Values are assigned, and
' deshabilitaCamposDelViaje locks fields once a voyage has filled them.
Option Compare Text
Option Strict Off
Option Explicit On

Imports System.IO
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports MdlGeneralesEX.Mod_valmelix

Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

#Region " METODOS PRIVADOS "
    ''' <summary>
    ''' Returns True only when the base form produced a document nid and the service call and file
    ''' storage ran without throwing; any exception is shown in a message box and yields False.
    ''' </summary>
    Private Function CrearDocumento() As Boolean
        Dim bContinuar As Boolean = False
        Try
            Dim Indice As Integer = 0
            ' The header gets type, company, user and creation date before
            ' obtenerCodigoDeDocumento and Autoasignar run, and gTipoDocumento comes from the Load
            ' handler.
            gobjEJBDocumento.tipodocumento = gTipoDocumento
            gobjEJBDocumento.nidempresa = PAR_ValidaUsuario.nidempresa
            gobjEJBDocumento.nidusuario = PAR_ValidaUsuario.nidusuario
            ' Dates travel as text, e.g. 5 March 2024 14:07:09 becomes "2024-03-05 14:07:09"; ETA,
            ' ETF and each last-port date use the same pattern.
            gobjEJBDocumento.fechacreacion = Format(Me.dtpFechaDeCreacion.Value, "yyyy-MM-dd HH:mm:ss")
            MyBase.obtenerCodigoDeDocumento("10")
            Autoasignar(PAR_ValidaUsuario.nidempresa, PAR_ValidaUsuario.nidusuario)

            ' An empty nid after the base calls means no document was obtained: the Else branch
            ' marks the state CREADO and returns False without calling the service.
            If gobjEJBDocumento.nid <> "" Then


                ' The detail array is recreated with exactly one element, discarding any earlier
                ' entry; this method and obtenerDocumento only ever use index 0.
                ReDim gobjEJBDocumento.captpermisoentrada(0)
                gobjEJBDocumento.captpermisoentrada(0) = New WSEDIV2ControlEJB.ClsCaptPermisoEntrada

                'Mis campos
                gobjEJBDocumento.captpermisoentrada(0).armador = txtArmador.Text
                gobjEJBDocumento.captpermisoentrada(0).bandera = txtBandera.Text
                ' Editor Values are assigned straight to the detail fields; with Option Strict Off
                ' the conversion happens at run time and a failed one ends up in the Catch.
                gobjEJBDocumento.captpermisoentrada(0).caladopopa = txtcaladopopa.Value
                gobjEJBDocumento.captpermisoentrada(0).caladoproa = txtcaladoproa.Value
                gobjEJBDocumento.captpermisoentrada(0).capitan = txtCapitan.Text
                gobjEJBDocumento.captpermisoentrada(0).colorcasco = txtColor.Text
                gobjEJBDocumento.captpermisoentrada(0).descripcion = txtDesc.Text
                gobjEJBDocumento.captpermisoentrada(0).eslora = txtEslora.Value
                gobjEJBDocumento.captpermisoentrada(0).eta = Format(txtETA.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.captpermisoentrada(0).etf = Format(txtETF.Value, "yyyy-MM-dd HH:mm:ss")
                gobjEJBDocumento.captpermisoentrada(0).imo = txtIMO.Value
                gobjEJBDocumento.captpermisoentrada(0).manga = txtManga.Value
                'Agrega muelle
                gobjEJBDocumento.captpermisoentrada(0).muelle = txtmuelle.Text
                gobjEJBDocumento.captpermisoentrada(0).naviera = txtNaviera.Text
                gobjEJBDocumento.captpermisoentrada(0).toneladasbrutas = txtTRB.Value
                gobjEJBDocumento.captpermisoentrada(0).toneladasnetas = txtTRN.Value
                gobjEJBDocumento.captpermisoentrada(0).nidremolcador = txtRemolcadores.Value
                gobjEJBDocumento.captpermisoentrada(0).facturarNombre = Me.txtFac.Text
                gobjEJBDocumento.captpermisoentrada(0).rfc = Me.txtRfc.Text
                gobjEJBDocumento.captpermisoentrada(0).domicilio = Me.txtDomicilio.Text
                gobjEJBDocumento.captpermisoentrada(0).colonia = Me.txtColonia.Text
                gobjEJBDocumento.captpermisoentrada(0).cp = Me.txtCp.Text
                gobjEJBDocumento.captpermisoentrada(0).telefono = Me.txtTelefono.Text
                gobjEJBDocumento.captpermisoentrada(0).ciudad = Me.txtCiudad.Text
                gobjEJBDocumento.captpermisoentrada(0).estado = Me.txtEdo.Text
                gobjEJBDocumento.captpermisoentrada(0).refNumerica = Me.txtRef.Text
                gobjEJBDocumento.captpermisoentrada(0).refAlfanumerica = Me.txtRefAlfa.Text
                gobjEJBDocumento.captpermisoentrada(0).importe = Me.txtImporte.Text
                ' The chosen path is stored as the name and the whole file is read into memory; a
                ' missing or unreadable file throws and aborts the creation.
                If txtArchivo.Text.Length > 0 Then
                    gobjEJBDocumento.captpermisoentrada(0).nombre = txtArchivo.Text
                    gobjEJBDocumento.captpermisoentrada(0).archivo = File.ReadAllBytes(txtArchivo.Text)
                End If
                Dim objViaje As New WSEDIV2ControlEJB.ClsViajes
                ' viaje is set only when a voyage was entered; obtenerDocumento tests it for
                ' Nothing before reading vid.
                If txtViaje.Text <> "" Then
                    objViaje.vid = txtViaje.Value
                    gobjEJBDocumento.captpermisoentrada(0).viaje = objViaje
                End If

                ' buque is always sent, with the combo's displayed text as nombre and its key
                ' Value as nid.
                Dim objBuque As New WSEDIV2ControlEJB.ClsBuques
                objBuque.nombre = txtBuque.Text
                objBuque.nid = txtBuque.Value
                gobjEJBDocumento.captpermisoentrada(0).buque = objBuque

                ' Sizing with Rows.Count - 1 gives objPuertos(-1) for an empty grid, a zero-length
                ' array, so the service receives an empty list rather than Nothing.
                Dim cantidad As Integer = Me.gridUltimosPuertos.Rows.Count
                Dim x As Integer
                Dim objPuertos(Me.gridUltimosPuertos.Rows.Count - 1) As WSEDIV2ControlEJB.ClsCaptUltimosPuertos
                For x = 0 To cantidad - 1
                    objPuertos(x) = New WSEDIV2ControlEJB.ClsCaptUltimosPuertos
                    ' The port id comes from the cell Value, the name from the displayed Text, and
                    ' the date is converted then formatted like the other dates.
                    objPuertos(x).nidpuerto = Me.gridUltimosPuertos.Rows(x).Cells("NIDPUERTO").Value.ToString
                    objPuertos(x).nombrepuerto = Me.gridUltimosPuertos.Rows(x).Cells("PUERTO").Text.ToString
                    objPuertos(x).fecha = Format(Convert.ToDateTime(Me.gridUltimosPuertos.Rows(x).Cells("FECHA").Value), "yyyy-MM-dd HH:mm:ss")
                Next
                gobjEJBDocumento.captpermisoentrada(0).captUltimosPuertos = objPuertos

                gobjEJBDocumento.captpermisoentrada(0).anoconstruccion = txtaño.Value
                gobjEJBDocumento.captpermisoentrada(0).arqueobruto = txtarqueo.Value
                gobjEJBDocumento.captpermisoentrada(0).certsegint = txtcertseg.Value
                gobjEJBDocumento.captpermisoentrada(0).nivelproteccion = txtnivelproteccion.Text
                gobjEJBDocumento.captpermisoentrada(0).pesomuerto = txtPesomuerto.Value
                gobjEJBDocumento.captpermisoentrada(0).registrosinoptico = txtregistrosinoptico.Value
                gobjEJBDocumento.captpermisoentrada(0).puertoregistro = txtpuertoregistro.Value
                'Mis tipos de buques
                gobjEJBDocumento.captpermisoentrada(0).nidtipobuque = New WSEDIV2ControlEJB.ClsTiposBuques
                ' The ship type carries both the combo's key Value and its displayed text.
                gobjEJBDocumento.captpermisoentrada(0).nidtipobuque.tipo_buq = txtTipodeBuque.Value
                gobjEJBDocumento.captpermisoentrada(0).nidtipobuque.descripcion = txtTipodeBuque.Text

                'OBTENGO EL NID DEL DOCUMENTO GUARDADO
                Me.txtEstado.Text = gobjEJBDocumento.estado_documento
                Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento
                'FIN DE OBTENCION DE NID
                gobjEJBDocumento.captpermisoentrada(0).niddocumento = gobjEJBDocumento.nid

                'Creando Cifrado
                Dim objCifrado As New WSEDIV2ControlEJB.ClsCifrado
                ' The token is built over CifradoDocumento and the new nid; obtenerDocumento
                ' builds its token over CifradoDocumentoPlaneacion and the queried nid instead.
                objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)

                ' Company and user are copied into the service credential object right before each
                ' service call.
                PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                ' Only the first detail entry is sent, with "I" as the operation.
                WS_WSEDIV2ControlEJB.captPermisoEntradaDocumento(gobjEJBDocumento.captpermisoentrada(0), "I", PAR_ClsValidaUsuario, objCifrado)
                'FIN CRIPTOGRAFIA

                'Agrega Archivos
                If Me.UcArchivos1.Cuantos > 0 Then
                    For Indice = 0 To Me.UcArchivos1.Cuantos - 1
                        almacenarArchivo(Me.UcArchivos1.Descripcion(Indice), "N", Me.UcArchivos1.Descripcion(Indice))
                    Next
                End If

                bContinuar = True
            Else
                gEstadoDocumentoActual = enumEstadoDeDocumento.CREADO
                bContinuar = False

            End If


            ' The function result is set once, from bContinuar, after both branches.
            CrearDocumento = bContinuar
        Catch ex As Exception
            MsgBox(ex.Message)
            CrearDocumento = False
        End Try
    End Function

#End Region

#Region " METODOS DE LA INTERFAZ MDIPARENT "

    'SE ENLAZAN LOS CONTROLES DE DATOS A LA FUENTE DE DATOS (DATASET DE AMBIENTE)
    Private Sub enlazarControles() Implements MFB.EnlazarControles
        ' Each catalog table is cleared before ReadXml so repeated loads do not pile up rows;
        ' every file is read from the catalogos folder under the startup path, and a missing one
        ' throws out of this method.
        DS_Auxiliar1.PUERTOS.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\puertos.xml")
        'Agrega el muelle
        DS_Auxiliar1.MUELLES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\muelles.xml")
        DS_Auxiliar1.PAISES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\paises.xml")
        DS_Auxiliar1.BUQUES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\buques.xml")
        'Agrega tipos de buques
        DS_Auxiliar1.TIPOS_BUQUES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\TIPOS_BUQUES.xml")
        DS_Auxiliar1.EMP_REMOLCADORES.Clear()
        DS_Auxiliar1.ReadXml(Application.StartupPath & "\catalogos\EMP_REMOLCADORES.xml")

        '--------------DATABINDING DE LOS CONTROLES------------------------'
        Me.txtBuque.DataBind()
        ' Binding after the XML loads lets the combos see the new catalog rows; obtenerDocumento
        ' depends on this before assigning their Values.
        Me.txtmuelle.DataBind()
        Me.txtBandera.DataBind()
        Me.txtTipodeBuque.DataBind()
        Me.txtpuertoregistro.DataBind()
        Me.txtcertseg.DataBind()
        Me.txtRemolcadores.DataBind()
        Me.txtUltimosPuertos.DataBind()

    End Sub
    ''' <summary>
    ''' Any exception while filling shows its message and leaves the remaining controls blank, but
    ''' deshabilitaCamposDelViaje still runs after the Try.
    ''' </summary>
    Public Sub obtenerDocumento(ByVal nid As Integer)
        Dim objCifrado = New WSEDIV2ControlEJB.ClsCifrado
        Try
            ' Clearing first keeps values from a previously shown document out of fields the
            ' fetched one leaves empty.
            MdlGeneralesEX.mdlGenerales.limpiarControles(Me)
            enlazarControles()
            objCifrado.PCifrado = Encriptado(PAR_ControlMensajes.CifradoDocumentoPlaneacion, nid)
            PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
            PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
            ' The query result replaces the shared gobjEJBDocumento entirely.
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, objCifrado)
            Dim EstadoDocumento As enumEstadoDeDocumento
            EstadoDocumento = gobjEJBDocumento.estado_documento
            ' Here the state's description is shown, while CrearDocumento shows the
            ' estado_documento value itself.
            Me.txtEstado.Text = gobjEJBDocumento.descripcion_estado_documento
            Me.txtCodigo.Text = gobjEJBDocumento.codigo_de_documento

            Me.dtpFechaDeCreacion.Value = gobjEJBDocumento.fechacreacion
            ' The issuer is shown as nombre, apellido paterno and apellido materno joined by
            ' single spaces.
            Me.txtEmisor.Text = gobjEJBDocumento.usuario_Solicitante.nombre & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Paterno & " " & gobjEJBDocumento.usuario_Solicitante.apellido_Materno
            ' The voyage is optional in a stored document.
            If Not (gobjEJBDocumento.captpermisoentrada(0).viaje Is Nothing) Then
                Me.txtViaje.Value = gobjEJBDocumento.captpermisoentrada(0).viaje.vid
            End If
            ' Unlike viaje, buque and nidtipobuque must be present in the fetched detail; if
            ' either is Nothing the exception ends the filling here.
            Me.txtBuque.Value = gobjEJBDocumento.captpermisoentrada(0).buque.nid
            Me.txtCapitan.Text = gobjEJBDocumento.captpermisoentrada(0).capitan

            'Agrega muelle
            Me.txtmuelle.Text = gobjEJBDocumento.captpermisoentrada(0).muelle
            Me.txtNaviera.Text = gobjEJBDocumento.captpermisoentrada(0).naviera
            Me.txtColor.Text = gobjEJBDocumento.captpermisoentrada(0).colorcasco
            Me.txtBandera.Text = gobjEJBDocumento.captpermisoentrada(0).bandera
            Me.txtTipodeBuque.Value = gobjEJBDocumento.captpermisoentrada(0).nidtipobuque.tipo_buq
            Me.txtpuertoregistro.Value = gobjEJBDocumento.captpermisoentrada(0).puertoregistro
            Me.txtTRB.Value = gobjEJBDocumento.captpermisoentrada(0).toneladasbrutas
            Me.txtTRN.Value = gobjEJBDocumento.captpermisoentrada(0).toneladasnetas
            Me.txtcaladopopa.Value = gobjEJBDocumento.captpermisoentrada(0).caladopopa
            Me.txtcaladoproa.Value = gobjEJBDocumento.captpermisoentrada(0).caladoproa
            Me.txtManga.Value = gobjEJBDocumento.captpermisoentrada(0).manga
            Me.txtEslora.Value = gobjEJBDocumento.captpermisoentrada(0).eslora
            Me.txtETA.Value = gobjEJBDocumento.captpermisoentrada(0).eta
            Me.txtETF.Value = gobjEJBDocumento.captpermisoentrada(0).etf
            Me.txtDesc.Text = gobjEJBDocumento.captpermisoentrada(0).descripcion
            Me.txtRemolcadores.Value = gobjEJBDocumento.captpermisoentrada(0).nidremolcador


            Me.txtFac.Text = gobjEJBDocumento.captpermisoentrada(0).facturarNombre
            Me.txtRfc.Text = gobjEJBDocumento.captpermisoentrada(0).rfc
            Me.txtDomicilio.Text = gobjEJBDocumento.captpermisoentrada(0).domicilio
            Me.txtColonia.Text = gobjEJBDocumento.captpermisoentrada(0).colonia
            Me.txtCp.Text = gobjEJBDocumento.captpermisoentrada(0).cp
            Me.txtTelefono.Text = gobjEJBDocumento.captpermisoentrada(0).telefono
            Me.txtCiudad.Text = gobjEJBDocumento.captpermisoentrada(0).ciudad
            Me.txtEdo.Text = gobjEJBDocumento.captpermisoentrada(0).estado
            Me.txtRef.Text = gobjEJBDocumento.captpermisoentrada(0).refNumerica
            Me.txtRefAlfa.Text = gobjEJBDocumento.captpermisoentrada(0).refAlfanumerica
            Me.txtImporte.Text = gobjEJBDocumento.captpermisoentrada(0).importe
            Me.txtNombre.Text = gobjEJBDocumento.captpermisoentrada(0).nombre

            'SE AGREGAN LOS ULTIMOS PUERTOS
            Dim Bucle As Integer = 0
            Dim nfilas As Integer
            ' The last-ports table is cleared and refilled in array order with name, date and port
            ' id, so the grid matches the stored list exactly.
            nfilas = gobjEJBDocumento.captpermisoentrada(0).captUltimosPuertos.Length
            DS_Auxiliar1.ULTIMOSPUERTOS.Clear()
            For Bucle = 0 To nfilas - 1
                DS_Auxiliar1.ULTIMOSPUERTOS.AddULTIMOSPUERTOSRow(gobjEJBDocumento.captpermisoentrada(0).captUltimosPuertos(Bucle).nombrepuerto.ToString, gobjEJBDocumento.captpermisoentrada(0).captUltimosPuertos(Bucle).fecha, gobjEJBDocumento.captpermisoentrada(0).captUltimosPuertos(Bucle).nidpuerto)
            Next

            Me.txtArmador.Text = gobjEJBDocumento.captpermisoentrada(0).armador
            Me.txtarqueo.Value = gobjEJBDocumento.captpermisoentrada(0).arqueobruto
            Me.txtaño.Value = gobjEJBDocumento.captpermisoentrada(0).anoconstruccion
            Me.txtcertseg.Value = gobjEJBDocumento.captpermisoentrada(0).certsegint
            Me.txtIMO.Value = gobjEJBDocumento.captpermisoentrada(0).imo
            Me.txtregistrosinoptico.Value = gobjEJBDocumento.captpermisoentrada(0).registrosinoptico
            Me.txtnivelproteccion.Text = gobjEJBDocumento.captpermisoentrada(0).nivelproteccion
            Me.txtPesomuerto.Value = gobjEJBDocumento.captpermisoentrada(0).pesomuerto

            ' Attached files listed in relacion_Archivos are handed to the file control for
            ' display.
            UcArchivos1.agregarArchivos(gobjEJBDocumento.relacion_Archivos)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs whether or not loading succeeded, locking buque, naviera and bandera if they ended
        ' up with text.
        Call deshabilitaCamposDelViaje()
    End Sub

#End Region

    ''' <summary>
    ''' When a parent form is set, closing asks it to rerun its query so its listing reflects this
    ''' document.
    ''' </summary>
    Private Sub documentoCapitaniaPermisoEntrada_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Not objParent Is Nothing Then
            objParent.ejecutarConsulta()
        End If
    End Sub
    Private Sub documentoCapitaniaPermisoEntrada_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The document type set here is what CrearDocumento later writes into the header.
        gTipoDocumento = enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA

    End Sub

    Private Sub buscaViaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buscaViaje.Click
        Dim objBusca = New Dialog1
        ' The dialog's result is used as a data object; when it is Nothing the fields keep their
        ' values.
        Dim Datos = objBusca.ShowDialog()
        If Not Datos Is Nothing Then
            Me.txtViaje.Text = Datos.nidviaje
            Me.txtnidbuque.Text = Datos.nidbuque
            Me.txtBandera.Text = Datos.bandera
            ' The single calado value from the dialog fills both bow and stern draft.
            Me.txtcaladoproa.Value = Datos.calado
            Me.txtcaladopopa.Value = Datos.calado
            Me.txtTRB.Text = Datos.trb
            Me.txtTRN.Text = Datos.trn
            ' The shipping line is taken from the logged-in user's company, not from the dialog.
            Me.txtNaviera.Text = PAR_ValidaUsuario.NEmpresa
            Me.txtBuque.Text = Datos.nombreBuque
            Me.txtETA.Value = Datos.fechaEta
            Me.txtETF.Value = Datos.fechaEtf
        End If
        ' The fields are locked even when the dialog returned nothing, as long as they already
        ' hold text.
        Call deshabilitaCamposDelViaje()
        Me.txtCapitan.Focus()
    End Sub

    ''' <summary>
    ''' Locks only fields with non-blank text and never unlocks; txtViaje_ValueChanged is the only
    ''' code shown that makes txtBuque editable again.
    ''' </summary>
    Sub deshabilitaCamposDelViaje()

        If Me.txtBuque.Text.Trim.Length > 0 Then
            Me.txtBuque.ReadOnly = True
        End If

        If Me.txtNaviera.Text.Trim.Length > 0 Then
            Me.txtNaviera.ReadOnly = True
        End If

        If Me.txtBandera.Text.Trim.Length > 0 Then
            Me.txtBandera.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' txtBuque is read-only while a voyage is entered and editable again once the voyage is
    ''' cleared; naviera and bandera stay locked either way.
    ''' </summary>
    Private Sub txtViaje_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtViaje.ValueChanged
        If Me.txtViaje.Text = "" Then
            Me.txtBuque.ReadOnly = False
        Else
            Me.txtBuque.ReadOnly = True
        End If
    End Sub

    Private Sub txtPuerto1_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#Region "FOCO Y SELECCION DE VALOR"


    ''' <summary>
    ''' Entering a numeric field selects its whole content so typing replaces the value instead of
    ''' appending to it.
    ''' </summary>
    Private Sub txtTRB_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTRB.Enter
        Me.txtTRB.SelectAll()
    End Sub

    Private Sub txtTRN_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTRN.Enter
        Me.txtTRN.SelectAll()
    End Sub

    Private Sub txtcaladoproa_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcaladoproa.Enter
        Me.txtcaladoproa.SelectAll()
    End Sub

    Private Sub txtcaladopopa_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtcaladopopa.Enter
        Me.txtcaladopopa.SelectAll()
    End Sub

    Private Sub txtEslora_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEslora.Enter
        Me.txtEslora.SelectAll()
    End Sub

    Private Sub txtManga_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtManga.Enter
        Me.txtManga.SelectAll()
    End Sub

    Private Sub txtarqueo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtarqueo.Enter
        Me.txtarqueo.SelectAll()
    End Sub

    Private Sub txtaño_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtaño.Enter
        Me.txtaño.SelectAll()
    End Sub

    Private Sub txtIMO_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtIMO.Enter
        Me.txtIMO.SelectAll()
    End Sub

    Private Sub txtregistrosinoptico_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtregistrosinoptico.Enter
        Me.txtregistrosinoptico.SelectAll()
    End Sub

    Private Sub txtPesomuerto_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPesomuerto.Enter
        Me.txtPesomuerto.SelectAll()
    End Sub


#End Region


    ''' <summary>
    ''' TRB also reselects its whole value on a mouse click, so clicking into it behaves like
    ''' tabbing in.
    ''' </summary>
    Private Sub txtTRB_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTRB.MouseClick
        Me.txtTRB.SelectAll()
    End Sub
End Class
