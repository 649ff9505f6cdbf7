' Signs in a fixed demo user through a web service when the form loads and decrypts the reply into
' the shared Mod_valmelix module. It then copies identity fields, sets one "1" flag for each known
' role number and looks up the user's company in a local configuration data set. Two buttons each
' build a documentoCapitaniaPermisoEntrada form, call Init before Show, and differ in the document
' state, type, id and owner they pass. Mod_valmelix is the only state this file shares, and Load
' is the only code here that writes it.
Option Compare Text

Imports MdlGeneralesEX

Public Class Form1

    ''' <summary>
    ''' Signs in the demo user, copies the decrypted roles and permissions into Mod_valmelix and
    ''' sets a session flag for each role found. Any exception reaching the outer Catch is
    ''' shown to the user, and every step after it is left undone.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds the still-encrypted reply, because the role and permission arrays are decrypted
        ' field by field from it below.
        Dim Clase As WSEDIV2Control.ValidaUsuario
        Dim TotalArray As Decimal = 0
        Dim Contador As Decimal = 0
        Dim lDs_configuracionLocal As New DS_configuracionLocal
        Dim drLocal As DataRow = Nothing
        Dim sUsuarioLocal As String = ""

        Try

            Clase = Nothing
            ' This loop makes exactly one pass. An exception inside it sets Clase to Nothing and
            ' goes on to the outer Catch, which reports it.
            For n As Integer = 1 To 1
                Try
                    ' Both credentials are encrypted before the call. If the service throws, the
                    ' inner Catch rethrows and no Mod_valmelix field below is set.
                    Clase = WS_WSEDIV2Control.ValidaUsuarios(Encriptado("usuario_demo", sUsuarioLocal), Encriptado("<PASSWORD>", sUsuarioLocal))
                    Mod_valmelix.PAR_ValidaUsuario = DesEncriptaClaseValidaUsuario(Clase, sUsuarioLocal)
                    Mod_valmelix.PAR_ClsValidaUsuario = New WSEDIV2ControlEJB.ClsValidaUsuario

                    ' ReDim without Preserve replaces whatever array the decryption step left, so
                    ' every element is rebuilt from Clase. With 3 entries, Length - 1 = 2 gives
                    ' indices 0 to 2. An empty array gives ReDim(-1), a zero-length array, and the
                    ' loop is skipped. A Nothing array throws on .Length.
                    ReDim Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Clase.DEmpresaRol.Length - 1)
                    For i As Integer = 0 To Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol.Length - 1
                        Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i) = New WSEDIV2Control.EmpresaRoles
                        Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidempresa = DesEncriptado(Clase.DEmpresaRol(i).nidempresa, "")
                        Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(i).nidrol = DesEncriptado(Clase.DEmpresaRol(i).nidrol, "")
                    Next

                    ' Same rebuild as the company roles, for the user-role pairs.
                    ReDim Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(Clase.DUsuarioRol.Length - 1)
                    For i As Integer = 0 To Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol.Length - 1
                        Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(i) = New WSEDIV2Control.UsuarioRol
                        Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(i).nidpermisos = DesEncriptado(Clase.DUsuarioRol(i).nidpermisos, "")
                        Mod_valmelix.PAR_ValidaUsuario.DUsuarioRol(i).nidusuarios = DesEncriptado(Clase.DUsuarioRol(i).nidusuarios, "")
                    Next

                    If Not IsNothing(Mod_valmelix.PAR_ValidaUsuario.pass) Then
                        Mod_valmelix.PAR_ValidaUsuario.pass = Mod_valmelix.PAR_ValidaUsuario.pass.Clone
                    End If



                    ' Same rebuild again, for the user's permissions.
                    ReDim Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(Clase.usuarioPermisos.Length - 1)
                    For i As Integer = 0 To Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos.Length - 1
                        Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(i) = New WSEDIV2Control.UsuarioRol
                        Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(i).nidpermisos = DesEncriptado(Clase.usuarioPermisos(i).nidpermisos, "")
                        Mod_valmelix.PAR_ValidaUsuario.usuarioPermisos(i).nidusuarios = DesEncriptado(Clase.usuarioPermisos(i).nidusuarios, "")
                    Next


                    ' Fills the ClsValidaUsuario object created above with the already decrypted
                    ' identity fields.
                    Mod_valmelix.PAR_ClsValidaUsuario.nidempresa = Mod_valmelix.PAR_ValidaUsuario.nidempresa
                    Mod_valmelix.PAR_ClsValidaUsuario.nidusuario = Mod_valmelix.PAR_ValidaUsuario.nidusuario
                    Mod_valmelix.PAR_ClsValidaUsuario.NEmpresa = Mod_valmelix.PAR_ValidaUsuario.NEmpresa
                    Mod_valmelix.PAR_ClsValidaUsuario.NUsuario = Mod_valmelix.PAR_ValidaUsuario.NUsuario

                    If Not Clase Is Nothing Then
                        Exit For
                    End If

                Catch ex As Exception
                    Clase = Nothing
                    ' A bare Throw keeps the original stack trace, so the outer Catch shows the
                    ' service or decryption error.
                    Throw
                End Try
            Next


            Mod_valmelix.PAR_USUARIO = "usuario_demo"
            Mod_valmelix.PAR_PASS = "<PASSWORD>"
            ' Takes the company id decrypted at sign-in, before it is overwritten at the end of
            ' Load.
            Mod_valmelix.PAR_NAVIERA = Mod_valmelix.PAR_ValidaUsuario.nidempresa
            Mod_valmelix.PAR_ID = Mod_valmelix.PAR_ValidaUsuario.NUsuario
            Mod_valmelix.PAR_DatosUsuario = Mod_valmelix.PAR_ValidaUsuario
            Mod_valmelix.PAR_DatosUsuario.usuario = "usuario_demo"


            ' Stores an empty string instead of Nothing, so later code reading PAR_PATENTE always
            ' gets a String.
            If Mod_valmelix.PAR_ValidaUsuario.patente Is Nothing Then
                Mod_valmelix.PAR_PATENTE = ""
            Else
                Mod_valmelix.PAR_PATENTE = Mod_valmelix.PAR_ValidaUsuario.patente
            End If

            ' Decimal bounds that are used as array indexes. With 2 roles, TotalArray is 1, the
            ' body runs for Contador 0 and 1, and the loop stops at 2.
            TotalArray = Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol.Length - 1
            Contador = 0

            ' The test runs before the body, so an empty array sets no flag.
            Do Until TotalArray < Contador
                ' Each role is tested against every number, so a user with several roles gets
                ' several flags. Flags are only set to "1" and never cleared here.
                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("4") Then
                    Mod_valmelix.PAR_AA = "1"
                End If

                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("1") Then
                    Mod_valmelix.PAR_TRA = "1"
                End If

                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("2") Then
                    Mod_valmelix.PAR_REC = "1"
                End If

                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("3") Then
                    Mod_valmelix.PAR_MAN = "1"
                End If

                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("7") Then
                    Mod_valmelix.PAR_ADU = "1"
                End If

                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("10") Then
                    Mod_valmelix.PAR_CONT = "1"
                End If

                If Mod_valmelix.PAR_ValidaUsuario.DEmpresaRol(Contador).nidrol.Equals("11") Then
                    Mod_valmelix.PAR_NAV = "1"
                End If

                Contador = Contador + 1
            Loop

            Try
                ' Rows.Find needs a primary key on the table, and Tables returns Nothing for an
                ' unknown name. Either failure is caught here, shown as a configuration error, and
                ' Load goes on.
                drLocal = lDs_configuracionLocal.Tables("empresas").Rows.Find(Mod_valmelix.PAR_DatosUsuario.nidempresa)
            Catch ex As Exception
                MsgBox("Archivos de Configuración dañado o no se encuentra")

            End Try


            lDs_configuracionLocal = Nothing


            ' These are set after the role loop and after the values read into Mod_valmelix above.
            Mod_valmelix.PAR_ValidaUsuario.nidusuario = 640
            ' PAR_NAVIERA and PAR_PATENTE already hold the sign-in values, so they keep them after
            ' these assignments.
            Mod_valmelix.PAR_ValidaUsuario.nidempresa = 208
            Mod_valmelix.PAR_ValidaUsuario.patente = ""

        Catch ex As Exception
            ' Reached by any error from the sign-in loop or the copying after it. The message
            ' includes the exception text.
            MsgBox("No se pudo iniciar la sesión: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim x As New documentoCapitaniaPermisoEntrada
        ' Opens the document in query and report mode as a transport user, with id 0, no owner,
        ' and display-only actions.
        x.Init(mdlGenerales.enumEstadoDeDocumento.CONSULTA_MODIFICACION_REPORTES, mdlGenerales.enumTipoDocumento.CAPITANIA_PERMISO_ENTRADA, mdlGenerales.enumRolesUsuario.TRANSPORTISTA, 0, Nothing, mdlGenerales.enumAccionesDeDocumento.SOLO_MOSTRAR)
        x.Show()
    End Sub
    Private Sub validaPermisos(ByVal pTotal As Integer, ByVal clase As WSEDIV2Control.ValidaUsuario)

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim x As New documentoCapitaniaPermisoEntrada
        ' Opens a preloaded document with the given type and id. Me.ParentForm is Nothing unless
        ' this form is an MDI child.
        x.Init(mdlGenerales.enumEstadoDeDocumento.DOCUMENTO_PRECARGADO, 6, mdlGenerales.enumRolesUsuario.TRANSPORTISTA, 7506, Me.ParentForm, mdlGenerales.enumAccionesDeDocumento.SOLO_MOSTRAR)
        x.Show()
    End Sub
End Class
