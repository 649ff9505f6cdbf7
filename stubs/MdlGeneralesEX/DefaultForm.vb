' Stand-in for the maker's shared forms library MdlGeneralesEX: the base form of documents (toolbar,
' error provider, document state and the steps that go through the document service) and the print
' window, written from the calls of this project's forms.
Namespace MdlGeneralesEX

    Public Class DefaultForm
        Inherits Form

        Public WithEvents BarraSuperior1 As Barra.BarraSuperior
        Public errorProviderForm As ErrorProvider
        Public gobjEJBDocumento As New WSEDIV2ControlEJB.ClsDocumento
        Public gEstadoDocumentoActual As enumEstadoDeDocumento
        Public gTipoDocumento As enumTipoDocumento
        Public gobjParent As Object
        Public gblnHuboCambios As Boolean
        Public pTipoRolDocumento As enumRolesUsuario

        Public Sub New()
            BarraSuperior1 = New Barra.BarraSuperior
            errorProviderForm = New ErrorProvider(Me)
            Controls.Add(BarraSuperior1)
        End Sub

        ''' <summary>Registers gobjEJBDocumento with the service, which answers it with its nid, code and creation data.</summary>
        Public Sub obtenerCodigoDeDocumento(ByVal serie As String)
            gobjEJBDocumento = WS_WSEDIV2ControlEJB.DocumentoRegistra(gobjEJBDocumento, serie)
        End Sub

        ''' <summary>Assigns the document to a user; empty arguments mean the signed-in user.</summary>
        Public Sub Autoasignar(ByVal nidempresa As String, ByVal nidusuario As String)
            If nidusuario = "" Then
                nidempresa = PAR_ValidaUsuario.nidempresa
                nidusuario = PAR_ValidaUsuario.nidusuario
            End If
            WS_WSEDIV2ControlEJB.DocumentoAsigna(gobjEJBDocumento.nid, nidempresa, nidusuario)
        End Sub

        ''' <summary>True when nobody else holds the document; asignar takes a free document for the signed-in user.</summary>
        Public Function validaAutoAsignacion(ByVal asignar As Boolean) As Boolean
            Dim asignado = WS_WSEDIV2ControlEJB.DocumentoAsignado(gobjEJBDocumento.nid)
            If asignado = "" AndAlso asignar Then Autoasignar("", "")
            Return asignado = "" OrElse asignado = PAR_ValidaUsuario.nidusuario
        End Function

        Public Function firmarDocumentoDigitalmente() As Boolean
            Return WS_WSEDIV2ControlEJB.DocumentoFirma(gobjEJBDocumento.nid, PAR_ValidaUsuario.nidusuario) <> ""
        End Function

        ''' <summary>Moves the stored document on to APROBADO.</summary>
        Public Function ControlDeFlujos(ByVal nidempresa As String, ByVal nidusuario As String) As Boolean
            Return WS_WSEDIV2ControlEJB.DocumentoCambiaEstado(gobjEJBDocumento.nid, enumEstadoDeDocumento.APROBADO, nidusuario)
        End Function

        Public Sub RechazarDocumento()
            If WS_WSEDIV2ControlEJB.DocumentoCambiaEstado(gobjEJBDocumento.nid, enumEstadoDeDocumento.DOCUMENTO_RECHAZADO, PAR_ValidaUsuario.nidusuario) Then
                gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.DOCUMENTO_RECHAZADO
                gEstadoDocumentoActual = enumEstadoDeDocumento.DOCUMENTO_RECHAZADO
            End If
        End Sub

        ''' <summary>Stores the file at nombre with the document; a file it already holds is not read or sent again.</summary>
        Public Sub almacenarArchivo(ByVal nombre As String, ByVal modo As String, ByVal descripcion As String)
            WS_WSEDIV2ControlEJB.ArchivoAlmacena(gobjEJBDocumento.nid, nombre, descripcion, If(File.Exists(nombre), File.ReadAllBytes(nombre), Nothing), PAR_ValidaUsuario.nidusuario)
        End Sub

        Public Function firmaReportes() As String
            Return WS_WSEDIV2ControlEJB.FirmaConsulta(gobjEJBDocumento.nid)
        End Function

        Public Sub habilitaBotonesPorEstado(ByVal estado As enumEstadoDeDocumento, ByVal rol As enumRolesUsuario, ByVal tipo As enumTipoDocumento, ByVal documento As WSEDIV2ControlEJB.ClsDocumento)
            BarraSuperior1.tlbarBtnNuevo.Enabled = True
            BarraSuperior1.tlbarBtnGrabar.Enabled = estado = enumEstadoDeDocumento.DOCUMENTO_EN_CAPTURA OrElse estado = enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
            BarraSuperior1.tlbarBtnAprobar.Enabled = estado = enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
            BarraSuperior1.tlbarBtnRechazar.Enabled = estado = enumEstadoDeDocumento.DOCUMENTO_PRECARGADO
            BarraSuperior1.tlbarBtnImpresion.Enabled = documento IsNot Nothing AndAlso documento.nid <> ""
            BarraSuperior1.tlbarBtnCerrar.Enabled = True
        End Sub

        Public Sub Salir()
            Close()
        End Sub

    End Class

    Public Class FormaDeImpresion
        Inherits Form

        Public WithEvents CrystalReportViewer1 As New CrystalDecisions.Windows.Forms.CrystalReportViewer With {.Dock = DockStyle.Fill}

        Public Sub New()
            Text = "Impresión"
            Size = New Size(800, 600)
            Controls.Add(CrystalReportViewer1)
        End Sub
    End Class

End Namespace
