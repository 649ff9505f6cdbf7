Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm


    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand7 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PAISES", -1)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PAIS")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAISM3")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand9 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("PUERTOS", -1)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTO")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NOM_PUERTO")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PAIS")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PUERTOM3")
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        Appearance1.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel12.Appearance = Appearance1
        Me.UltraLabel12.AutoSize = True
        Me.UltraLabel12.Location = New System.Drawing.Point(122, 111)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(24, 14)
        Me.UltraLabel12.TabIndex = 143
        Me.UltraLabel12.Text = "Ton"
        '
        'txtNaviera
        '
        Me.txtNaviera.AcceptsReturn = True
        Appearance4.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance4.BorderAlpha = Infragistics.Win.Alpha.Transparent
        Appearance4.ForeColor = System.Drawing.Color.DimGray
        Appearance4.ForeColorDisabled = System.Drawing.Color.DimGray
        Me.txtNaviera.Appearance = Appearance4
        Me.txtNaviera.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNaviera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNaviera.Enabled = False
        Me.txtNaviera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNaviera.Location = New System.Drawing.Point(9, 7)
        Me.txtNaviera.Name = "txtNaviera"
        Me.txtNaviera.NullText = "Obligatorio"
        Me.txtNaviera.ShowOverflowIndicator = True
        Me.txtNaviera.Size = New System.Drawing.Size(458, 24)
        Me.txtNaviera.TabIndex = 7
        Me.txtNaviera.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel38
        '
        Appearance13.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel38.Appearance = Appearance13
        Me.UltraLabel38.AutoSize = True
        Me.UltraLabel38.Location = New System.Drawing.Point(464, 81)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(62, 14)
        Me.UltraLabel38.TabIndex = 138
        Me.UltraLabel38.Text = "Tipo Buque"
        '
        'txtCapitan
        '
        Me.txtCapitan.AcceptsReturn = True
        Appearance14.BackColorDisabled = System.Drawing.Color.Beige
        Appearance14.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtCapitan.Appearance = Appearance14
        Me.txtCapitan.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtCapitan.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCapitan.Enabled = False
        Me.txtCapitan.Location = New System.Drawing.Point(282, 23)
        Me.txtCapitan.Name = "txtCapitan"
        Me.txtCapitan.NullText = "Obligatorio"
        Appearance15.AlphaLevel = CType(100, Short)
        Appearance15.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance15.BackColor2 = System.Drawing.Color.DimGray
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance15.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance15.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCapitan.NullTextAppearance = Appearance15
        Me.txtCapitan.ShowOverflowIndicator = True
        Me.txtCapitan.Size = New System.Drawing.Size(147, 21)
        Me.txtCapitan.TabIndex = 5
        Me.txtCapitan.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtBandera
        '
        Me.txtBandera.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtBandera.DataSource = Me.BSPaises
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtBandera.DisplayLayout.Appearance = Appearance2
        UltraGridColumn16.Header.VisiblePosition = 0
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.Header.VisiblePosition = 1
        UltraGridColumn17.Width = 200
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Hidden = True
        UltraGridBand7.Columns.AddRange(New Object() {UltraGridColumn16, UltraGridColumn17, UltraGridColumn18})
        Me.txtBandera.DisplayLayout.BandsSerializer.Add(UltraGridBand7)
        Me.txtBandera.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtBandera.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBandera.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance5
        Me.txtBandera.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance6.BackColor2 = System.Drawing.SystemColors.Control
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtBandera.DisplayLayout.GroupByBox.PromptAppearance = Appearance6
        Me.txtBandera.DisplayLayout.MaxColScrollRegions = 1
        Me.txtBandera.DisplayLayout.MaxRowScrollRegions = 1
        Appearance7.BackColor = System.Drawing.SystemColors.Window
        Appearance7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtBandera.DisplayLayout.Override.ActiveCellAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.SystemColors.Highlight
        Appearance8.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtBandera.DisplayLayout.Override.ActiveRowAppearance = Appearance8
        Me.txtBandera.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtBandera.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtBandera.DisplayLayout.Override.CellAppearance = Appearance10
        Me.txtBandera.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.txtBandera.DisplayLayout.Override.CellPadding = 0
        Appearance11.BackColor = System.Drawing.SystemColors.Control
        Appearance11.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance11.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance11.BorderColor = System.Drawing.SystemColors.Window
        Me.txtBandera.DisplayLayout.Override.GroupByRowAppearance = Appearance11
        Appearance32.TextHAlignAsString = "Left"
        Me.txtBandera.DisplayLayout.Override.HeaderAppearance = Appearance32
        Me.txtBandera.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtBandera.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.Color.Silver
        Me.txtBandera.DisplayLayout.Override.RowAppearance = Appearance33
        Me.txtBandera.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtBandera.DisplayLayout.Override.TemplateAddRowAppearance = Appearance34
        Me.txtBandera.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtBandera.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtBandera.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtBandera.DisplayMember = "NOM_PAIS"
        Me.txtBandera.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtBandera.LimitToList = True
        Me.txtBandera.Location = New System.Drawing.Point(529, 49)
        Me.txtBandera.Name = "txtBandera"
        Me.txtBandera.Size = New System.Drawing.Size(145, 22)
        Me.txtBandera.TabIndex = 11
        Me.txtBandera.ValueMember = "PAIS"
        '
        'txtpuertoregistro
        '
        Me.txtpuertoregistro.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.txtpuertoregistro.DataSource = Me.BSPuertos
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.txtpuertoregistro.DisplayLayout.Appearance = Appearance83
        UltraGridColumn19.Header.VisiblePosition = 0
        UltraGridColumn19.Hidden = True
        UltraGridColumn20.Header.VisiblePosition = 1
        UltraGridColumn20.Width = 200
        UltraGridColumn21.Header.VisiblePosition = 2
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.Header.VisiblePosition = 3
        UltraGridColumn22.Hidden = True
        UltraGridBand9.Columns.AddRange(New Object() {UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.txtpuertoregistro.DisplayLayout.BandsSerializer.Add(UltraGridBand9)
        Me.txtpuertoregistro.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.txtpuertoregistro.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance84.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance84.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance84.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance84.BorderColor = System.Drawing.SystemColors.Window
        Me.txtpuertoregistro.DisplayLayout.GroupByBox.Appearance = Appearance84
        Appearance35.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtpuertoregistro.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance35
        Me.txtpuertoregistro.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance36.BackColor2 = System.Drawing.SystemColors.Control
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.txtpuertoregistro.DisplayLayout.GroupByBox.PromptAppearance = Appearance36
        Me.txtpuertoregistro.DisplayLayout.MaxColScrollRegions = 1
        Me.txtpuertoregistro.DisplayLayout.MaxRowScrollRegions = 1
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.txtpuertoregistro.DisplayLayout.Override.ActiveCellAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.SystemColors.Highlight
        Appearance38.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.txtpuertoregistro.DisplayLayout.Override.ActiveRowAppearance = Appearance38
        Me.txtpuertoregistro.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.txtpuertoregistro.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Me.txtpuertoregistro.DisplayLayout.Override.CardAreaAppearance = Appearance39
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Appearance40.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.txtpuertoregistro.DisplayLayout.Override.CellAppearance = Appearance40
        Me.txtpuertoregistro.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.txtpuertoregistro.DisplayLayout.Override.CellPadding = 0
        Appearance41.BackColor = System.Drawing.SystemColors.Control
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.txtpuertoregistro.DisplayLayout.Override.GroupByRowAppearance = Appearance41
        Appearance43.TextHAlignAsString = "Left"
        Me.txtpuertoregistro.DisplayLayout.Override.HeaderAppearance = Appearance43
        Me.txtpuertoregistro.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.txtpuertoregistro.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance44.BackColor = System.Drawing.SystemColors.Window
        Appearance44.BorderColor = System.Drawing.Color.Silver
        Me.txtpuertoregistro.DisplayLayout.Override.RowAppearance = Appearance44
        Me.txtpuertoregistro.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance45.BackColor = System.Drawing.SystemColors.ControlLight
        Me.txtpuertoregistro.DisplayLayout.Override.TemplateAddRowAppearance = Appearance45
        Me.txtpuertoregistro.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.txtpuertoregistro.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.txtpuertoregistro.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.txtpuertoregistro.DisplayMember = "NOM_PUERTO"
        Me.txtpuertoregistro.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtpuertoregistro.LimitToList = True
        Me.txtpuertoregistro.Location = New System.Drawing.Point(97, 50)
        Me.txtpuertoregistro.Name = "txtpuertoregistro"
        Me.txtpuertoregistro.Size = New System.Drawing.Size(149, 22)
        Me.txtpuertoregistro.TabIndex = 10
        Me.txtpuertoregistro.ValueMember = "PUERTO"
        '
        'UltraLabel25
        '
        Appearance46.BackColor = System.Drawing.Color.Transparent
        Appearance46.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel25.Appearance = Appearance46
        Me.UltraLabel25.AutoSize = True
        Me.UltraLabel25.Location = New System.Drawing.Point(237, 26)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(43, 14)
        Me.UltraLabel25.TabIndex = 129
        Me.UltraLabel25.Text = "Capitan"
        '
        'txtManga
        '
        Appearance47.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtManga.Appearance = Appearance47
        Me.txtManga.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtManga.Enabled = False
        Me.txtManga.Location = New System.Drawing.Point(319, 127)
        Me.txtManga.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtManga.Name = "txtManga"
        Me.txtManga.NullText = "Obligatorio"
        Me.txtManga.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Single]
        Me.txtManga.Size = New System.Drawing.Size(82, 21)
        Me.txtManga.TabIndex = 18
        '
        'UltraLabel37
        '
        Appearance48.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel37.Appearance = Appearance48
        Me.UltraLabel37.AutoSize = True
        Me.UltraLabel37.Location = New System.Drawing.Point(10, 54)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(83, 14)
        Me.UltraLabel37.TabIndex = 114
        Me.UltraLabel37.Text = "Puerto Registro"
        '
        'UltraLabel17
        '
        Appearance49.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel17.Appearance = Appearance49
        Me.UltraLabel17.AutoSize = True
        Me.UltraLabel17.Location = New System.Drawing.Point(281, 131)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(39, 14)
        Me.UltraLabel17.TabIndex = 114
        Me.UltraLabel17.Text = "Manga"
        '
        'txtEslora
        '
        Appearance50.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtEslora.Appearance = Appearance50
        Me.txtEslora.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEslora.Enabled = False
        Me.txtEslora.Location = New System.Drawing.Point(319, 105)
        Me.txtEslora.MaskInput = "{LOC}-nnnnnnnn.nn"
        Me.txtEslora.Name = "txtEslora"
        Me.txtEslora.NullText = "Obligatorio"
        Me.txtEslora.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Single]
        Me.txtEslora.Size = New System.Drawing.Size(82, 21)
        Me.txtEslora.TabIndex = 17
        '
        'UltraLabel18
        '
        Appearance51.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel18.Appearance = Appearance51
        Me.UltraLabel18.AutoSize = True
        Me.UltraLabel18.Location = New System.Drawing.Point(281, 109)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(36, 14)
        Me.UltraLabel18.TabIndex = 112
        Me.UltraLabel18.Text = "Eslora"
        '
        'txtnidbuque
        '
        Appearance52.BackColorDisabled = System.Drawing.Color.Beige
        Appearance52.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtnidbuque.Appearance = Appearance52
        Me.txtnidbuque.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtnidbuque.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtnidbuque.Enabled = False
        Me.txtnidbuque.Location = New System.Drawing.Point(212, 23)
        Me.txtnidbuque.MaxLength = 300
        Me.txtnidbuque.Name = "txtnidbuque"
        Me.txtnidbuque.NullText = "Obligatorio"
        Appearance53.AlphaLevel = CType(200, Short)
        Appearance53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance53.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtnidbuque.NullTextAppearance = Appearance53
        Me.txtnidbuque.Size = New System.Drawing.Size(20, 21)
        Me.txtnidbuque.TabIndex = 102
        Me.txtnidbuque.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        Me.txtnidbuque.Visible = False
        '
        'txtcaladopopa
        '
        Appearance54.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtcaladopopa.Appearance = Appearance54
        Me.txtcaladopopa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcaladopopa.Enabled = False
        Me.txtcaladopopa.Location = New System.Drawing.Point(219, 127)
        Me.txtcaladopopa.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtcaladopopa.Name = "txtcaladopopa"
        Me.txtcaladopopa.NullText = "Obligatorio"
        Me.txtcaladopopa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Single]
        Me.txtcaladopopa.Size = New System.Drawing.Size(61, 21)
        Me.txtcaladopopa.TabIndex = 16
        '
        'UltraLabel14
        '
        Appearance55.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel14.Appearance = Appearance55
        Me.UltraLabel14.AutoSize = True
        Me.UltraLabel14.Location = New System.Drawing.Point(151, 131)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(70, 14)
        Me.UltraLabel14.TabIndex = 101
        Me.UltraLabel14.Text = "Calado Popa"
        '
        'txtcaladoproa
        '
        Appearance56.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtcaladoproa.Appearance = Appearance56
        Me.txtcaladoproa.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtcaladoproa.Enabled = False
        Me.txtcaladoproa.Location = New System.Drawing.Point(219, 106)
        Me.txtcaladoproa.MaskInput = "{LOC}-nnnnn.nn"
        Me.txtcaladoproa.Name = "txtcaladoproa"
        Me.txtcaladoproa.NullText = "Obligatorio"
        Me.txtcaladoproa.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Single]
        Me.txtcaladoproa.Size = New System.Drawing.Size(61, 21)
        Me.txtcaladoproa.TabIndex = 15
        '
        'UltraLabel15
        '
        Appearance57.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel15.Appearance = Appearance57
        Me.UltraLabel15.AutoSize = True
        Me.UltraLabel15.Location = New System.Drawing.Point(151, 110)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(67, 14)
        Me.UltraLabel15.TabIndex = 99
        Me.UltraLabel15.Text = "Calado Proa"
        '
        'txtColor
        '
        Me.txtColor.AcceptsReturn = True
        Appearance58.BackColorDisabled = System.Drawing.Color.Beige
        Appearance58.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtColor.Appearance = Appearance58
        Me.txtColor.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtColor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtColor.Enabled = False
        Me.txtColor.Location = New System.Drawing.Point(353, 50)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.NullText = "Obligatorio"
        Appearance60.AlphaLevel = CType(100, Short)
        Appearance60.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance60.BackColor2 = System.Drawing.Color.DimGray
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance60.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance60.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtColor.NullTextAppearance = Appearance60
        Me.txtColor.Size = New System.Drawing.Size(103, 21)
        Me.txtColor.TabIndex = 8
        Me.txtColor.UseOsThemes = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtTRN
        '
        Appearance61.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTRN.Appearance = Appearance61
        Me.txtTRN.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTRN.Enabled = False
        Me.txtTRN.Location = New System.Drawing.Point(48, 127)
        Me.txtTRN.MaskInput = "{LOC}-nnnnnn.nn"
        Me.txtTRN.Name = "txtTRN"
        Me.txtTRN.NullText = "Obligatorio"
        Me.txtTRN.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Single]
        Me.txtTRN.Size = New System.Drawing.Size(64, 21)
        Me.txtTRN.TabIndex = 14
        '
        'UltraLabel11
        '
        Appearance62.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel11.Appearance = Appearance62
        Me.UltraLabel11.AutoSize = True
        Me.UltraLabel11.Location = New System.Drawing.Point(10, 127)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(27, 14)
        Me.UltraLabel11.TabIndex = 91
        Me.UltraLabel11.Text = "TRN"
        '
        'UltraLabel10
        '
        Appearance63.BackColor = System.Drawing.Color.Transparent
        Appearance63.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel10.Appearance = Appearance63
        Me.UltraLabel10.AutoSize = True
        Me.UltraLabel10.Location = New System.Drawing.Point(434, 24)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(92, 14)
        Me.UltraLabel10.TabIndex = 89
        Me.UltraLabel10.Text = "Muelle Propuesto"
        '
        'UltraLabel7
        '
        Appearance64.BackColor = System.Drawing.Color.Transparent
        Appearance64.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel7.Appearance = Appearance64
        Me.UltraLabel7.AutoSize = True
        Me.UltraLabel7.Location = New System.Drawing.Point(424, 132)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(114, 14)
        Me.UltraLabel7.TabIndex = 87
        Me.UltraLabel7.Text = "Servicio de Despacho"
        '
        'UltraLabel6
        '
        Appearance65.BackColor = System.Drawing.Color.Transparent
        Appearance65.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel6.Appearance = Appearance65
        Me.UltraLabel6.AutoSize = True
        Me.UltraLabel6.Location = New System.Drawing.Point(424, 108)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(93, 14)
        Me.UltraLabel6.TabIndex = 85
        Me.UltraLabel6.Text = "Servicio de Arribo"
        Me.UltraLabel6.Visible = False
        '
        'UltraLabel1
        '
        Appearance66.BackColor = System.Drawing.Color.Transparent
        Appearance66.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel1.Appearance = Appearance66
        Me.UltraLabel1.AutoSize = True
        Me.UltraLabel1.Location = New System.Drawing.Point(10, 27)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(37, 14)
        Me.UltraLabel1.TabIndex = 83
        Me.UltraLabel1.Text = "Buque"
        '
        'UltraLabel9
        '
        Appearance67.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel9.Appearance = Appearance67
        Me.UltraLabel9.AutoSize = True
        Me.UltraLabel9.Location = New System.Drawing.Point(479, 53)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(47, 14)
        Me.UltraLabel9.TabIndex = 81
        Me.UltraLabel9.Text = "Bandera"
        '
        'txtDesc
        '
        Appearance68.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtDesc.Appearance = Appearance68
        Me.txtDesc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtDesc.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDesc.Enabled = False
        Me.txtDesc.Location = New System.Drawing.Point(44, 163)
        Me.txtDesc.MaxLength = 1000
        Me.txtDesc.Multiline = True
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.NullText = "Obligatorio"
        Appearance69.AlphaLevel = CType(100, Short)
        Appearance69.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance69.BackColor2 = System.Drawing.Color.DimGray
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance69.BorderAlpha = Infragistics.Win.Alpha.Opaque
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance69.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDesc.NullTextAppearance = Appearance69
        Me.txtDesc.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDesc.Size = New System.Drawing.Size(628, 42)
        Me.txtDesc.TabIndex = 21
        '
        'UltraLabel5
        '
        Appearance59.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel5.Appearance = Appearance59
        Me.UltraLabel5.Location = New System.Drawing.Point(5, 162)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(41, 20)
        Me.UltraLabel5.TabIndex = 48
        Me.UltraLabel5.Text = "Carga"
        '
        'txtTRB
        '
        Appearance70.BackColorDisabled = System.Drawing.Color.Beige
        Me.txtTRB.Appearance = Appearance70
        Me.txtTRB.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtTRB.Enabled = False
        Me.txtTRB.Location = New System.Drawing.Point(48, 106)
        Me.txtTRB.MaskInput = "{LOC}-nnnnnn.nn"
        Me.txtTRB.Name = "txtTRB"
        Me.txtTRB.NullText = "Obligatorio"
        Me.txtTRB.NumericType = Infragistics.Win.UltraWinEditors.NumericType.[Single]
        Me.txtTRB.Size = New System.Drawing.Size(64, 21)
        Me.txtTRB.TabIndex = 13
        '
        'UltraLabel4
        '
        Appearance71.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel4.Appearance = Appearance71
        Me.UltraLabel4.AutoSize = True
        Me.UltraLabel4.Location = New System.Drawing.Point(10, 108)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(27, 14)
        Me.UltraLabel4.TabIndex = 51
        Me.UltraLabel4.Text = "TRB"
        '
        'UltraLabel2
        '
        Appearance72.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel2.Appearance = Appearance72
        Me.UltraLabel2.AutoSize = True
        Me.UltraLabel2.Location = New System.Drawing.Point(266, 54)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(85, 14)
        Me.UltraLabel2.TabIndex = 48
        Me.UltraLabel2.Text = "Color del Casco"
        '
        'UltraLabel13
        '
        Appearance73.BackColorAlpha = Infragistics.Win.Alpha.Transparent
        Me.UltraLabel13.Appearance = Appearance73
        Me.UltraLabel13.AutoSize = True
        Me.UltraLabel13.Location = New System.Drawing.Point(122, 132)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(24, 14)
        Me.UltraLabel13.TabIndex = 144
        Me.UltraLabel13.Text = "Ton"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UcArchivos1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(71, 1)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(689, 419)
        '
        'UcArchivos1
        '
        Me.UcArchivos1.BackColor = System.Drawing.Color.Transparent
        Me.UcArchivos1.Location = New System.Drawing.Point(10, 19)
        Me.UcArchivos1.Name = "UcArchivos1"
        Me.UcArchivos1.Size = New System.Drawing.Size(646, 321)
        Me.UcArchivos1.TabIndex = 0
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.txtNombre)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel48)
        Me.UltraTabPageControl2.Controls.Add(Me.txtEdo)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel49)
        Me.UltraTabPageControl2.Controls.Add(Me.txtCiudad)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel42)
        Me.UltraTabPageControl2.Controls.Add(Me.txtTelefono)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel41)
        Me.UltraTabPageControl2.Controls.Add(Me.txtCp)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel24)
        Me.UltraTabPageControl2.Controls.Add(Me.txtColonia)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel23)
        Me.UltraTabPageControl2.Controls.Add(Me.txtDomicilio)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel22)
        Me.UltraTabPageControl2.Controls.Add(Me.txtRfc)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel21)
        Me.UltraTabPageControl2.Controls.Add(Me.txtFac)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel20)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox4)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(689, 419)
        '
        'txtNombre
        '
        Me.txtNombre.AcceptsReturn = True
        Appearance74.BackColorDisabled = System.Drawing.Color.Beige
        Appearance74.ForeColorDisabled = System.Drawing.Color.Black
        Me.txtNombre.Appearance = Appearance74
        Me.txtNombre.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNombre.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtNombre.Enabled = False
        Me.txtNombre.Location = New System.Drawing.Point(394, 132)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.NullText = "Obligatorio"
        Appearance75.AlphaLevel = CType(100, Short)
        Appearance75.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance75.BackColor2 = System.Drawing.Color.DarkGray
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.RightInverted
        Appearance75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance75.ForeColorDisabled = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Appearance75.ForegroundAlpha = Infragistics.Win.Alpha.Opaque
        Me.txtNombre.NullTextAppearance = Appearance75
        Me.txtNombre.Size = New System.Drawing.Size(236, 21)
    End Sub

End Class
