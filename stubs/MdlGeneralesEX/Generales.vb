' Stand-in for the maker's shared forms library MdlGeneralesEX: its general module, session
' globals, message constants, configuration data sets and document form interface, written from
' the calls of this project's forms.
Namespace MdlGeneralesEX

    Public Module mdlGenerales

        Public Enum enumEstadoDeDocumento
            CREADO = 0
            DOCUMENTO_EN_CAPTURA = 1
            DOCUMENTO_PRECARGADO = 2
            EN_PROCESO_APROBACION = 3
            APROBADO = 4
            DOCUMENTO_RECHAZADO = 5
            EN_PROCESO_ENVIO_SIVIA = 6
            ENVIADO_SIVIA = 7
            REPORTES_EN_MODIFICACION = 8
            REPORTES_DEVUELTOS_PARA_SU_MODIFICACION = 9
            DOCUMENTO_INCONSISTENTE = 10
            CONSULTA_MODIFICACION_REPORTES = 100
        End Enum

        Public Enum enumAccionesDeDocumento
            SOLO_MOSTRAR = 0
            APROBAR
            AUTOASIGNAR
            COPIAR
            GUARDAR
            IMPRIMIR
            MOSTRAR_INCIDENCIAS
            NUEVO
            RECHAZAR
            VALIDAR
        End Enum

        Public Enum enumTipoDocumento
            CAPITANIA_PERMISO_ENTRADA = 30
        End Enum

        Public Enum enumRolesUsuario
            TRANSPORTISTA = 1
        End Enum

        Public PAR_ControlMensajes As New clControlMensajes
        Public PAR_DIRECTORIOROOT As String
        Public WS_WSEDIV2Control As New WSEDIV2Control.Servicio
        Public WS_WSEDIV2ControlEJB As New WSEDIV2ControlEJB.Servicio

        ''' <summary>Empties every input control, grid table and attachment list inside contenedor.</summary>
        Public Sub limpiarControles(ByVal contenedor As Control)
            For Each c As Control In contenedor.Controls
                If TypeOf c Is UltraTextEditor OrElse TypeOf c Is UltraComboEditor Then
                    c.Text = ""
                ElseIf TypeOf c Is UltraNumericEditor Then
                    CType(c, UltraNumericEditor).Value = DBNull.Value
                ElseIf TypeOf c Is UltraDateTimeEditor Then
                    CType(c, UltraDateTimeEditor).Value = Today
                ElseIf TypeOf c Is UltraCombo Then
                    CType(c, UltraCombo).Value = Nothing
                    c.Text = ""
                ElseIf TypeOf c Is UltraGrid Then
                    Dim grid = CType(c, UltraGrid)
                    CType(grid.DataSource, DataSet).Tables(grid.DataMember).Clear()
                ElseIf TypeOf c Is ucArchivos Then
                    CType(c, ucArchivos).agregarArchivos(Nothing)
                Else
                    limpiarControles(c)
                End If
            Next
        End Sub

        ''' <summary>Enables or disables the input controls inside contenedor; containers, labels and the toolbar keep their state.</summary>
        Public Sub habilitaDeshabilitaControles(ByVal contenedor As Control, ByVal habilitar As Boolean)
            For Each c As Control In contenedor.Controls
                If TypeOf c Is UltraTextEditor OrElse TypeOf c Is UltraNumericEditor OrElse TypeOf c Is UltraDateTimeEditor OrElse
                   TypeOf c Is UltraCombo OrElse TypeOf c Is UltraComboEditor OrElse TypeOf c Is UltraGrid OrElse TypeOf c Is UltraButton Then
                    c.Enabled = habilitar
                ElseIf TypeOf c Is ucArchivos Then
                    c.Enabled = habilitar
                    CType(c, ucArchivos).btnAgregar.Enabled = habilitar
                Else
                    habilitaDeshabilitaControles(c, habilitar)
                End If
            Next
        End Sub

        Public Sub limpiarMensajeroDeError(ByVal formulario As Control, ByVal mensajero As ErrorProvider)
            mensajero.Clear()
        End Sub

        ''' <summary>RespuestaCorrecta when the signed-in user holds the role, otherwise a refusal text.</summary>
        Public Function tieneElRolUsuario(ByVal rol As enumRolesUsuario) As String
            For Each empresaRol In Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol
                If empresaRol.nidrol = CInt(rol).ToString Then Return clControlMensajes.RespuestaCorrecta
            Next
            Return "El usuario no tiene el rol " & CInt(rol)
        End Function

        ''' <summary>Members of the port authority (company "10") do not create documents.</summary>
        Public Function validaPermisoDeCreacion(ByVal tipoDocumento As enumTipoDocumento) As Boolean
            Return Not Mod_valmelix.PAR_ValidaUsuario.nidempresa.Equals("10")
        End Function

        Public Sub mostrarIncidencias(ByVal documento As WSEDIV2ControlEJB.ClsDocumento)
            MsgBox(String.Join(vbCrLf, WS_WSEDIV2ControlEJB.IncidenciasConsulta(documento.nid)), MsgBoxStyle.Information, "Incidencias del documento " & documento.codigo_de_documento)
        End Sub

        Public Sub SelecionarArchivo(ByVal caja As Control)
            Using dialogo As New OpenFileDialog
                If dialogo.ShowDialog = DialogResult.OK Then caja.Text = dialogo.FileName
            End Using
        End Sub

        ''' <summary>Shows the text of the file at ruta in a read-only window titled titulo.</summary>
        Public Sub mostrarContenidoDeArchivo(ByVal padre As Form, ByVal documento As WSEDIV2ControlEJB.ClsDocumento, ByVal ruta As String, ByVal titulo As String, ByVal modal As Boolean, ByVal modo As String, ByVal referencia As String)
            Dim ventana As New Form With {.Text = titulo, .Size = New Size(640, 480)}
            ventana.Controls.Add(New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .Dock = DockStyle.Fill, .Text = File.ReadAllText(ruta)})
            If modal Then ventana.ShowDialog(padre) Else ventana.Show(padre)
        End Sub

        ''' <summary>XOR of the UTF-8 bytes with the key's bytes (a fixed key when empty), in Base64.</summary>
        Public Function Encriptado(ByVal texto As String, ByVal clave As String) As String
            If texto Is Nothing Then Return Nothing
            Return Convert.ToBase64String(Mezcla(Text.Encoding.UTF8.GetBytes(texto), clave))
        End Function

        Public Function DesEncriptado(ByVal texto As String, ByVal clave As String) As String
            If texto Is Nothing Then Return Nothing
            Return Text.Encoding.UTF8.GetString(Mezcla(Convert.FromBase64String(texto), clave))
        End Function

        Private Function Mezcla(ByVal datos As Byte(), ByVal clave As String) As Byte()
            Dim llave = Text.Encoding.UTF8.GetBytes(If(clave = "", "EDIV2-Valmelix", clave))
            For i = 0 To datos.Length - 1
                datos(i) = datos(i) Xor llave(i Mod llave.Length)
            Next
            Return datos
        End Function

        Public Function DesEncriptaClaseValidaUsuario(ByVal clase As WSEDIV2Control.ValidaUsuario, ByVal clave As String) As WSEDIV2Control.ValidaUsuario
            Return Transforma(clase, clave, False)
        End Function

        ''' <summary>Copy of objeto with every String field, also inside arrays and nested objects, encrypted or decrypted.</summary>
        Friend Function Transforma(ByVal objeto As Object, ByVal clave As String, ByVal cifrar As Boolean) As Object
            If objeto Is Nothing Then Return Nothing
            If TypeOf objeto Is String Then Return If(cifrar, Encriptado(objeto, clave), DesEncriptado(objeto, clave))
            If TypeOf objeto Is Array Then
                Dim arreglo = CType(CType(objeto, Array).Clone, Array)
                For i = 0 To arreglo.Length - 1
                    arreglo.SetValue(Transforma(arreglo.GetValue(i), clave, cifrar), i)
                Next
                Return arreglo
            End If
            Dim copia = Activator.CreateInstance(objeto.GetType)
            For Each campo In objeto.GetType.GetFields
                campo.SetValue(copia, Transforma(campo.GetValue(objeto), clave, cifrar))
            Next
            Return copia
        End Function

    End Module

    Public Module Mod_valmelix
        Public PAR_ValidaUsuario As WSEDIV2Control.ValidaUsuario
        Public PAR_ClsValidaUsuario As WSEDIV2ControlEJB.ClsValidaUsuario
        Public PAR_DatosUsuario As WSEDIV2Control.ValidaUsuario
        Public PAR_USUARIO, PAR_PASS, PAR_NAVIERA, PAR_ID, PAR_PATENTE As String
        Public PAR_AA, PAR_TRA, PAR_REC, PAR_MAN, PAR_ADU, PAR_CONT, PAR_NAV As String
    End Module

    Public Class clControlMensajes
        Public Const CifradoDocumento As String = "EDIV2|DOCUMENTO"
        Public Const CifradoDocumentoPlaneacion As String = "EDIV2|PLANEACION"
        Public Const RespuestaCorrecta As String = "OK"

        Public Function ActualizaControlMensajes() As clControlMensajes
            Return Me
        End Function
    End Class

    Public Interface MFB
        Function ValidaCampos() As Integer
        Function actualizacionDeDocumento() As Boolean
        Sub habilitarDeshabilitarCaptura()
        Sub EnlazarControles()
    End Interface

    Public Class DS_configuracionLocal
        Inherits DataSet
        Public Sub New()
            Dim empresas = Tables.Add("empresas")
            empresas.PrimaryKey = {empresas.Columns.Add("nidempresa")}
        End Sub
    End Class

    Public Class DS_configuracion
        Inherits DataSet
    End Class

End Namespace
