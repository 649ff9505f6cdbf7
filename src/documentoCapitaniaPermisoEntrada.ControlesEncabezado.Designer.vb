Partial Public Class documentoCapitaniaPermisoEntrada
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    Friend WithEvents grpEncabezado As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents lstCodigos As System.Windows.Forms.ListView
    Friend WithEvents codigo As System.Windows.Forms.ColumnHeader
    Friend WithEvents dtpFechaDeCreacion As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents txtEstado As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmisor As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCodigo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtViaje As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFechadeFondeo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtFechaEntrada As Infragistics.Win.UltraWinEditors.UltraDateTimeEditor
    Friend WithEvents buscaViaje As Infragistics.Win.Misc.UltraButton
    Friend WithEvents DS_Auxiliar1 As CapitaniaPermisoEntrada.DS_Auxiliar
    Friend WithEvents BSPuertos As System.Windows.Forms.BindingSource
    Friend WithEvents BSPaises As System.Windows.Forms.BindingSource
    Friend WithEvents UltraGroupBox1 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents grpDetalle As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents UltraGroupBox3 As Infragistics.Win.Misc.UltraGroupBox
    Friend WithEvents txtPesomuerto As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtIMO As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtarqueo As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents txtcertseg As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtnivelproteccion As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtregistrosinoptico As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtaño As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel31 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtArmador As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtNaviera As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtTipodeBuque As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtCapitan As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtBandera As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtBuque As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtmuelle As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents txtpuertoregistro As Infragistics.Win.UltraWinGrid.UltraCombo
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtManga As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEslora As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtnidbuque As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtcaladopopa As Infragistics.Win.UltraWinEditors.UltraNumericEditor

End Class
