' Handles user-interface events for this form. A mouse click in any of the listed text boxes
' selects the box's whole content, and an edit in the PUERTO column of gridUltimosPuertos copies
' the value into the same row's NIDPUERTO cell. Two buttons work with an attached file whose path
' is kept in txtArchivo: one chooses the file and the other opens it.
Imports MdlGeneralesEX.mdlGenerales
Imports Infragistics
Imports Infragistics.Win
Imports Infragistics.shared
Imports Infragistics.Win.UltraWinEditors
Imports MdlGeneralesEX.ServicioAutenticacion.SACWEBServAuth
Imports MdlGeneralesEX

Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    ''' <summary>
    ''' Selecting all text on click lets a typed value replace the old one instead of being inserted
    ''' into it; the handlers that follow repeat this for each box.
    ''' </summary>
    Private Sub txtcaladoproa_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtcaladoproa.MouseClick
        Me.txtcaladoproa.SelectAll()
    End Sub

    Private Sub txtEslora_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtEslora.MouseClick
        Me.txtEslora.SelectAll()
    End Sub

    Private Sub txtTRN_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtTRN.MouseClick
        Me.txtTRN.SelectAll()
    End Sub

    Private Sub txtcaladopopa_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtcaladopopa.MouseClick
        Me.txtcaladopopa.SelectAll()
    End Sub

    Private Sub txtManga_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtManga.MouseClick
        Me.txtManga.SelectAll()
    End Sub

    Private Sub txtarqueo_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtarqueo.MouseClick
        Me.txtarqueo.SelectAll()
    End Sub

    Private Sub txtaño_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtaño.MouseClick
        Me.txtaño.SelectAll()
    End Sub

    Private Sub txtIMO_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtIMO.MouseClick
        Me.txtIMO.SelectAll()
    End Sub

    Private Sub txtregistrosinoptico_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtregistrosinoptico.MouseClick
        Me.txtregistrosinoptico.SelectAll()
    End Sub

    Private Sub txtPesomuerto_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPesomuerto.MouseClick
        Me.txtPesomuerto.SelectAll()
    End Sub

    Private Sub UltraGrid1_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs)

    End Sub

    Private Sub gridUltimosPuertos_AfterExitEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles gridUltimosPuertos.AfterExitEditMode

    End Sub

    Private Sub gridUltimosPuertos_AfterRowInsert(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.RowEventArgs) Handles gridUltimosPuertos.AfterRowInsert

    End Sub

    Private Sub txtUltimosPuertos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUltimosPuertos.TextChanged

    End Sub

    ''' <summary>
    ''' The column is matched by its header caption, not its key, so renaming the caption stops the
    ''' copy.
    ''' </summary>
    Private Sub gridUltimosPuertos_AfterCellUpdate(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.CellEventArgs) Handles gridUltimosPuertos.AfterCellUpdate
        If e.Cell.Column.Header.Caption.Equals("PUERTO") Then
            ' A cleared cell (Nothing) leaves NIDPUERTO unchanged.
            If Not e.Cell.Value Is Nothing Then
                ' Reads from and writes to ActiveRow rather than e.Cell.Row, so this relies on the
                ' edited cell being in the active row. A port chosen as X in PUERTO sets NIDPUERTO
                ' to X.
                Me.gridUltimosPuertos.ActiveRow.Cells("NIDPUERTO").Value = Me.gridUltimosPuertos.ActiveRow.Cells("PUERTO").Value
            End If
        End If
    End Sub


    ''' <summary>
    ''' Opens the attached file only when txtArchivo holds a path. The mode is "L" unless the
    ''' document's nidestado_documento is APROBADO, in which case it is "E".
    ''' </summary>
    Private Sub btnverpago_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnverpago.Click
        Dim modoAbrir As String = "L"
        Try
            If txtArchivo.Text.Length > 0 Then
                If (gobjEJBDocumento.nidestado_documento = enumEstadoDeDocumento.APROBADO) Then modoAbrir = "E"
                ' The last argument joins "CAP|PE|" with the nid of the first captpermisoentrada
                ' entry; a nid of 57 gives "CAP|PE|57".
                mostrarContenidoDeArchivo(Me.ParentForm, gobjEJBDocumento, txtArchivo.Text, "Contenido Archivo", False, modoAbrir, "CAP|PE|" & gobjEJBDocumento.captpermisoentrada(0).nid.ToString())

            End If
        Catch ex As Exception
            ' Any failure, including a missing first captpermisoentrada entry, is reported in a
            ' message box, and no file is opened.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnbuscararchivo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbuscararchivo.Click
        ' Hands txtArchivo to SelecionarArchivo; btnverpago_Click only opens something once that
        ' box holds text.
        Call SelecionarArchivo(Me.txtArchivo)
    End Sub

End Class
