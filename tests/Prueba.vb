''' <summary>
''' Base of the tests: each test gets a data folder of its own for the document service, starts
''' Form1 (whose load signs in the demo user) and answers the modal windows the program opens: it
''' closes message boxes (keeping their text in Mensajes), picks voyage ElegirViaje in Dialog1 and
''' file ArchivoElegido in a file dialog.
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class Prueba

    Protected Mensajes As New List(Of String)
    Protected ElegirViaje As Integer = 0
    Protected ArchivoElegido As String
    Protected Inicio As Form1
    Protected Datos As String
    Private WithEvents Reloj As Timer

    <SetUp> Public Sub Preparar()
        Datos = Path.Combine(Path.GetTempPath, "permiso-" & Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(Datos)
        For Each inicial In Directory.GetFiles(Path.Combine(TestContext.CurrentContext.TestDirectory, "datos"))
            File.Copy(inicial, Path.Combine(Datos, Path.GetFileName(inicial)))
        Next
        Environment.SetEnvironmentVariable("EDIV2_DATOS", Datos)
        Reloj = New Timer With {.Interval = 50}
        Reloj.Start()
        Inicio = New Form1
        Inicio.Show()
        Application.DoEvents()
    End Sub

    <TearDown> Public Sub Terminar()
        Reloj.Stop()
        For Each ventana In Application.OpenForms.Cast(Of Form).ToList
            ventana.Dispose()
        Next
        Directory.Delete(Datos, True)
    End Sub

    Private Sub Reloj_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Reloj.Tick
        For Each ventana In Application.OpenForms.Cast(Of Form).ToList
            Select Case ventana.GetType.Name
                Case "MessageBoxForm"
                    Mensajes.Add(ventana.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(ventana))
                    ventana.Close()
                Case "DialogForm"
                    ventana.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ArchivoElegido
                    ventana.Controls.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
                Case "Dialog1"
                    Dim dialogo = CType(ventana, Dialog1)
                    dialogo.lstViajes.Items(ElegirViaje).Selected = True
                    dialogo.OK_Button.PerformClick()
            End Select
        Next
    End Sub

    ''' <summary>Clicks a button of Form1 and answers the permit form it opens.</summary>
    Protected Function Abrir(ByVal boton As Button) As documentoCapitaniaPermisoEntrada
        boton.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of documentoCapitaniaPermisoEntrada).Last
    End Function

    ''' <summary>Clicks a button of the permit form, showing first the tab that holds it.</summary>
    Protected Sub Clic(ByVal boton As Button)
        Dim pagina = boton.Parent
        Do Until TypeOf pagina Is TabPage OrElse TypeOf pagina Is Form
            pagina = pagina.Parent
        Loop
        If TypeOf pagina Is TabPage Then CType(pagina.Parent, TabControl).SelectedTab = pagina
        boton.PerformClick()
        Application.DoEvents()
    End Sub

    Protected Sub Pulsar(ByVal boton As ToolStripButton)
        boton.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>A user's new permit: "grabar", Nuevo and every required field captured.</summary>
    Protected Function Capturar() As documentoCapitaniaPermisoEntrada
        Dim f = Abrir(Inicio.Button1)
        Pulsar(f.BarraSuperior1.tlbarBtnNuevo)
        f.buscaViaje.PerformClick()
        f.txtCapitan.Text = "JUAN PEREZ"
        f.txtColor.Text = "AZUL"
        f.txtmuelle.Value = "M01"
        f.txtTipodeBuque.Value = "PC"
        f.txtpuertoregistro.Value = "MXZLO"
        f.txtEslora.Value = 294
        f.txtManga.Value = 32
        f.txtDesc.Text = "CONTENEDORES"
        f.txtArmador.Text = "MEDITERRANEAN SHIPPING"
        f.txtarqueo.Value = 53000
        f.txtaño.Value = 2008
        f.txtcertseg.Value = "PA"
        f.txtIMO.Value = 9351529
        f.txtregistrosinoptico.Value = 4512
        f.txtnivelproteccion.Text = "Nivel 1"
        f.txtPesomuerto.Value = 61000
        f.txtRemolcadores.Value = "1"
        AgregarPuerto(f, "MANZANILLO", "05/03/2024")
        f.UcArchivos1.agregarArchivo(Archivo("anexo.txt", "Lista de tripulantes"))
        f.txtFac.Text = "TRANSPORTES MARITIMOS"
        f.txtRfc.Text = "TMG010101AB1"
        f.txtDomicilio.Text = "AV. DEL PUERTO 100"
        f.txtColonia.Text = "CENTRO"
        f.txtCp.Text = "28200"
        f.txtTelefono.Text = "3143320000"
        f.txtCiudad.Text = "MANZANILLO"
        f.txtEdo.Text = "COLIMA"
        f.txtNombre.Text = "PAGO DE DERECHOS"
        ArchivoElegido = Archivo("pago.txt", "Recibo 778899")
        Clic(f.btnbuscararchivo)
        Return f
    End Function

    ''' <summary>Captures a new permit, saves it with Grabar and closes the form: the store then holds document 7506.</summary>
    Protected Sub GrabarPermiso()
        Dim f = Capturar()
        Pulsar(f.BarraSuperior1.tlbarBtnGrabar)
        f.Close()
        Mensajes.Clear()
    End Sub

    ''' <summary>Types a date and a port in the grid's row for a new row, as a user does.</summary>
    Protected Sub AgregarPuerto(ByVal f As documentoCapitaniaPermisoEntrada, ByVal puerto As String, ByVal fecha As String)
        Dim grid As DataGridView = f.gridUltimosPuertos
        Escribir(grid, grid.Rows(grid.NewRowIndex).Cells("FECHA"), fecha)
        Escribir(grid, grid.Rows(grid.RowCount - 2).Cells("PUERTO"), puerto)
    End Sub

    Protected Sub Escribir(ByVal grid As DataGridView, ByVal celda As DataGridViewCell, ByVal texto As String)
        grid.CurrentCell = celda
        grid.BeginEdit(True)
        grid.EditingControl.Text = texto
        grid.NotifyCurrentCellDirty(True)
        grid.EndEdit()
        Application.DoEvents()
    End Sub

    Protected Function Archivo(ByVal nombre As String, ByVal contenido As String) As String
        Archivo = Path.Combine(Datos, nombre)
        File.WriteAllText(Archivo, contenido)
    End Function

    ''' <summary>The document as the service stores it.</summary>
    Protected Function Almacenado(ByVal nid As String) As WSEDIV2ControlEJB.ClsDocumento
        Return WS_WSEDIV2ControlEJB.DocumentoConsulta(nid, PAR_ClsValidaUsuario, New WSEDIV2ControlEJB.ClsCifrado With {.PCifrado = Encriptado(clControlMensajes.CifradoDocumentoPlaneacion, nid)})
    End Function

End Class
