Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.Mod_valmelix

''' <summary>
''' Voyage dialog of the permit: lists the voyages that the document service answers for the
''' signed-in user's company, so that one can be chosen.
''' </summary>
Public Class Dialog1

    Private Viajes() As WSEDIV2ControlEJB.ClsViajes
    Private ViajeElegido As WSEDIV2ControlEJB.ClsViajes

    ''' <summary>
    ''' Shows the dialog modally and answers the chosen voyage, or Nothing when it is closed
    ''' without a choice.
    ''' </summary>
    Public Shadows Function ShowDialog() As WSEDIV2ControlEJB.ClsViajes
        PAR_ClsValidaUsuario.nidempresa = PAR_ValidaUsuario.nidempresa
        PAR_ClsValidaUsuario.nidusuario = PAR_ValidaUsuario.nidusuario
        Viajes = WS_WSEDIV2ControlEJB.ViajesConsulta(PAR_ClsValidaUsuario)
        For Each Viaje In Viajes
            lstViajes.Items.Add(New ListViewItem(New String() {Viaje.nidviaje, Viaje.nombreBuque, Viaje.bandera, Viaje.fechaEta, Viaje.fechaEtf}))
        Next
        MyBase.ShowDialog()
        Return ViajeElegido
    End Function

    ''' <summary>
    ''' Aceptar or a double-click chooses the selected voyage and closes; with no row selected
    ''' nothing happens.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, lstViajes.DoubleClick
        If lstViajes.SelectedIndices.Count > 0 Then
            ViajeElegido = Viajes(lstViajes.SelectedIndices(0))
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

End Class
