' Stand-in for the maker's sign-in web-service proxy (MdlGeneralesEX.WSEDIV2Control) and its server:
' no network, the proxy answers in-process from the users file of the data folder. Written from the
' calls of this project's forms.
Namespace MdlGeneralesEX.WSEDIV2Control

    Public Class EmpresaRoles
        Public nidempresa, nidrol As String
    End Class

    Public Class UsuarioRol
        Public nidpermisos, nidusuarios As String
    End Class

    Public Class ValidaUsuario
        Public nidempresa, nidusuario, NEmpresa, NUsuario, usuario, pass, patente, recinto, sip_maniobrista, sip_naviera As String
        Public DEmpresaRol As EmpresaRoles()
        Public DUsuarioRol, usuarioPermisos As UsuarioRol()
    End Class

    Public Class Servicio
        ''' <summary>The user's data with every field encrypted with the empty key, or Nothing for a wrong user or password.</summary>
        Public Function ValidaUsuarios(ByVal usuario As String, ByVal pass As String) As ValidaUsuario
            Dim filas = AlmacenDatos.Filas("usuarios.xml", "usuario", DesEncriptado(usuario, ""))
            If filas.Length = 0 OrElse filas(0)("pass").ToString <> DesEncriptado(pass, "") Then Return Nothing
            Dim respuesta = AlmacenDatos.Llena(Of ValidaUsuario)(filas(0))
            Dim roles = filas(0)("roles").ToString.Split(","c)
            respuesta.DEmpresaRol = Array.ConvertAll(roles, Function(rol) New EmpresaRoles With {.nidempresa = respuesta.nidempresa, .nidrol = rol})
            respuesta.DUsuarioRol = Array.ConvertAll(roles, Function(rol) New UsuarioRol With {.nidpermisos = rol, .nidusuarios = respuesta.nidusuario})
            respuesta.usuarioPermisos = respuesta.DUsuarioRol
            Return Transforma(respuesta, "", True)
        End Function
    End Class

End Namespace

Namespace MdlGeneralesEX

    ''' <summary>The services' data folder: EDIV2_DATOS when set, else "datos" beside the program.</summary>
    Friend Module AlmacenDatos
        Friend Function Ruta(ByVal archivo As String) As String
            Dim carpeta = Environment.GetEnvironmentVariable("EDIV2_DATOS")
            If String.IsNullOrEmpty(carpeta) Then carpeta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos")
            Return Path.Combine(carpeta, archivo)
        End Function

        ''' <summary>Rows of the XML table file whose column campo holds valor.</summary>
        Friend Function Filas(ByVal archivo As String, ByVal campo As String, ByVal valor As String) As DataRow()
            Dim datos As New DataSet
            datos.ReadXml(Ruta(archivo))
            Return Array.FindAll(datos.Tables(0).Select(), Function(fila) fila(campo).ToString = valor)
        End Function

        ''' <summary>A T whose String fields take the row's columns of the same name.</summary>
        Friend Function Llena(Of T As New)(ByVal fila As DataRow) As T
            Dim objeto As New T
            For Each campo In GetType(T).GetFields
                If campo.FieldType Is GetType(String) AndAlso fila.Table.Columns.Contains(campo.Name) Then campo.SetValue(objeto, fila(campo.Name).ToString)
            Next
            Return objeto
        End Function
    End Module

End Namespace
