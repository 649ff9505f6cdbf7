' Stand-in for the maker's shared forms library MdlGeneralesEX: its document toolbar (namespace
' Barra) and its attached-files control, written from the calls of this project's forms.
Namespace Barra

    ''' <summary>Toolbar of the document forms; each button raises its event.</summary>
    Public Class BarraSuperior
        Inherits ToolStrip

        Public Event ApiNuevo_Click()
        Public Event ApiGrabar_Click()
        Public Event ApiAprobar_Click()
        Public Event ApiRechazar_Click()
        Public Event ApiImpresion_Click()
        Public Event ApiAutoasignar_Click()
        Public Event ApiCopiarDocumento_Click()
        Public Event ApiDesHacer_Click()
        Public Event ApiIzq_Click()
        Public Event ApiDer_Click()
        Public Event ApiCerrar_Click()

        Public tlbarBtnNuevo As ToolStripButton = Boton("Nuevo", Sub() RaiseEvent ApiNuevo_Click())
        Public tlbarBtnGrabar As ToolStripButton = Boton("Grabar", Sub() RaiseEvent ApiGrabar_Click())
        Public tlbarBtnAprobar As ToolStripButton = Boton("Aprobar", Sub() RaiseEvent ApiAprobar_Click())
        Public tlbarBtnRechazar As ToolStripButton = Boton("Rechazar", Sub() RaiseEvent ApiRechazar_Click())
        Public tlbarBtnImpresion As ToolStripButton = Boton("Imprimir", Sub() RaiseEvent ApiImpresion_Click())
        Public tlbarBtnAutoasignar As ToolStripButton = Boton("Autoasignar", Sub() RaiseEvent ApiAutoasignar_Click())
        Public tlbarBtnCopiarDocumento As ToolStripButton = Boton("Copiar", Sub() RaiseEvent ApiCopiarDocumento_Click())
        Public tlbarBtnDesHacer As ToolStripButton = Boton("Deshacer", Sub() RaiseEvent ApiDesHacer_Click())
        Public tlbarBtnIzq As ToolStripButton = Boton("<", Sub() RaiseEvent ApiIzq_Click())
        Public tlbarBtnDer As ToolStripButton = Boton(">", Sub() RaiseEvent ApiDer_Click())
        Public tlbarBtnCerrar As ToolStripButton = Boton("Cerrar", Sub() RaiseEvent ApiCerrar_Click())

        Public Sub New()
            MyBase.New()
        End Sub

        Private Function Boton(ByVal texto As String, ByVal accion As Action) As ToolStripButton
            Dim b As New ToolStripButton(texto)
            AddHandler b.Click, Sub() If b.Enabled Then accion()
            Items.Add(b)
            Return b
        End Function
    End Class

End Namespace

Namespace MdlGeneralesEX

    ''' <summary>List of the files attached to a document, with a button to add one.</summary>
    Public Class ucArchivos
        Inherits UserControl

        Private lista As New ListBox With {.Dock = DockStyle.Fill, .HorizontalScrollbar = True}
        Friend btnAgregar As New Button With {.Text = "Agregar", .Dock = DockStyle.Bottom}

        Public Sub New()
            Controls.Add(lista)
            Controls.Add(btnAgregar)
            AddHandler btnAgregar.Click, Sub()
                                             Using dialogo As New OpenFileDialog
                                                 If dialogo.ShowDialog = DialogResult.OK Then agregarArchivo(dialogo.FileName)
                                             End Using
                                         End Sub
        End Sub

        Public ReadOnly Property Cuantos As Integer
            Get
                Return lista.Items.Count
            End Get
        End Property

        ''' <summary>Path of attached file i, the one almacenarArchivo stores.</summary>
        Public Function Descripcion(ByVal i As Integer) As String
            Return lista.Items(i)
        End Function

        Public Sub agregarArchivo(ByVal ruta As String)
            If Not lista.Items.Contains(ruta) Then lista.Items.Add(ruta)
        End Sub

        ''' <summary>Lists the files the document holds (Nothing empties the list).</summary>
        Public Sub agregarArchivos(ByVal relacion As WSEDIV2ControlEJB.ClsArchivo())
            lista.Items.Clear()
            If relacion Is Nothing Then Return
            For Each archivo In relacion
                agregarArchivo(archivo.nombre)
            Next
        End Sub

        ''' <summary>View only: the list can be browsed, no file can be added.</summary>
        Public Sub paraVisualizar()
            Enabled = True
            btnAgregar.Enabled = False
        End Sub
    End Class

End Namespace
