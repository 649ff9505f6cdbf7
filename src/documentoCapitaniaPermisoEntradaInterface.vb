' Checks the entry-permit capture form and sends its contents to the remote control service as an
' update of the current document. validaDatos clears earlier error marks and calls ValidaCampos,
' which flags each empty required control on errorProviderForm and reports pass or fail.
' actualizacionDeDocumento then copies the controls into the first element of
' gobjEJBDocumento.captpermisoentrada. It sends that record with the user's credentials and an
' encrypted document id, then stores each attached file. All of these methods share
' gobjEJBDocumento, so it must already hold a document with a nid and at least one
' captpermisoentrada entry before an update is sent; Option Compare Text makes string comparisons
' here case-insensitive.
Option Compare Text

Imports MdlGeneralesEX
Imports MdlGeneralesEX.WSEDIV2ControlEJB
Imports Barra


Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits DefaultForm
    Implements MFB

#Region "IMPLEMENTACION DE METODOS INTERFACE"


    ''' <summary>
    ''' Returns 1 if any required control is empty and 0 otherwise, not a count, since each failing
    ''' check simply sets the flag to 1. Every check runs, so all empty controls are marked in one
    ''' pass instead of stopping at the first. Most text controls are trimmed, so a value of only
    ''' spaces counts as empty, but txtColor, txtmuelle, txtTipodeBuque and txtpuertoregistro are
    ''' checked untrimmed, so spaces alone pass there.
    ''' </summary>
    Private Function ValidaCampos() As Integer Implements MFB.ValidaCampos

        Dim iCantErrores As Integer
        If Me.txtViaje.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtViaje, "Verifique este campo") : iCantErrores = 1
        If Me.txtBuque.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtBuque, "Verifique este campo") : iCantErrores = 1
        If Me.txtCapitan.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtCapitan, "Verifique este campo") : iCantErrores = 1
        If Me.txtBandera.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtBandera, "Verifique este campo") : iCantErrores = 1
        If Me.txtNaviera.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtNaviera, "Verifique este campo") : iCantErrores = 1
        If Me.txtColor.Text.Length = 0 Then Me.errorProviderForm.SetError(Me.txtColor, "Verifique este campo") : iCantErrores = 1
        If Me.txtmuelle.Text.Length = 0 Then Me.errorProviderForm.SetError(Me.txtmuelle, "Verifique este campo") : iCantErrores = 1
        If Me.txtTipodeBuque.Text.Length = 0 Then Me.errorProviderForm.SetError(Me.txtTipodeBuque, "Verifique este campo") : iCantErrores = 1
        If Me.txtpuertoregistro.Text.Length = 0 Then Me.errorProviderForm.SetError(Me.txtpuertoregistro, "Verifique este campo") : iCantErrores = 1

        ' Numeric and date controls are tested through their Value rendered as text, so a Value
        ' whose string form is empty marks the field.
        If (Me.txtTRB.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtTRB, "Verifique este campo") : iCantErrores = 1
        If (Me.txtTRN.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtTRN, "Verifique este campo") : iCantErrores = 1
        If (Me.txtcaladoproa.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtcaladoproa, "Verifique este campo") : iCantErrores = 1
        If (Me.txtcaladopopa.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtcaladopopa, "Verifique este campo") : iCantErrores = 1
        If (Me.txtEslora.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtEslora, "Verifique este campo") : iCantErrores = 1
        If (Me.txtManga.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtManga, "Verifique este campo") : iCantErrores = 1
        If (Me.txtETA.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtETA, "Verifique este campo") : iCantErrores = 1
        If (Me.txtETF.Value).ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtETF, "Verifique este campo") : iCantErrores = 1
        If Me.txtDesc.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtDesc, "Verifique este campo") : iCantErrores = 1
        If Me.txtArmador.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtArmador, "Verifique este campo") : iCantErrores = 1
        If Me.txtarqueo.Text.ToString.Equals("") Then Me.errorProviderForm.SetError(Me.txtarqueo, "Verifique este campo") : iCantErrores = 1
        If Me.txtaño.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtaño, "Verifique este campo") : iCantErrores = 1
        If Me.txtcertseg.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtcertseg, "Verifique este campo") : iCantErrores = 1
        If Me.txtIMO.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtIMO, "Verifique este campo") : iCantErrores = 1
        If Me.txtregistrosinoptico.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtregistrosinoptico, "Verifique este campo") : iCantErrores = 1
        If Me.txtnivelproteccion.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtnivelproteccion, "Verifique este campo") : iCantErrores = 1
        If Me.txtPesomuerto.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtPesomuerto, "Verifique este campo") : iCantErrores = 1
        If Me.txtRemolcadores.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtRemolcadores, "Verifique este campo") : iCantErrores = 1
        ' At least one attachment is required in UcArchivos1, and zero files fails validation.
        If UcArchivos1.Cuantos = 0 Then Me.errorProviderForm.SetError(Me.UcArchivos1, "Se debe agregar almenos un archivo") : iCantErrores = 1


        'Para el documento anexo
        Dim i As Integer = 0
        ' Each last-port row needs both a port and a date. Any blank cell marks the whole grid
        ' with one shared message, so the user is not told which row failed.
        For i = 0 To Me.gridUltimosPuertos.Rows.Count - 1
            If Me.gridUltimosPuertos.Rows(i).Cells("PUERTO").Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.gridUltimosPuertos, "Verifique que los campos esten completos") : iCantErrores = 1
            If Me.gridUltimosPuertos.Rows(i).Cells("FECHA").Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.gridUltimosPuertos, "Verifique que los campos esten completos") : iCantErrores = 1
        Next
        ' An empty grid only shows this hint and leaves iCantErrores unchanged, so an empty grid
        ' does not by itself make validation fail.
        If gridUltimosPuertos.Rows.Count = 0 Then Me.errorProviderForm.SetError(Me.gridUltimosPuertos, "Seleccionar lo ultimos puertos")
        If txtFac.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtFac, "Verifique este campo") : iCantErrores = 1
        If txtRfc.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtRfc, "Verifique este campo") : iCantErrores = 1
        If txtDomicilio.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtDomicilio, "Verifique este campo") : iCantErrores = 1
        If txtColonia.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtColonia, "Verifique este campo") : iCantErrores = 1
        If txtCp.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtCp, "Verifique este campo") : iCantErrores = 1
        If txtTelefono.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtTelefono, "Verifique este campo") : iCantErrores = 1
        If txtCiudad.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtCiudad, "Verifique este campo") : iCantErrores = 1
        If txtEdo.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtEdo, "Verifique este campo") : iCantErrores = 1
        ' The numeric reference is required only while txtRef is enabled, so a disabled reference
        ' field is skipped.
        If txtRef.Enabled And txtRef.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtRef, "Verifique este campo") : iCantErrores = 1
        If txtNombre.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtNombre, "Verifique este campo") : iCantErrores = 1
        If txtEstado.Text.Trim.Length = 0 Then Me.errorProviderForm.SetError(Me.txtEstado, "Verifique este campo") : iCantErrores = 1

        ValidaCampos = iCantErrores
    End Function

    ''' <summary>
    ''' Returns True when the form passes. It clears the marks left by a previous attempt before
    ''' validating, so controls that are now filled lose their old error icons.
    ''' </summary>
    Private Function validaDatos() As Boolean
        Dim IcantEr As Boolean = False
        Dim CantErrores As Integer = 0
        Call mdlGenerales.limpiarMensajeroDeError(Me, Me.errorProviderForm) 'limpiamos

        'creamos y llamamos a la funcion de validacion
        Me.errorProviderForm.Clear()
        CantErrores = ValidaCampos()
        ' Maps the 1 from ValidaCampos (errors found) to False, and 0 to True.
        If CantErrores = 1 Then
            IcantEr = False
        Else
            IcantEr = True
        End If
        validaDatos = IcantEr
    End Function

    ''' <summary>
    ''' Copies the form into gobjEJBDocumento.captpermisoentrada(0), sends it to the service as an
    ''' update, then saves the attachments. Only index 0 is filled, so the array must already hold
    ''' an element or the outer Catch returns False.
    ''' </summary>
    Private Function actualizacionDeDocumento() As Boolean Implements MFB.actualizacionDeDocumento
        Dim Indice As Integer
        Try
            'Criterio
            gobjEJBDocumento.captpermisoentrada(0).armador = txtArmador.Text
            gobjEJBDocumento.captpermisoentrada(0).bandera = txtBandera.Text
            gobjEJBDocumento.captpermisoentrada(0).caladopopa = txtcaladopopa.Value
            gobjEJBDocumento.captpermisoentrada(0).caladoproa = txtcaladoproa.Value
            gobjEJBDocumento.captpermisoentrada(0).capitan = txtCapitan.Text
            gobjEJBDocumento.captpermisoentrada(0).colorcasco = txtColor.Text
            gobjEJBDocumento.captpermisoentrada(0).descripcion = txtDesc.Text
            gobjEJBDocumento.captpermisoentrada(0).eslora = txtEslora.Value
            ' ETA and ETF are sent as text in the "yyyy-MM-dd HH:mm:ss" pattern, with a 24-hour
            ' clock and zero-padded parts.
            gobjEJBDocumento.captpermisoentrada(0).eta = Format(txtETA.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.captpermisoentrada(0).etf = Format(txtETF.Value, "yyyy-MM-dd HH:mm:ss")
            gobjEJBDocumento.captpermisoentrada(0).imo = txtIMO.Value
            gobjEJBDocumento.captpermisoentrada(0).manga = txtManga.Value
            gobjEJBDocumento.captpermisoentrada(0).muelle = txtmuelle.Text
            gobjEJBDocumento.captpermisoentrada(0).naviera = txtNaviera.Text
            gobjEJBDocumento.captpermisoentrada(0).toneladasbrutas = txtTRB.Value
            gobjEJBDocumento.captpermisoentrada(0).toneladasnetas = txtTRN.Value
            gobjEJBDocumento.captpermisoentrada(0).nidremolcador = txtRemolcadores.Value

            Dim mRegViaje As New ClsViajes
            ' The viaje reference is set only when a trip is entered; otherwise the record keeps
            ' whatever viaje it already had.
            If txtViaje.Text <> "" Then
                mRegViaje.vid = txtViaje.Value
                gobjEJBDocumento.captpermisoentrada(0).viaje = mRegViaje
            End If
            Dim mRegBuque As New ClsBuques
            mRegBuque.nombre = txtBuque.Text
            mRegBuque.nid = txtBuque.Value
            gobjEJBDocumento.captpermisoentrada(0).buque = mRegBuque


            Dim cantidad As Integer
            cantidad = Me.gridUltimosPuertos.Rows.Count
            ' The upper bound is Count - 1, so three rows give indices 0 to 2, and an empty grid
            ' gives a zero-length array instead of an error.
            Dim mRegPuertos(Me.gridUltimosPuertos.Rows.Count - 1) As ClsCaptUltimosPuertos
            For Indice = 0 To cantidad - 1
                mRegPuertos(Indice) = New ClsCaptUltimosPuertos
                mRegPuertos(Indice).nidpuerto = gridUltimosPuertos.Rows(Indice).Cells("NIDPUERTO").Value.ToString
                mRegPuertos(Indice).nombrepuerto = gridUltimosPuertos.Rows(Indice).Cells("PUERTO").Text.ToString
                ' The FECHA cell value is converted to a date and reformatted to the same text
                ' pattern as ETA. A cell that cannot be converted throws, and the exception lands
                ' in the outer Catch, which returns False.
                mRegPuertos(Indice).fecha = Format(Convert.ToDateTime(gridUltimosPuertos.Rows(Indice).Cells("FECHA").Value), "yyyy-MM-dd HH:mm:ss")
            Next
            gobjEJBDocumento.captpermisoentrada(0).captUltimosPuertos = mRegPuertos
            'Criterio AnexoB
            gobjEJBDocumento.captpermisoentrada(0).anoconstruccion = txtaño.Value
            gobjEJBDocumento.captpermisoentrada(0).arqueobruto = txtarqueo.Value
            gobjEJBDocumento.captpermisoentrada(0).certsegint = txtcertseg.Value
            gobjEJBDocumento.captpermisoentrada(0).nivelproteccion = txtnivelproteccion.Text
            gobjEJBDocumento.captpermisoentrada(0).pesomuerto = txtPesomuerto.Value
            gobjEJBDocumento.captpermisoentrada(0).registrosinoptico = txtregistrosinoptico.Value

            gobjEJBDocumento.captpermisoentrada(0).puertoregistro = txtpuertoregistro.Value
            gobjEJBDocumento.captpermisoentrada(0).nidtipobuque = New ClsTiposBuques
            gobjEJBDocumento.captpermisoentrada(0).nidtipobuque.tipo_buq = txtTipodeBuque.Value
            gobjEJBDocumento.captpermisoentrada(0).nidtipobuque.descripcion = txtTipodeBuque.Text

            gobjEJBDocumento.captpermisoentrada(0).facturarNombre = txtFac.Text
            gobjEJBDocumento.captpermisoentrada(0).rfc = txtRfc.Text
            gobjEJBDocumento.captpermisoentrada(0).domicilio = txtDomicilio.Text
            gobjEJBDocumento.captpermisoentrada(0).colonia = txtColonia.Text
            gobjEJBDocumento.captpermisoentrada(0).cp = txtCp.Text
            gobjEJBDocumento.captpermisoentrada(0).telefono = txtTelefono.Text
            gobjEJBDocumento.captpermisoentrada(0).ciudad = txtCiudad.Text
            gobjEJBDocumento.captpermisoentrada(0).estado = txtEdo.Text
            gobjEJBDocumento.captpermisoentrada(0).refNumerica = txtRef.Text
            gobjEJBDocumento.captpermisoentrada(0).refAlfanumerica = txtRefAlfa.Text
            gobjEJBDocumento.captpermisoentrada(0).importe = txtImporte.Text

            ' When a file path is given, the whole file is read into memory and sent with its path
            ' as nombre. A missing or unreadable file throws into the outer Catch.
            If txtArchivo.Text.Length > 0 Then ' Se guarda el binario anexo
                gobjEJBDocumento.captpermisoentrada(0).nombre = txtArchivo.Text
                gobjEJBDocumento.captpermisoentrada(0).archivo = System.IO.File.ReadAllBytes(txtArchivo.Text)
            End If

            'se crea la validacion para el acceso
            Dim objValidaUsuario As New ClsValidaUsuario
            Dim strRes As String = ""
            Dim objEncriptado As New ClsCifrado

            ' From here on, failures are reported with message boxes instead of being rethrown. In
            ' that case strRes stays empty.
            Try
                objValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
                objValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
                If Not objValidaUsuario Is Nothing Then
                    Try
                        ' The document nid is encrypted with the configured document cipher value
                        ' and sent with the record, so the service receives the id both encrypted
                        ' and in plain form as niddocumento.
                        objEncriptado.PCifrado = MdlGeneralesEX.mdlGenerales.Encriptado(PAR_ControlMensajes.CifradoDocumento, gobjEJBDocumento.nid)

                        gobjEJBDocumento.captpermisoentrada(0).niddocumento = gobjEJBDocumento.nid
                        ' "U" selects the update operation in the service call. The string it
                        ' returns becomes this method's result.
                        strRes = WS_WSEDIV2ControlEJB.captPermisoEntradaDocumento(gobjEJBDocumento.captpermisoentrada(0), "U", objValidaUsuario, objEncriptado)
                        ' Attachments are stored only after the record call returns without
                        ' throwing. Each call passes the file's description as both its first and
                        ' third argument, with "N" in between.
                        If UcArchivos1.Cuantos > 0 Then
                            For Indice = 0 To UcArchivos1.Cuantos - 1
                                Me.almacenarArchivo(UcArchivos1.Descripcion(Indice), "N", UcArchivos1.Descripcion(Indice)) ' Cada archivo anexo se guarda en la tabla de archivos
                            Next
                        End If

                    Catch Ex As Exception
                        MsgBox("Error en actualizacion de documento, verifique su conecxión de internet" & vbNewLine & "Código:clDocumento(2)")
                    End Try
                Else
                    MsgBox("Credenciales de validación de acceso no se pueden crear para enviar actualizacion" & vbNewLine & "Código:clDocumento(2)")
                End If
            Catch ex As Exception
                MsgBox("Error en conversion de objetos" & vbNewLine & "Código:clDocumento(2)")
            End Try

            ' The capture controls are toggled after every attempt that reaches this point,
            ' whether the service call succeeded or an error message was shown.
            Call habilitarDeshabilitarCaptura()
            ' The reply string is converted to the Boolean result. A reply that does not convert
            ' raises an exception, and the outer Catch then returns False.
            actualizacionDeDocumento = strRes

        Catch ex As Exception
            actualizacionDeDocumento = False
        End Try
    End Function

    ''' <summary>
    ''' Walks gobjEJBDocumento.relacion_Archivos by index and returns the default False. If
    ''' relacion_Archivos is Nothing, the Catch absorbs the error.
    ''' </summary>
    Private Function ArchivosActualizaLista() As Boolean
        Dim Ind As Integer = 0
        Try
            For Ind = 0 To gobjEJBDocumento.relacion_Archivos.Length - 1

            Next

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' A document is treated as existing only when gobjEJBDocumento.nid is non-empty. In VB a
    ''' Nothing nid also compares equal to "", so it likewise gives False.
    ''' </summary>
    Private Function validaExistenciaDeDocumento() As Boolean
        validaExistenciaDeDocumento = True

        If gobjEJBDocumento.nid = "" Then
            validaExistenciaDeDocumento = False
        End If
    End Function

#End Region

End Class
