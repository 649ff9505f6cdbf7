Partial Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm
	Implements MdlGeneralesEX.MFB

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Form.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo2 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo1 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha Estimada de Despacho", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraToolTipInfo6 As Infragistics.Win.UltraWinToolTip.UltraToolTipInfo = New Infragistics.Win.UltraWinToolTip.UltraToolTipInfo("Fecha Estimada de Arribo", Infragistics.Win.ToolTipImage.[Default], Nothing, Infragistics.Win.DefaultableBoolean.[Default])
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoCapitaniaPermisoEntrada))
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand25 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PAISES", -1)
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAISM3")
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.fechaPuerto = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.grpDetalle = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtETF = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtETA = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtPesomuerto = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.txtIMO = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.txtarqueo = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.txtcertseg = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
        Me.txtnivelproteccion = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
        Me.txtregistrosinoptico = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel
        Me.txtaño = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.txtArmador = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.txtNaviera = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCapitan = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtBandera = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtpuertoregistro = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.txtManga = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEslora = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.txtnidbuque = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtcaladopopa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.txtcaladoproa = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.txtColor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtTRN = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDesc = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTRB = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UcArchivos1 = New MdlGeneralesEX.ucArchivos
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.txtNombre = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEdo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCiudad = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTelefono = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCp = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.txtColonia = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDomicilio = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
        Me.txtRfc = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.txtFac = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox
        Me.txtRef = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnverpago = New Infragistics.Win.Misc.UltraButton
        Me.btnbuscararchivo = New Infragistics.Win.Misc.UltraButton
        Me.txtImporte = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel
        Me.txtArchivo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel
        Me.txtRefAlfa = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox
        Me.lstCodigos = New System.Windows.Forms.ListView()
        Me.codigo = New System.Windows.Forms.ColumnHeader()
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.buscaViaje = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFechadeFondeo = New Infragistics.Win.Misc.UltraLabel
        Me.txtFechaEntrada = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel
        Me.txtletrallamada = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txtUltimosPuertos = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.DS_Auxiliar1 = New DS_Auxiliar
        Me.gridUltimosPuertos = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.BSPaises = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTipodeBuque = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtBuque = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtmuelle = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.BSPuertos = New System.Windows.Forms.BindingSource(Me.components)
        Me.UltraCombo3 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraCombo2 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.UltraCombo1 = New Infragistics.Win.UltraWinGrid.UltraCombo
        Me.txtRemolcadores = New Infragistics.Win.UltraWinGrid.UltraCombo
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fechaPuerto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.grpDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetalle.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.txtETF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtETA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        CType(Me.txtPesomuerto, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIMO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtarqueo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcertseg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnivelproteccion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtregistrosinoptico, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtaño, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArmador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNaviera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCapitan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBandera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtpuertoregistro, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEslora, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtnidbuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcaladopopa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtcaladoproa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTRN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTRB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.txtNombre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEdo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCiudad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColonia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDomicilio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRfc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        CType(Me.txtRef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRefAlfa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaEntrada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.txtletrallamada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUltimosPuertos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridUltimosPuertos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPaises, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipodeBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBuque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtmuelle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BSPuertos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemolcadores, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(761, 42)
        '
        'fechaPuerto
        '
        Appearance23.BackColorDisabled = System.Drawing.Color.Beige
        Me.fechaPuerto.Appearance = Appearance23
        Me.fechaPuerto.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaPuerto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.fechaPuerto.Enabled = False
        Me.fechaPuerto.Location = New System.Drawing.Point(167, 61)
        Me.fechaPuerto.MaskInput = "{LOC}dd/mm/yyyy"
        Me.fechaPuerto.Name = "fechaPuerto"
        Me.fechaPuerto.NullText = "Obligatorio"
        Me.fechaPuerto.Size = New System.Drawing.Size(70, 21)
        Me.fechaPuerto.TabIndex = 150
        Me.fechaPuerto.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.fechaPuerto.Visible = False
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.txtFechaEntrada)
        Me.UltraTabPageControl1.Controls.Add(Me.grpDetalle)
        Me.UltraTabPageControl1.Controls.Add(Me.txtNaviera)
        Me.UltraTabPageControl1.Controls.Add(Me.lblFechadeFondeo)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(689, 419)
        '
        'grpDetalle
        '
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.BorderColor = System.Drawing.Color.YellowGreen
        Appearance22.BorderColor2 = System.Drawing.Color.White
        Appearance22.BorderColor3DBase = System.Drawing.Color.Honeydew
        Me.grpDetalle.Appearance = Appearance22
        Me.grpDetalle.Controls.Add(Me.txtletrallamada)
        Me.grpDetalle.Controls.Add(Me.UltraLabel8)
        Me.grpDetalle.Controls.Add(Me.UltraGroupBox2)
        Me.grpDetalle.Controls.Add(Me.txtETF)
        Me.grpDetalle.Controls.Add(Me.txtETA)
        Me.grpDetalle.Controls.Add(Me.UltraGroupBox3)
        Me.grpDetalle.Controls.Add(Me.UltraLabel12)
        Me.grpDetalle.Controls.Add(Me.txtTipodeBuque)
        Me.grpDetalle.Controls.Add(Me.UltraLabel38)
        Me.grpDetalle.Controls.Add(Me.txtCapitan)
        Me.grpDetalle.Controls.Add(Me.txtBandera)
        Me.grpDetalle.Controls.Add(Me.txtBuque)
        Me.grpDetalle.Controls.Add(Me.txtmuelle)
        Me.grpDetalle.Controls.Add(Me.txtpuertoregistro)
        Me.grpDetalle.Controls.Add(Me.UltraLabel25)
        Me.grpDetalle.Controls.Add(Me.txtManga)
        Me.grpDetalle.Controls.Add(Me.UltraLabel37)
        Me.grpDetalle.Controls.Add(Me.UltraLabel17)
        Me.grpDetalle.Controls.Add(Me.txtEslora)
        Me.grpDetalle.Controls.Add(Me.UltraLabel18)
        Me.grpDetalle.Controls.Add(Me.txtnidbuque)
        Me.grpDetalle.Controls.Add(Me.txtcaladopopa)
        Me.grpDetalle.Controls.Add(Me.UltraLabel14)
        Me.grpDetalle.Controls.Add(Me.txtcaladoproa)
        Me.grpDetalle.Controls.Add(Me.UltraLabel15)
        Me.grpDetalle.Controls.Add(Me.txtColor)
        Me.grpDetalle.Controls.Add(Me.txtTRN)
        Me.grpDetalle.Controls.Add(Me.UltraLabel11)
        Me.grpDetalle.Controls.Add(Me.UltraLabel10)
        Me.grpDetalle.Controls.Add(Me.UltraLabel7)
        Me.grpDetalle.Controls.Add(Me.UltraLabel6)
        Me.grpDetalle.Controls.Add(Me.UltraLabel1)
        Me.grpDetalle.Controls.Add(Me.UltraLabel9)
        Me.grpDetalle.Controls.Add(Me.txtDesc)
        Me.grpDetalle.Controls.Add(Me.UltraLabel5)
        Me.grpDetalle.Controls.Add(Me.txtTRB)
        Me.grpDetalle.Controls.Add(Me.UltraLabel4)
        Me.grpDetalle.Controls.Add(Me.UltraLabel2)
        Me.grpDetalle.Controls.Add(Me.UltraLabel13)
        Me.grpDetalle.Location = New System.Drawing.Point(4, 35)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(680, 379)
        Me.grpDetalle.TabIndex = 36
        Me.grpDetalle.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.fechaPuerto)
        Me.UltraGroupBox2.Controls.Add(Me.txtUltimosPuertos)
        Me.UltraGroupBox2.Controls.Add(Me.gridUltimosPuertos)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(14, 213)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(313, 159)
        Me.UltraGroupBox2.TabIndex = 142
        Me.UltraGroupBox2.Text = "Ultimos Puertos"
        Appearance6.BackColor = System.Drawing.Color.Beige
        Appearance6.BackColor2 = System.Drawing.Color.Gainsboro
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        UltraToolTipInfo2.Appearance = Appearance6
        UltraToolTipInfo2.ToolTipTextFormatted = "<span style=""font-family:Arial_x003B_"">Ingrese los últimos 10 puertos, evite de" & _
            "jar renglones en blanco y asegure llenar puerto y fecha.</span>"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.UltraGroupBox2, UltraToolTipInfo2)
        Me.UltraGroupBox2.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'txtETF
        '
        Appearance2.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtETF.Appearance = Appearance2
        Me.txtETF.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtETF.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtETF.Enabled = False
        Me.txtETF.Location = New System.Drawing.Point(544, 128)
        Me.txtETF.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.txtETF.Name = "txtETF"
        Me.txtETF.NullText = "Obligatorio"
        Me.txtETF.Size = New System.Drawing.Size(111, 21)
        Me.txtETF.TabIndex = 20
        Appearance3.BackColor = System.Drawing.Color.Beige
        Appearance3.BackColor2 = System.Drawing.Color.Gainsboro
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        UltraToolTipInfo1.Appearance = Appearance3
        UltraToolTipInfo1.ToolTipText = "Fecha Estimada de Despacho"
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtETF, UltraToolTipInfo1)
        Me.txtETF.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtETA
        '
        Appearance4.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtETA.Appearance = Appearance4
        Me.txtETA.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtETA.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtETA.Enabled = False
        Me.txtETA.Location = New System.Drawing.Point(544, 103)
        Me.txtETA.MaskInput = "{LOC}dd/mm/yyyy hh:mm"
        Me.txtETA.Name = "txtETA"
        Me.txtETA.NullText = "Obligatorio"
        Me.txtETA.Size = New System.Drawing.Size(111, 21)
        Me.txtETA.TabIndex = 19
        Appearance5.BackColor = System.Drawing.Color.Beige
        Appearance5.BackColor2 = System.Drawing.Color.Gainsboro
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50
        UltraToolTipInfo6.Appearance = Appearance5
        UltraToolTipInfo6.ToolTipText = "Fecha Estimada de Arribo"
        UltraToolTipInfo6.ToolTipTextFormatted = resources.GetString("UltraToolTipInfo6.ToolTipTextFormatted")
        Me.UltraToolTipManager1.SetUltraToolTip(Me.txtETA, UltraToolTipInfo6)
        Me.txtETA.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.txtETA.Visible = False
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.txtPesomuerto)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel34)
        Me.UltraGroupBox3.Controls.Add(Me.txtIMO)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel16)
        Me.UltraGroupBox3.Controls.Add(Me.txtarqueo)
        Me.UltraGroupBox3.Controls.Add(Me.txtcertseg)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel33)
        Me.UltraGroupBox3.Controls.Add(Me.txtnivelproteccion)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel35)
        Me.UltraGroupBox3.Controls.Add(Me.txtregistrosinoptico)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel36)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel32)
        Me.UltraGroupBox3.Controls.Add(Me.txtaño)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel31)
        Me.UltraGroupBox3.Controls.Add(Me.txtArmador)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel30)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(332, 213)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(338, 158)
        Me.UltraGroupBox3.TabIndex = 33
        Me.UltraGroupBox3.Text = "PBIP"
        Me.UltraGroupBox3.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'txtPesomuerto
        '
        Appearance48.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtPesomuerto.Appearance = Appearance48
        Me.txtPesomuerto.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtPesomuerto.Enabled = False
        Me.txtPesomuerto.Location = New System.Drawing.Point(237, 120)
        Me.txtPesomuerto.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtPesomuerto.Name = "txtPesomuerto"
        Me.txtPesomuerto.NullText = "Obligatorio"
        Me.txtPesomuerto.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtPesomuerto.Size = New System.Drawing.Size(97, 21)
        Me.txtPesomuerto.TabIndex = 41
        '
        'UltraLabel34
        '
        Appearance49.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel34.Appearance = Appearance49
        Me.UltraLabel34.AutoSize = True
        Me.UltraLabel34.Location = New System.Drawing.Point(239, 104)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(68, 14)
        Me.UltraLabel34.TabIndex = 141
        Me.UltraLabel34.Text = "Peso Muerto"
        '
        'txtIMO
        '
        Appearance46.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtIMO.Appearance = Appearance46
        Me.txtIMO.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtIMO.Enabled = False
        Me.txtIMO.Location = New System.Drawing.Point(234, 76)
        Me.txtIMO.MaskInput = "nnnnnnn"
        Me.txtIMO.Name = "txtIMO"
        Me.txtIMO.NullText = "Obligatorio"
        Me.txtIMO.Size = New System.Drawing.Size(97, 21)
        Me.txtIMO.TabIndex = 38
        '
        'UltraLabel16
        '
        Appearance47.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel16.Appearance = Appearance47
        Me.UltraLabel16.AutoSize = True
        Me.UltraLabel16.Location = New System.Drawing.Point(238, 61)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(26, 14)
        Me.UltraLabel16.TabIndex = 140
        Me.UltraLabel16.Text = "IMO"
        '
        'txtarqueo
        '
        Appearance42.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtarqueo.Appearance = Appearance42
        Me.txtarqueo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtarqueo.Enabled = False
        Me.txtarqueo.Location = New System.Drawing.Point(234, 35)
        Me.txtarqueo.MaskInput = "{LOC}nnnnn.nn"
        Me.txtarqueo.Name = "txtarqueo"
        Me.txtarqueo.NullText = "Obligatorio"
        Me.txtarqueo.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Double]
        Me.txtarqueo.Size = New System.Drawing.Size(98, 21)
        Me.txtarqueo.TabIndex = 35
        '
        'txtcertseg
        '
        Me.txtcertseg.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtcertseg.DataSource = Me.BSPaises
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtcertseg.DisplayLayout.Appearance = Appearance43
        UltraGridColumn85.Header.VisiblePosition = 0
        UltraGridColumn85.Hidden = True
        UltraGridColumn86.Header.VisiblePosition = 1
        UltraGridColumn87.Header.VisiblePosition = 2
        UltraGridColumn87.Hidden = True
        UltraGridBand25.Columns.AddRange(New Object() {UltraGridColumn85, UltraGridColumn86, UltraGridColumn87})
        Me.txtcertseg.DisplayLayout.BandsSerializer.Add(UltraGridBand25)
        Me.txtcertseg.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtcertseg.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance118.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance118.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance118.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance118.BorderColor = System.Drawing.SystemColors.Window
        Me.txtcertseg.DisplayLayout.GroupByBox.Appearance = Appearance118
        Appearance119.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtcertseg.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance119
        Me.txtcertseg.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance120.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance120.BackColor2 = System.Drawing.SystemColors.Control
        Appearance120.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance120.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtcertseg.DisplayLayout.GroupByBox.PromptAppearance = Appearance120
        Me.txtcertseg.DisplayLayout.MaxColScrollRegions = 1
        Me.txtcertseg.DisplayLayout.MaxRowScrollRegions = 1
        Appearance50.BackColor = System.Drawing.SystemColors.Window
        Appearance50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtcertseg.DisplayLayout.Override.ActiveCellAppearance = Appearance50
        Appearance51.BackColor = System.Drawing.SystemColors.Highlight
        Appearance51.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtcertseg.DisplayLayout.Override.ActiveRowAppearance = Appearance51
        Me.txtcertseg.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtcertseg.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance54.BackColor = System.Drawing.SystemColors.Window
        Me.txtcertseg.DisplayLayout.Override.CardAreaAppearance = Appearance54
        Appearance55.BorderColor = System.Drawing.Color.Silver
        Appearance55.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtcertseg.DisplayLayout.Override.CellAppearance = Appearance55
        Me.txtcertseg.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtcertseg.DisplayLayout.Override.CellPadding = 0
        Appearance121.BackColor = System.Drawing.SystemColors.Control
        Appearance121.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance121.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance121.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance121.BorderColor = System.Drawing.SystemColors.Window
        Me.txtcertseg.DisplayLayout.Override.GroupByRowAppearance = Appearance121
        Appearance122.TextHAlignAsString = "Left"
        Me.txtcertseg.DisplayLayout.Override.HeaderAppearance = Appearance122
        Me.txtcertseg.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtcertseg.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance125.BackColor = System.Drawing.SystemColors.Window
        Appearance125.BorderColor = System.Drawing.Color.Silver
        Me.txtcertseg.DisplayLayout.Override.RowAppearance = Appearance125
        Me.txtcertseg.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance126.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtcertseg.DisplayLayout.Override.TemplateAddRowAppearance = Appearance126
        Me.txtcertseg.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtcertseg.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtcertseg.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtcertseg.DisplayMember = "NOM_PAIS"
        Me.txtcertseg.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcertseg.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtcertseg.Location = New System.Drawing.Point(113, 76)
        Me.txtcertseg.Name = "txtcertseg"
        Me.txtcertseg.Size = New System.Drawing.Size(117, 22)
        Me.txtcertseg.TabIndex = 37
        Me.txtcertseg.ValueMember = "PAIS"
        '
        'UltraLabel33
        '
        Appearance127.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel33.Appearance = Appearance127
        Me.UltraLabel33.AutoSize = True
        Me.UltraLabel33.Location = New System.Drawing.Point(113, 61)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(102, 14)
        Me.UltraLabel33.TabIndex = 135
        Me.UltraLabel33.Text = "Cert. Seguridad Int."
        '
        'txtnivelproteccion
        '
        Me.txtnivelproteccion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnivelproteccion.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem1.DataValue = "ValueListItem1"
        ValueListItem1.DisplayText = "Nivel 1"
        ValueListItem2.DataValue = "ValueListItem2"
        ValueListItem2.DisplayText = "Nivel 2"
        ValueListItem3.DataValue = "ValueListItem3"
        ValueListItem3.DisplayText = "Nivel 3"
        ValueListItem4.DataValue = "ValueListItem4"
        ValueListItem4.DisplayText = "Nivel 4"
        ValueListItem6.DataValue = "ValueListItem4"
        ValueListItem6.DisplayText = "Nivel 5"
        Me.txtnivelproteccion.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3, ValueListItem4, ValueListItem6})
        Me.txtnivelproteccion.Location = New System.Drawing.Point(114, 120)
        Me.txtnivelproteccion.Name = "txtnivelproteccion"
        Me.txtnivelproteccion.Size = New System.Drawing.Size(117, 21)
        Me.txtnivelproteccion.TabIndex = 40
        Me.txtnivelproteccion.Text = "Nivel 1"
        '
        'UltraLabel35
        '
        Appearance128.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel35.Appearance = Appearance128
        Me.UltraLabel35.AutoSize = True
        Me.UltraLabel35.Location = New System.Drawing.Point(115, 104)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(102, 14)
        Me.UltraLabel35.TabIndex = 131
        Me.UltraLabel35.Text = "Nivel de Proteccion"
        '
        'txtregistrosinoptico
        '
        Appearance129.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtregistrosinoptico.Appearance = Appearance129
        Me.txtregistrosinoptico.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtregistrosinoptico.Enabled = False
        Me.txtregistrosinoptico.Location = New System.Drawing.Point(9, 121)
        Me.txtregistrosinoptico.MaskInput = "nnnnnnn"
        Me.txtregistrosinoptico.Name = "txtregistrosinoptico"
        Me.txtregistrosinoptico.NullText = "Obligatorio"
        Me.txtregistrosinoptico.Size = New System.Drawing.Size(95, 21)
        Me.txtregistrosinoptico.TabIndex = 39
        '
        'UltraLabel36
        '
        Appearance130.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel36.Appearance = Appearance130
        Me.UltraLabel36.AutoSize = True
        Me.UltraLabel36.Location = New System.Drawing.Point(9, 104)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(96, 14)
        Me.UltraLabel36.TabIndex = 130
        Me.UltraLabel36.Text = "Registro Sinoptico"
        '
        'UltraLabel32
        '
        Appearance131.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel32.Appearance = Appearance131
        Me.UltraLabel32.AutoSize = True
        Me.UltraLabel32.Location = New System.Drawing.Point(234, 20)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(71, 14)
        Me.UltraLabel32.TabIndex = 128
        Me.UltraLabel32.Text = "Arqueo Bruto"
        '
        'txtaño
        '
        Appearance132.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtaño.Appearance = Appearance132
        Me.txtaño.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtaño.Enabled = False
        Me.txtaño.Location = New System.Drawing.Point(9, 77)
        Me.txtaño.MaskInput = "nnnn"
        Me.txtaño.Name = "txtaño"
        Me.txtaño.NullText = "Obligatorio"
        Me.txtaño.Size = New System.Drawing.Size(99, 21)
        Me.txtaño.TabIndex = 36
        '
        'UltraLabel31
        '
        Appearance133.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel31.Appearance = Appearance133
        Me.UltraLabel31.AutoSize = True
        Me.UltraLabel31.Location = New System.Drawing.Point(11, 61)
        Me.UltraLabel31.Name = "UltraLabel31"
        Me.UltraLabel31.Size = New System.Drawing.Size(94, 14)
        Me.UltraLabel31.TabIndex = 126
        Me.UltraLabel31.Text = "Año Construccion"
        '
        'txtArmador
        '
        Me.txtArmador.AcceptsReturn = True
        Appearance134.BackColorDisabled = System.Drawing.Color.Beige
        Appearance134.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtArmador.Appearance = Appearance134
        Me.txtArmador.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtArmador.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtArmador.Enabled = False
        Me.txtArmador.Location = New System.Drawing.Point(9, 35)
        Me.txtArmador.Name = "txtArmador"
        Me.txtArmador.NullText = "Obligatorio"
        Appearance135.AlphaLevel = CType(100, Short)
        Appearance135.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance135.BackColor2 = System.Drawing.Color.DimGray
        Appearance135.BackGradientStyle = Infragistics.Win.GradientStyle.GlassRight50
        Appearance135.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance135.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance135.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtArmador.NullTextAppearance = Appearance135
        Me.txtArmador.Size = New System.Drawing.Size(222, 21)
        Me.txtArmador.TabIndex = 34
        Me.txtArmador.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel30
        '
        Appearance136.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel30.Appearance = Appearance136
        Me.UltraLabel30.AutoSize = True
        Me.UltraLabel30.Location = New System.Drawing.Point(10, 20)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(48, 14)
        Me.UltraLabel30.TabIndex = 121
        Me.UltraLabel30.Text = "Armador"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
