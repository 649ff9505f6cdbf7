' Stand-in for the maker's document web-service proxy (MdlGeneralesEX.WSEDIV2ControlEJB) and its
' server: no network, the proxy does the server's work in-process against the data folder (one XML
' file per document under documentos\, the voyages file viajes.xml). Written from the calls of this
' project's forms.
Namespace MdlGeneralesEX.WSEDIV2ControlEJB

    Public Class ClsValidaUsuario
        Public nidempresa, nidusuario, NEmpresa, NUsuario As String
    End Class

    Public Class ClsCifrado
        Public PCifrado As String
    End Class

    Public Class ClsViajes
        Public vid, nidviaje, nidbuque, bandera, calado, trb, trn, nombreBuque, fechaEta, fechaEtf As String
    End Class

    Public Class ClsBuques
        Public nid, nombre As String
    End Class

    Public Class ClsTiposBuques
        Public tipo_buq, descripcion As String
    End Class

    Public Class ClsCaptUltimosPuertos
        Public nidpuerto, nombrepuerto, fecha As String
    End Class

    Public Class ClsCaptPermisoEntrada
        Public nid, niddocumento, armador, bandera, caladopopa, caladoproa, capitan, colorcasco, descripcion, eslora, eta, etf, imo, manga,
            muelle, naviera, toneladasbrutas, toneladasnetas, nidremolcador, anoconstruccion, arqueobruto, certsegint, nivelproteccion,
            pesomuerto, registrosinoptico, puertoregistro, facturarNombre, rfc, domicilio, colonia, cp, telefono, ciudad, estado,
            refNumerica, refAlfanumerica, importe, nombre As String
        Public archivo As Byte()
        Public viaje As ClsViajes
        Public buque As ClsBuques
        Public nidtipobuque As ClsTiposBuques
        Public captUltimosPuertos As ClsCaptUltimosPuertos()
    End Class

    Public Class ClsUsuario
        Public nombre, apellido_Paterno, apellido_Materno As String
    End Class

    Public Class ClsEmpresa
        Public razon_Social As String
    End Class

    Public Class ClsArchivo
        Public nombre, descripcion As String
        Public archivo As Byte()
    End Class

    Public Class AduanaMultipleDocumento
        Public finicioOperacion As String
        Public aduanaMultipleEmpresas As ClsEmpresa()
    End Class

    Public Class ClsDocumento
        Public nid, nidempresa, nidusuario, tipodocumento, codigo_de_documento, fechacreacion, estado_documento, descripcion_estado_documento, descripcion, asunto As String
        Public nidestado_documento As Integer
        Public usuario_Solicitante As ClsUsuario
        Public empresa_Solicitante As ClsEmpresa
        Public documentoAduanaMultiple As AduanaMultipleDocumento()
        Public relacion_Archivos As ClsArchivo()
        Public captpermisoentrada As ClsCaptPermisoEntrada()
    End Class

    ''' <summary>A document file of the store: the document, who holds it, its signature and its history.</summary>
    Public Class DocumentoAlmacenado
        Public documento As ClsDocumento
        Public asignado, firma As String
        Public historial As New List(Of String)
    End Class

    Public Class Servicio
        Private Shared ReadOnly Serializador As New XmlSerializer(GetType(DocumentoAlmacenado))
        Private Shared ReadOnly Estados As String() = Split("Creado,En captura,Precargado,En proceso de aprobación,Aprobado,Rechazado", ",")

        Private Function Archivo(ByVal nid As String) As String
            Return AlmacenDatos.Ruta(Path.Combine("documentos", nid & ".xml"))
        End Function

        Private Function Lee(ByVal nid As String) As DocumentoAlmacenado
            If Not File.Exists(Archivo(nid)) Then Throw New ApplicationException("No existe el documento " & nid)
            Using lector = File.OpenRead(Archivo(nid))
                Return Serializador.Deserialize(lector)
            End Using
        End Function

        ''' <summary>Writes the document file, with a new state when estado is given and a history line.</summary>
        Private Sub Guarda(ByVal registro As DocumentoAlmacenado, ByVal nidusuario As String, ByVal incidencia As String, Optional ByVal estado As Integer = -1)
            If estado >= 0 Then
                registro.documento.nidestado_documento = estado
                registro.documento.estado_documento = estado.ToString
                registro.documento.descripcion_estado_documento = Estados(estado)
                incidencia &= " (" & Estados(estado) & ")"
            End If
            registro.historial.Add(Format(Now, "yyyy-MM-dd HH:mm:ss") & " usuario " & nidusuario & ": " & incidencia)
            Directory.CreateDirectory(Path.GetDirectoryName(Archivo(registro.documento.nid)))
            Using escritor = File.Create(Archivo(registro.documento.nid))
                Serializador.Serialize(escritor, registro)
            End Using
        End Sub

        ''' <summary>Registers a new document: next nid from 7506, code serie-type-nid, creation date, solicitante and company from its user.</summary>
        Public Function DocumentoRegistra(ByVal documento As ClsDocumento, ByVal serie As String) As ClsDocumento
            Dim nid = 7506
            Do While File.Exists(Archivo(nid))
                nid += 1
            Loop
            Dim usuario = AlmacenDatos.Filas("usuarios.xml", "nidusuario", documento.nidusuario)(0)
            documento.nid = nid
            documento.codigo_de_documento = serie & "-" & documento.tipodocumento & "-" & nid
            documento.fechacreacion = Format(Now, "yyyy-MM-dd HH:mm:ss")
            documento.usuario_Solicitante = AlmacenDatos.Llena(Of ClsUsuario)(usuario)
            documento.empresa_Solicitante = AlmacenDatos.Llena(Of ClsEmpresa)(usuario)
            documento.documentoAduanaMultiple = {New AduanaMultipleDocumento With {.finicioOperacion = documento.fechacreacion}}
            Guarda(New DocumentoAlmacenado With {.documento = documento}, documento.nidusuario, "Documento registrado " & documento.codigo_de_documento, enumEstadoDeDocumento.DOCUMENTO_EN_CAPTURA)
            Return documento
        End Function

        Public Sub DocumentoAsigna(ByVal nid As String, ByVal nidempresa As String, ByVal nidusuario As String)
            Dim registro = Lee(nid)
            registro.asignado = nidusuario
            Guarda(registro, nidusuario, "Asignado al usuario " & nidusuario & " de la empresa " & nidempresa)
        End Sub

        Public Function DocumentoAsignado(ByVal nid As String) As String
            Return Lee(nid).asignado
        End Function

        ''' <summary>Stores the permit of document permiso.niddocumento: "True", or "False" for a wrong key or an unknown document.</summary>
        Public Function captPermisoEntradaDocumento(ByVal permiso As ClsCaptPermisoEntrada, ByVal accion As String, ByVal usuario As ClsValidaUsuario, ByVal cifrado As ClsCifrado) As String
            If DesEncriptado(cifrado.PCifrado, permiso.niddocumento) <> clControlMensajes.CifradoDocumento OrElse Not File.Exists(Archivo(permiso.niddocumento)) Then Return "False"
            Dim registro = Lee(permiso.niddocumento)
            permiso.nid = permiso.niddocumento
            registro.documento.captpermisoentrada = {permiso}
            Guarda(registro, usuario.nidusuario, If(accion = "I", "Permiso de entrada registrado", "Permiso de entrada actualizado"), enumEstadoDeDocumento.DOCUMENTO_PRECARGADO)
            Return "True"
        End Function

        Public Function DocumentoConsulta(ByVal nid As String, ByVal usuario As ClsValidaUsuario, ByVal cifrado As ClsCifrado) As ClsDocumento
            If DesEncriptado(cifrado.PCifrado, nid) <> clControlMensajes.CifradoDocumentoPlaneacion Then Throw New UnauthorizedAccessException("Clave de acceso incorrecta para el documento " & nid)
            Return Lee(nid).documento
        End Function

        ''' <summary>Signs the stored permit: signer, date and SHA-256 of the permit; answers the signature text.</summary>
        Public Function DocumentoFirma(ByVal nid As String, ByVal nidusuario As String) As String
            Dim registro = Lee(nid)
            Dim permiso As New StringWriter
            Call New XmlSerializer(GetType(ClsCaptPermisoEntrada)).Serialize(permiso, registro.documento.captpermisoentrada(0))
            Dim sello = BitConverter.ToString(Security.Cryptography.SHA256.Create.ComputeHash(Text.Encoding.UTF8.GetBytes(permiso.ToString))).Replace("-", "")
            registro.firma = "Firmado digitalmente por " & AlmacenDatos.Filas("usuarios.xml", "nidusuario", nidusuario)(0)("NUsuario").ToString &
                " el " & Format(Now, "yyyy-MM-dd HH:mm:ss") & ". Sello SHA-256: " & sello
            Guarda(registro, nidusuario, registro.firma)
            Return registro.firma
        End Function

        Public Function FirmaConsulta(ByVal nid As String) As String
            Return Lee(nid).firma
        End Function

        Public Function DocumentoCambiaEstado(ByVal nid As String, ByVal estado As enumEstadoDeDocumento, ByVal nidusuario As String) As Boolean
            Guarda(Lee(nid), nidusuario, "Cambio de estado", estado)
            Return True
        End Function

        ''' <summary>Adds a file to the document; a name it already holds adds nothing.</summary>
        Public Sub ArchivoAlmacena(ByVal nid As String, ByVal nombre As String, ByVal descripcion As String, ByVal contenido As Byte(), ByVal nidusuario As String)
            Dim registro = Lee(nid)
            Dim archivos As New List(Of ClsArchivo)
            If registro.documento.relacion_Archivos IsNot Nothing Then archivos.AddRange(registro.documento.relacion_Archivos)
            If archivos.Exists(Function(a) a.nombre = nombre) Then Return
            If contenido Is Nothing Then Throw New FileNotFoundException("No se encuentra el archivo", nombre)
            archivos.Add(New ClsArchivo With {.nombre = nombre, .descripcion = descripcion, .archivo = contenido})
            registro.documento.relacion_Archivos = archivos.ToArray
            Guarda(registro, nidusuario, "Archivo agregado " & nombre)
        End Sub

        Public Function IncidenciasConsulta(ByVal nid As String) As String()
            Return Lee(nid).historial.ToArray
        End Function

        ''' <summary>The voyages of the user's company, from viajes.xml.</summary>
        Public Function ViajesConsulta(ByVal pUsuario As ClsValidaUsuario) As ClsViajes()
            Return Array.ConvertAll(AlmacenDatos.Filas("viajes.xml", "nidempresa", pUsuario.nidempresa), Function(fila) AlmacenDatos.Llena(Of ClsViajes)(fila))
        End Function
    End Class

End Namespace
