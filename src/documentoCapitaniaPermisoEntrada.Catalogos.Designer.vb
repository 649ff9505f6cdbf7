Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PUERTOS", -1)
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTO")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PUERTO")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTOM3")
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("ULTIMOSPUERTOS", -1)
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTO", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FECHA")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDPUERTO")
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ScrollBarLook14 As Infragistics.Win.UltraWinScrollBar.ScrollBarLook = New Infragistics.Win.UltraWinScrollBar.ScrollBarLook()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("TIPOS_BUQUES", -1)
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPO_BUQ")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESCRIPCION")
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("BUQUES", -1)
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("BUQUE")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("DESC_BUQUE")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TIPO_BUQ")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("CALADO")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ESLORA")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("GANCHOS")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRB")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("MANGA")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUNTAL")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NUM_SERIE")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NUMERAL")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TRN")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFechaEntrada
        '
        Me.txtFechaEntrada.Name = "txtFechaEntrada"
        Me.txtFechaEntrada.NullText = "Obligatorio"
        Me.txtFechaEntrada.Size = New System.Drawing.Size(111, 21)
        Me.txtFechaEntrada.TabIndex = 1
        Me.txtFechaEntrada.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.txtViaje)
        Me.UltraGroupBox1.Controls.Add(Me.buscaViaje)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(472, 51)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(242, 70)
        Me.UltraGroupBox1.TabIndex = 86
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 127)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(761, 421)
        Me.UltraTabControl1.TabIndex = 88
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Detalle"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Servicios"
        UltraTab1.TabPage = Me.UltraTabPageControl3
        UltraTab1.Text = "Archivos"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Facturacion"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab4, UltraTab1, UltraTab3})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(689, 419)
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.UltraCombo3)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel44)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraCombo2)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel39)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraCombo1)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl4.Controls.Add(Me.txtRemolcadores)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel40)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(689, 419)
        '
        'UltraLabel40
        '
        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel40.Appearance = Appearance1
        Me.UltraLabel40.AutoSize = True
        Me.UltraLabel40.Location = New System.Drawing.Point(36, 17)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(115, 14)
        Me.UltraLabel40.TabIndex = 150
        Me.UltraLabel40.Text = "Servicio de Remolque"
        '
        'UltraLabel19
        '
        Appearance33.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel19.Appearance = Appearance33
        Me.UltraLabel19.AutoSize = True
        Me.UltraLabel19.Location = New System.Drawing.Point(36, 65)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(100, 14)
        Me.UltraLabel19.TabIndex = 152
        Me.UltraLabel19.Text = "Servicio de Amarre"
        '
        'UltraLabel39
        '
        Appearance29.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel39.Appearance = Appearance29
        Me.UltraLabel39.AutoSize = True
        Me.UltraLabel39.Location = New System.Drawing.Point(36, 113)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(109, 14)
        Me.UltraLabel39.TabIndex = 154
        Me.UltraLabel39.Text = "Servicio de Lanchaje"
        '
        'UltraLabel44
        '
        Appearance30.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel44.Appearance = Appearance30
        Me.UltraLabel44.AutoSize = True
        Me.UltraLabel44.Location = New System.Drawing.Point(36, 165)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(97, 14)
        Me.UltraLabel44.TabIndex = 156
        Me.UltraLabel44.Text = "Servicio de Pilotos"
        '
        'txtletrallamada
        '
        Me.txtletrallamada.AcceptsReturn = True
        Appearance31.BackColorDisabled = System.Drawing.Color.Beige
        Appearance31.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtletrallamada.Appearance = Appearance31
        Me.txtletrallamada.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtletrallamada.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtletrallamada.Enabled = False
        Me.txtletrallamada.Location = New System.Drawing.Point(97, 77)
        Me.txtletrallamada.Name = "txtletrallamada"
        Me.txtletrallamada.NullText = "Obligatorio"
        Appearance36.AlphaLevel = CType(100, Short)
        Appearance36.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance36.BackColor2 = System.Drawing.Color.DimGray
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance36.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Appearance36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance36.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtletrallamada.NullTextAppearance = Appearance36
        Me.txtletrallamada.Size = New System.Drawing.Size(103, 21)
        Me.txtletrallamada.TabIndex = 145
        Me.txtletrallamada.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel8
        '
        Appearance37.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel8.Appearance = Appearance37
        Me.UltraLabel8.AutoSize = True
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 81)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(92, 14)
        Me.UltraLabel8.TabIndex = 146
        Me.UltraLabel8.Text = "Letra de Llamada"
        '
        'txtUltimosPuertos
        '
        Me.txtUltimosPuertos.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtUltimosPuertos.DataMember = "PUERTOS"
        Me.txtUltimosPuertos.DataSource = Me.DS_Auxiliar1
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtUltimosPuertos.DisplayLayout.Appearance = Appearance38
        UltraGridColumn51.Header.VisiblePosition = 0
        UltraGridColumn51.Hidden = True
        UltraGridColumn56.Header.VisiblePosition = 2
        UltraGridColumn56.Width = 185
        UltraGridColumn57.Header.VisiblePosition = 1
        UltraGridColumn57.Hidden = True
        UltraGridColumn58.Header.VisiblePosition = 3
        UltraGridColumn58.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn51, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58})
        Me.txtUltimosPuertos.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.txtUltimosPuertos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtUltimosPuertos.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance39.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance39.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance39.BorderColor = System.Drawing.SystemColors.Window
        Me.txtUltimosPuertos.DisplayLayout.GroupByBox.Appearance = Appearance39
        Appearance40.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtUltimosPuertos.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance40
        Me.txtUltimosPuertos.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance41.BackColor2 = System.Drawing.SystemColors.Control
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtUltimosPuertos.DisplayLayout.GroupByBox.PromptAppearance = Appearance41
        Me.txtUltimosPuertos.DisplayLayout.MaxColScrollRegions = 1
        Me.txtUltimosPuertos.DisplayLayout.MaxRowScrollRegions = 1
        Appearance42.BackColor = System.Drawing.SystemColors.Window
        Appearance42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtUltimosPuertos.DisplayLayout.Override.ActiveCellAppearance = Appearance42
        Appearance43.BackColor = System.Drawing.SystemColors.Highlight
        Appearance43.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtUltimosPuertos.DisplayLayout.Override.ActiveRowAppearance = Appearance43
        Me.txtUltimosPuertos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtUltimosPuertos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Me.txtUltimosPuertos.DisplayLayout.Override.CardAreaAppearance = Appearance44
        Appearance45.BorderColor = System.Drawing.Color.Silver
        Appearance45.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtUltimosPuertos.DisplayLayout.Override.CellAppearance = Appearance45
        Me.txtUltimosPuertos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtUltimosPuertos.DisplayLayout.Override.CellPadding = 0
        Appearance46.BackColor = System.Drawing.SystemColors.Control
        Appearance46.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance46.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance46.BorderColor = System.Drawing.SystemColors.Window
        Me.txtUltimosPuertos.DisplayLayout.Override.GroupByRowAppearance = Appearance46
        Appearance47.TextHAlignAsString = "Left"
        Me.txtUltimosPuertos.DisplayLayout.Override.HeaderAppearance = Appearance47
        Me.txtUltimosPuertos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtUltimosPuertos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance48.BackColor = System.Drawing.SystemColors.Window
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Me.txtUltimosPuertos.DisplayLayout.Override.RowAppearance = Appearance48
        Me.txtUltimosPuertos.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance49.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtUltimosPuertos.DisplayLayout.Override.TemplateAddRowAppearance = Appearance49
        Me.txtUltimosPuertos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtUltimosPuertos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtUltimosPuertos.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtUltimosPuertos.DisplayMember = "NOM_PUERTO"
        Me.txtUltimosPuertos.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtUltimosPuertos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUltimosPuertos.Location = New System.Drawing.Point(47, 61)
        Me.txtUltimosPuertos.Name = "txtUltimosPuertos"
        Me.txtUltimosPuertos.Size = New System.Drawing.Size(114, 22)
        Me.txtUltimosPuertos.TabIndex = 149
        Me.txtUltimosPuertos.ValueMember = "PUERTO"
        Me.txtUltimosPuertos.Visible = False
        '
        'DS_Auxiliar1
        '
        Me.DS_Auxiliar1.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gridUltimosPuertos
        '
        Me.gridUltimosPuertos.DataMember = "ULTIMOSPUERTOS"
        Me.gridUltimosPuertos.DataSource = Me.DS_Auxiliar1
        Appearance50.BackColor = System.Drawing.Color.White
        Appearance50.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(221, Byte), Integer))
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridUltimosPuertos.DisplayLayout.AddNewBox.Appearance = Appearance50
        Me.gridUltimosPuertos.DisplayLayout.AddNewBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance51.ImageBackgroundAlpha = Infragistics.Win.Alpha.Opaque
        Appearance51.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance51.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridUltimosPuertos.DisplayLayout.AddNewBox.ButtonAppearance = Appearance51
        Me.gridUltimosPuertos.DisplayLayout.AddNewBox.ButtonConnectorColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Me.gridUltimosPuertos.DisplayLayout.AddNewBox.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Me.gridUltimosPuertos.DisplayLayout.AddNewBox.Prompt = "Nuevo..."
        Appearance52.BackColor = System.Drawing.Color.White
        Me.gridUltimosPuertos.DisplayLayout.Appearance = Appearance52
        UltraGridColumn62.EditorControl = Me.txtUltimosPuertos
        UltraGridColumn62.Header.VisiblePosition = 0
        UltraGridColumn62.Width = 195
        UltraGridColumn65.EditorControl = Me.fechaPuerto
        UltraGridColumn65.Header.VisiblePosition = 1
        UltraGridColumn65.Width = 90
        UltraGridColumn73.Header.VisiblePosition = 2
        UltraGridColumn73.Hidden = True
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn62, UltraGridColumn65, UltraGridColumn73})
        Me.gridUltimosPuertos.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.gridUltimosPuertos.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Appearance53.BackColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance53.FontData.Name = "Trebuchet MS"
        Appearance53.FontData.SizeInPoints = 9.0!
        Appearance53.ForeColor = System.Drawing.Color.White
        Appearance53.TextHAlignAsString = "Right"
        Me.gridUltimosPuertos.DisplayLayout.CaptionAppearance = Appearance53
        Appearance54.FontData.BoldAsString = "True"
        Appearance54.FontData.Name = "Trebuchet MS"
        Appearance54.FontData.SizeInPoints = 10.0!
        Appearance54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(177, Byte), Integer))
        Appearance54.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 3)
        Appearance54.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridUltimosPuertos.DisplayLayout.GroupByBox.Appearance = Appearance54
        Me.gridUltimosPuertos.DisplayLayout.GroupByBox.ButtonBorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.gridUltimosPuertos.DisplayLayout.MaxColScrollRegions = 1
        Me.gridUltimosPuertos.DisplayLayout.MaxRowScrollRegions = 1
        Me.gridUltimosPuertos.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.TemplateOnTopWithTabRepeat
        Me.gridUltimosPuertos.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridUltimosPuertos.DisplayLayout.Override.AllowRowSummaries = Infragistics.Win.UltraWinGrid.AllowRowSummaries.[False]
        Me.gridUltimosPuertos.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.gridUltimosPuertos.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
        Me.gridUltimosPuertos.DisplayLayout.Override.BorderStyleHeader = Infragistics.Win.UIElementBorderStyle.None
        Me.gridUltimosPuertos.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.None
        Me.gridUltimosPuertos.DisplayLayout.Override.ButtonStyle = Infragistics.Win.UIElementButtonStyle.FlatBorderless
        Appearance55.BackColor = System.Drawing.Color.Transparent
        Me.gridUltimosPuertos.DisplayLayout.Override.CardAreaAppearance = Appearance55
        Appearance56.BorderColor = System.Drawing.Color.Transparent
        Appearance56.FontData.Name = "Verdana"
        Me.gridUltimosPuertos.DisplayLayout.Override.CellAppearance = Appearance56
        Appearance57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance57.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Appearance57.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridUltimosPuertos.DisplayLayout.Override.CellButtonAppearance = Appearance57
        Me.gridUltimosPuertos.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.gridUltimosPuertos.DisplayLayout.Override.FilterCellAppearance = Appearance58
        Appearance59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance59.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(6, 3, 6, 3)
        Me.gridUltimosPuertos.DisplayLayout.Override.FilterClearButtonAppearance = Appearance59
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(251, Byte), Integer))
        Appearance60.BackColorAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Me.gridUltimosPuertos.DisplayLayout.Override.FilterRowPromptAppearance = Appearance60
        Appearance61.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Appearance61.FontData.BoldAsString = "True"
        Appearance61.FontData.Name = "Trebuchet MS"
        Appearance61.FontData.SizeInPoints = 10.0!
        Appearance61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance61.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Tiled
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.gridUltimosPuertos.DisplayLayout.Override.HeaderAppearance = Appearance61
        Me.gridUltimosPuertos.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.gridUltimosPuertos.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance62.BackColorDisabled = System.Drawing.Color.Azure
        Me.gridUltimosPuertos.DisplayLayout.Override.RowAlternateAppearance = Appearance62
        Appearance63.BorderColor = System.Drawing.Color.Transparent
        Me.gridUltimosPuertos.DisplayLayout.Override.RowAppearance = Appearance63
        Appearance64.BackColor = System.Drawing.Color.White
        Me.gridUltimosPuertos.DisplayLayout.Override.RowSelectorAppearance = Appearance64
        Appearance65.BorderColor = System.Drawing.Color.Transparent
        Appearance65.ForeColor = System.Drawing.Color.Black
        Me.gridUltimosPuertos.DisplayLayout.Override.SelectedCellAppearance = Appearance65
        Appearance66.BorderColor = System.Drawing.Color.Transparent
        Appearance66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(85, Byte), Integer))
        Appearance66.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(1, 1, 1, 4)
        Appearance66.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        Me.gridUltimosPuertos.DisplayLayout.Override.SelectedRowAppearance = Appearance66
        Me.gridUltimosPuertos.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Appearance67.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 4, 2, 4)
        Appearance67.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook14.Appearance = Appearance67
        Appearance13.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(3, 2, 3, 2)
        ScrollBarLook14.AppearanceHorizontal = Appearance13
        Appearance68.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 3, 2, 3)
        Appearance68.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook14.AppearanceVertical = Appearance68
        Appearance69.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(0, 2, 0, 1)
        ScrollBarLook14.TrackAppearanceHorizontal = Appearance69
        Appearance70.ImageBackgroundStretchMargins = New Infragistics.Win.ImageBackgroundStretchMargins(2, 0, 1, 0)
        Appearance70.ImageBackgroundStyle = Infragistics.Win.ImageBackgroundStyle.Stretched
        ScrollBarLook14.TrackAppearanceVertical = Appearance70
        Me.gridUltimosPuertos.DisplayLayout.ScrollBarLook = ScrollBarLook14
        Me.gridUltimosPuertos.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.gridUltimosPuertos.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.gridUltimosPuertos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gridUltimosPuertos.Location = New System.Drawing.Point(6, 17)
        Me.gridUltimosPuertos.Name = "gridUltimosPuertos"
        Me.gridUltimosPuertos.Size = New System.Drawing.Size(301, 136)
        Me.gridUltimosPuertos.TabIndex = 22
        '
        'BSPaises
        '
        Me.BSPaises.DataMember = "PAISES"
        Me.BSPaises.DataSource = Me.DS_Auxiliar1
        '
        'txtTipodeBuque
        '
        Me.txtTipodeBuque.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtTipodeBuque.DataMember = "TIPOS_BUQUES"
        Me.txtTipodeBuque.DataSource = Me.DS_Auxiliar1
        Appearance71.BackColor = System.Drawing.SystemColors.Window
        Appearance71.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtTipodeBuque.DisplayLayout.Appearance = Appearance71
        UltraGridColumn68.Header.VisiblePosition = 0
        UltraGridColumn68.Hidden = True
        UltraGridColumn71.Header.VisiblePosition = 1
        UltraGridColumn71.Width = 200
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn68, UltraGridColumn71})
        Me.txtTipodeBuque.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.txtTipodeBuque.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtTipodeBuque.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance72.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance72.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance72.BorderColor = System.Drawing.SystemColors.Window
        Me.txtTipodeBuque.DisplayLayout.GroupByBox.Appearance = Appearance72
        Appearance73.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtTipodeBuque.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance73
        Me.txtTipodeBuque.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance74.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance74.BackColor2 = System.Drawing.SystemColors.Control
        Appearance74.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance74.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtTipodeBuque.DisplayLayout.GroupByBox.PromptAppearance = Appearance74
        Me.txtTipodeBuque.DisplayLayout.MaxColScrollRegions = 1
        Me.txtTipodeBuque.DisplayLayout.MaxRowScrollRegions = 1
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Appearance75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtTipodeBuque.DisplayLayout.Override.ActiveCellAppearance = Appearance75
        Appearance76.BackColor = System.Drawing.SystemColors.Highlight
        Appearance76.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtTipodeBuque.DisplayLayout.Override.ActiveRowAppearance = Appearance76
        Me.txtTipodeBuque.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtTipodeBuque.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance77.BackColor = System.Drawing.SystemColors.Window
        Me.txtTipodeBuque.DisplayLayout.Override.CardAreaAppearance = Appearance77
        Appearance78.BorderColor = System.Drawing.Color.Silver
        Appearance78.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtTipodeBuque.DisplayLayout.Override.CellAppearance = Appearance78
        Me.txtTipodeBuque.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtTipodeBuque.DisplayLayout.Override.CellPadding = 0
        Appearance79.BackColor = System.Drawing.SystemColors.Control
        Appearance79.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance79.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance79.BorderColor = System.Drawing.SystemColors.Window
        Me.txtTipodeBuque.DisplayLayout.Override.GroupByRowAppearance = Appearance79
        Appearance80.TextHAlignAsString = "Left"
        Me.txtTipodeBuque.DisplayLayout.Override.HeaderAppearance = Appearance80
        Me.txtTipodeBuque.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtTipodeBuque.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance81.BackColor = System.Drawing.SystemColors.Window
        Appearance81.BorderColor = System.Drawing.Color.Silver
        Me.txtTipodeBuque.DisplayLayout.Override.RowAppearance = Appearance81
        Me.txtTipodeBuque.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance82.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtTipodeBuque.DisplayLayout.Override.TemplateAddRowAppearance = Appearance82
        Me.txtTipodeBuque.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtTipodeBuque.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtTipodeBuque.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtTipodeBuque.DisplayMember = "DESCRIPCION"
        Me.txtTipodeBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTipodeBuque.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtTipodeBuque.Location = New System.Drawing.Point(529, 77)
        Me.txtTipodeBuque.Name = "txtTipodeBuque"
        Me.txtTipodeBuque.Size = New System.Drawing.Size(145, 22)
        Me.txtTipodeBuque.TabIndex = 12
        Me.txtTipodeBuque.ValueMember = "TIPO_BUQ"
        '
        'txtBuque
        '
        Me.txtBuque.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtBuque.DataMember = "BUQUES"
        Me.txtBuque.DataSource = Me.DS_Auxiliar1
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtBuque.DisplayLayout.Appearance = Appearance83
        UltraGridColumn77.Header.VisiblePosition = 0
        UltraGridColumn78.Header.VisiblePosition = 1
        UltraGridColumn80.Header.VisiblePosition = 2
        UltraGridColumn81.Header.VisiblePosition = 3
        UltraGridColumn82.Header.VisiblePosition = 4
        UltraGridColumn83.Header.VisiblePosition = 5
        UltraGridColumn84.Header.VisiblePosition = 6
        UltraGridColumn85.Header.VisiblePosition = 7
        UltraGridColumn86.Header.VisiblePosition = 8
        UltraGridColumn87.Header.VisiblePosition = 9
        UltraGridColumn88.Header.VisiblePosition = 10
        UltraGridColumn89.Header.VisiblePosition = 11
        UltraGridColumn91.Header.VisiblePosition = 12
        UltraGridColumn92.Header.VisiblePosition = 13
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn77, UltraGridColumn78, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn91, UltraGridColumn92})
        Me.txtBuque.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.txtBuque.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtBuque.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance84.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance84.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBuque.DisplayLayout.GroupByBox.Appearance = Appearance84
        Appearance85.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBuque.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance85
        Me.txtBuque.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance86.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance86.BackColor2 = System.Drawing.SystemColors.Control
        Appearance86.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance86.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBuque.DisplayLayout.GroupByBox.PromptAppearance = Appearance86
        Me.txtBuque.DisplayLayout.MaxColScrollRegions = 1
        Me.txtBuque.DisplayLayout.MaxRowScrollRegions = 1
        Appearance87.BackColor = System.Drawing.SystemColors.Window
        Appearance87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBuque.DisplayLayout.Override.ActiveCellAppearance = Appearance87
        Appearance88.BackColor = System.Drawing.SystemColors.Highlight
        Appearance88.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtBuque.DisplayLayout.Override.ActiveRowAppearance = Appearance88
        Me.txtBuque.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtBuque.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance89.BackColor = System.Drawing.SystemColors.Window
        Me.txtBuque.DisplayLayout.Override.CardAreaAppearance = Appearance89
        Appearance90.BorderColor = System.Drawing.Color.Silver
        Appearance90.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtBuque.DisplayLayout.Override.CellAppearance = Appearance90
        Me.txtBuque.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.txtBuque.DisplayLayout.Override.CellPadding = 0
        Appearance91.BackColor = System.Drawing.SystemColors.Control
        Appearance91.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance91.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance91.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance91.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBuque.DisplayLayout.Override.GroupByRowAppearance = Appearance91
        Appearance92.TextHAlignAsString = "Left"
        Me.txtBuque.DisplayLayout.Override.HeaderAppearance = Appearance92
        Me.txtBuque.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtBuque.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance93.BackColor = System.Drawing.SystemColors.Window
        Appearance93.BorderColor = System.Drawing.Color.Silver
        Me.txtBuque.DisplayLayout.Override.RowAppearance = Appearance93
        Me.txtBuque.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance94.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBuque.DisplayLayout.Override.TemplateAddRowAppearance = Appearance94
        Me.txtBuque.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtBuque.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtBuque.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtBuque.DisplayMember = "DESC_BUQUE"
        Me.txtBuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBuque.DropDownStyle = Infragistics.Win.UltraWinGrid.UltraComboStyle.DropDownList
        Me.txtBuque.Location = New System.Drawing.Point(48, 22)
        Me.txtBuque.Name = "txtBuque"
        Me.txtBuque.Size = New System.Drawing.Size(156, 22)
        Me.txtBuque.TabIndex = 4
        Me.txtBuque.ValueMember = "BUQUE"
        '
        'txtmuelle
        '
        Me.txtmuelle.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtmuelle.DataMember = "MUELLES"
        Me.txtmuelle.DataSource = Me.DS_Auxiliar1
    End Sub

End Class
