Partial Class documentoSolInfraestructura
    Inherits MdlGeneralesEX.DefaultForm
    Implements MdlGeneralesEX.MFB

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("SOL_INFRAESTRUCTURA_CARGA", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NIDSOLINFRA", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NID")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("PRODUCTO")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMBALAJE")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("TONELADAS")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AREA")
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(documentoSolInfraestructura))
        Dim UltraDataColumn1 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("PRODUCTO")
        Dim UltraDataColumn2 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("EMBALAJE")
        Dim UltraDataColumn3 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("TONELADAS")
        Dim UltraDataColumn4 As Infragistics.Win.UltraWinDataSource.UltraDataColumn = New Infragistics.Win.UltraWinDataSource.UltraDataColumn("AREA")
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox1 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblRepresent = New Infragistics.Win.Misc.UltraLabel()
        Me.lblDomNaviera = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNaviera = New Infragistics.Win.Misc.UltraLabel()
        Me.lblPersonalidad = New Infragistics.Win.Misc.UltraLabel()
        Me.lblRepLegal = New Infragistics.Win.Misc.UltraLabel()
        Me.lblDomicilio = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNombre = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox2 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblcargaexpo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lblcargaimpo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.lbltonexpo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblexpo = New Infragistics.Win.Misc.UltraLabel()
        Me.lbltonimpo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblimpo = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblTrb = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEslora = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblBandera = New Infragistics.Win.Misc.UltraLabel()
        Me.lblBuque = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox3 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblHEtf = New Infragistics.Win.Misc.UltraLabel()
        Me.lbletf = New Infragistics.Win.Misc.UltraLabel()
        Me.lblestadia = New Infragistics.Win.Misc.UltraLabel()
        Me.lblproductividad = New Infragistics.Win.Misc.UltraLabel()
        Me.lblMuelle = New Infragistics.Win.Misc.UltraLabel()
        Me.lblpasajeros = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblHEta = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEta = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGroupBox4 = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lblmon3 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblmon2 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblmon1 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblct = New Infragistics.Win.Misc.UltraLabel()
        Me.lblpv = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel69 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel68 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel67 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblembarque = New Infragistics.Win.Misc.UltraLabel()
        Me.lblmuellaje = New Infragistics.Win.Misc.UltraLabel()
        Me.lblatraqesp = New Infragistics.Win.Misc.UltraLabel()
        Me.lblatraqnoesp = New Infragistics.Win.Misc.UltraLabel()
        Me.lblcuotadiaria = New Infragistics.Win.Misc.UltraLabel()
        Me.lblpuertovariable = New Infragistics.Win.Misc.UltraLabel()
        Me.lblpuertofijo = New Infragistics.Win.Misc.UltraLabel()
        Me.lblpf = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel74 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel73 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel72 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel71 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel62 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel63 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel61 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel60 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel59 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DS_Auxiliar = New BuquesSolInfraestructura.DS_Auxiliar()
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraFormattedTextEditor1 = New Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor()
        Me.UltraDataSource1 = New Infragistics.Win.UltraWinDataSource.UltraDataSource(Me.components)
        Me.UltraToolTipManager1 = New Infragistics.Win.UltraWinToolTip.UltraToolTipManager(Me.components)
        Me.grpEncabezado = New Infragistics.Win.Misc.UltraGroupBox()
        Me.lstCodigos = New System.Windows.Forms.ListView()
        Me.codigo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dtpFechaDeCreacion = New Infragistics.Win.UltraWinEditors.UltraDateTimeEditor()
        Me.txtEstado = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtEmisor = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCodigo = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.TxtViaje = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.SOLINFRAESTRUCTURACARGABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SOL_INFRAESTRUCTURA_CARGADataTable = New BuquesSolInfraestructura.DS_Auxiliar.SOL_INFRAESTRUCTURA_CARGADataTable()
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox1.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox2.SuspendLayout()
        CType(Me.lblcargaexpo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblcargaimpo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraGroupBox4.SuspendLayout()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtViaje, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.SOLINFRAESTRUCTURACARGABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SOL_INFRAESTRUCTURA_CARGADataTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraSuperior1
        '
        Me.BarraSuperior1.Size = New System.Drawing.Size(733, 42)
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraGroupBox1)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(97, 1)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(617, 290)
        '
        'UltraGroupBox1
        '
        Me.UltraGroupBox1.Controls.Add(Me.lblRepresent)
        Me.UltraGroupBox1.Controls.Add(Me.lblDomNaviera)
        Me.UltraGroupBox1.Controls.Add(Me.lblNaviera)
        Me.UltraGroupBox1.Controls.Add(Me.lblPersonalidad)
        Me.UltraGroupBox1.Controls.Add(Me.lblRepLegal)
        Me.UltraGroupBox1.Controls.Add(Me.lblDomicilio)
        Me.UltraGroupBox1.Controls.Add(Me.lblNombre)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel12)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel7)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel6)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel5)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel4)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel8)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel3)
        Me.UltraGroupBox1.Controls.Add(Me.UltraLabel2)
        Me.UltraGroupBox1.Location = New System.Drawing.Point(8, 5)
        Me.UltraGroupBox1.Name = "UltraGroupBox1"
        Me.UltraGroupBox1.Size = New System.Drawing.Size(606, 282)
        Me.UltraGroupBox1.TabIndex = 38
        Me.UltraGroupBox1.Text = "Agente naviero o consignatario de buque"
        '
        'lblRepresent
        '
        Me.lblRepresent.Location = New System.Drawing.Point(96, 114)
        Me.lblRepresent.Name = "lblRepresent"
        Me.lblRepresent.Size = New System.Drawing.Size(495, 60)
        Me.lblRepresent.TabIndex = 1
        '
        'lblDomNaviera
        '
        Me.lblDomNaviera.Location = New System.Drawing.Point(102, 230)
        Me.lblDomNaviera.Name = "lblDomNaviera"
        Me.lblDomNaviera.Size = New System.Drawing.Size(489, 46)
        Me.lblDomNaviera.TabIndex = 1
        '
        'lblNaviera
        '
        Me.lblNaviera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNaviera.Location = New System.Drawing.Point(102, 206)
        Me.lblNaviera.Name = "lblNaviera"
        Me.lblNaviera.Size = New System.Drawing.Size(489, 18)
        Me.lblNaviera.TabIndex = 1
        '
        'lblPersonalidad
        '
        Me.lblPersonalidad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPersonalidad.Location = New System.Drawing.Point(82, 66)
        Me.lblPersonalidad.Name = "lblPersonalidad"
        Me.lblPersonalidad.Size = New System.Drawing.Size(509, 18)
        Me.lblPersonalidad.TabIndex = 1
        '
        'lblRepLegal
        '
        Me.lblRepLegal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRepLegal.Location = New System.Drawing.Point(121, 90)
        Me.lblRepLegal.Name = "lblRepLegal"
        Me.lblRepLegal.Size = New System.Drawing.Size(470, 18)
        Me.lblRepLegal.TabIndex = 1
        '
        'lblDomicilio
        '
        Me.lblDomicilio.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomicilio.Location = New System.Drawing.Point(72, 42)
        Me.lblDomicilio.Name = "lblDomicilio"
        Me.lblDomicilio.Size = New System.Drawing.Size(519, 18)
        Me.lblDomicilio.TabIndex = 1
        '
        'lblNombre
        '
        Me.lblNombre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombre.Location = New System.Drawing.Point(72, 18)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(519, 18)
        Me.lblNombre.TabIndex = 1
        '
        'UltraLabel12
        '
        Me.UltraLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(21, 230)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(75, 18)
        Me.UltraLabel12.TabIndex = 0
        Me.UltraLabel12.Text = "Domicilio"
        '
        'UltraLabel7
        '
        Me.UltraLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(21, 206)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(75, 18)
        Me.UltraLabel7.TabIndex = 0
        Me.UltraLabel7.Text = "Linea Naviera"
        '
        'UltraLabel6
        '
        Me.UltraLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(9, 182)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(185, 18)
        Me.UltraLabel6.TabIndex = 0
        Me.UltraLabel6.Text = "En Nombre y Representacion de:"
        '
        'UltraLabel5
        '
        Me.UltraLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(9, 114)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(87, 18)
        Me.UltraLabel5.TabIndex = 0
        Me.UltraLabel5.Text = "Representacion"
        '
        'UltraLabel4
        '
        Me.UltraLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(9, 90)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(109, 18)
        Me.UltraLabel4.TabIndex = 0
        Me.UltraLabel4.Text = "Representante Legal"
        '
        'UltraLabel8
        '
        Me.UltraLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(9, 42)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(58, 18)
        Me.UltraLabel8.TabIndex = 0
        Me.UltraLabel8.Text = "Domicilio"
        '
        'UltraLabel3
        '
        Me.UltraLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(8, 66)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(80, 18)
        Me.UltraLabel3.TabIndex = 0
        Me.UltraLabel3.Text = "Personalidad"
        '
        'UltraLabel2
        '
        Me.UltraLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 18)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(49, 18)
        Me.UltraLabel2.TabIndex = 0
        Me.UltraLabel2.Text = "Nombre"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraGroupBox2)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(617, 290)
        '
        'UltraGroupBox2
        '
        Me.UltraGroupBox2.Controls.Add(Me.lblcargaexpo)
        Me.UltraGroupBox2.Controls.Add(Me.lblcargaimpo)
        Me.UltraGroupBox2.Controls.Add(Me.lbltonexpo)
        Me.UltraGroupBox2.Controls.Add(Me.lblexpo)
        Me.UltraGroupBox2.Controls.Add(Me.lbltonimpo)
        Me.UltraGroupBox2.Controls.Add(Me.lblimpo)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel24)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel19)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel18)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel17)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel16)
        Me.UltraGroupBox2.Controls.Add(Me.lblTrb)
        Me.UltraGroupBox2.Controls.Add(Me.lblEslora)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel35)
        Me.UltraGroupBox2.Controls.Add(Me.lblBandera)
        Me.UltraGroupBox2.Controls.Add(Me.lblBuque)
        Me.UltraGroupBox2.Controls.Add(Me.UltraLabel15)
        Me.UltraGroupBox2.Location = New System.Drawing.Point(7, 6)
        Me.UltraGroupBox2.Name = "UltraGroupBox2"
        Me.UltraGroupBox2.Size = New System.Drawing.Size(607, 279)
        Me.UltraGroupBox2.TabIndex = 0
        Me.UltraGroupBox2.Text = "Caracteristicas y servicios del buque"
        '
        'lblcargaexpo
        '
        Appearance142.BackColor = System.Drawing.Color.Transparent
        Me.lblcargaexpo.Appearance = Appearance142
        Me.lblcargaexpo.BackColor = System.Drawing.Color.Transparent
        Me.lblcargaexpo.Location = New System.Drawing.Point(25, 218)
        Me.lblcargaexpo.Multiline = True
        Me.lblcargaexpo.Name = "lblcargaexpo"
        Me.lblcargaexpo.ReadOnly = True
        Me.lblcargaexpo.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblcargaexpo.Size = New System.Drawing.Size(388, 52)
        Me.lblcargaexpo.TabIndex = 3
        '
        'lblcargaimpo
        '
        Appearance1.BackColor = System.Drawing.Color.Transparent
        Me.lblcargaimpo.Appearance = Appearance1
        Me.lblcargaimpo.BackColor = System.Drawing.Color.Transparent
        Me.lblcargaimpo.Location = New System.Drawing.Point(28, 144)
        Me.lblcargaimpo.Multiline = True
        Me.lblcargaimpo.Name = "lblcargaimpo"
        Me.lblcargaimpo.ReadOnly = True
        Me.lblcargaimpo.Scrollbars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblcargaimpo.Size = New System.Drawing.Size(388, 52)
        Me.lblcargaimpo.TabIndex = 2
        '
        'lbltonexpo
        '
        Me.lbltonexpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltonexpo.Location = New System.Drawing.Point(479, 235)
        Me.lbltonexpo.Name = "lbltonexpo"
        Me.lbltonexpo.Size = New System.Drawing.Size(119, 18)
        Me.lbltonexpo.TabIndex = 1
        Me.lbltonexpo.Text = "00"
        '
        'lblexpo
        '
        Me.lblexpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblexpo.Location = New System.Drawing.Point(19, 199)
        Me.lblexpo.Name = "lblexpo"
        Me.lblexpo.Size = New System.Drawing.Size(93, 18)
        Me.lblexpo.TabIndex = 1
        Me.lblexpo.Text = "Exportación"
        '
        'lbltonimpo
        '
        Me.lbltonimpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltonimpo.Location = New System.Drawing.Point(479, 159)
        Me.lbltonimpo.Name = "lbltonimpo"
        Me.lbltonimpo.Size = New System.Drawing.Size(108, 18)
        Me.lbltonimpo.TabIndex = 1
        Me.lbltonimpo.Text = "00"
        '
        'lblimpo
        '
        Me.lblimpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblimpo.Location = New System.Drawing.Point(19, 129)
        Me.lblimpo.Name = "lblimpo"
        Me.lblimpo.Size = New System.Drawing.Size(93, 18)
        Me.lblimpo.TabIndex = 1
        Me.lblimpo.Text = "Importación"
        '
        'UltraLabel24
        '
        Me.UltraLabel24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel24.Location = New System.Drawing.Point(469, 114)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(93, 18)
        Me.UltraLabel24.TabIndex = 1
        Me.UltraLabel24.Text = "Carga a operar"
        '
        'UltraLabel19
        '
        Me.UltraLabel19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(6, 114)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(93, 18)
        Me.UltraLabel19.TabIndex = 1
        Me.UltraLabel19.Text = "Tipo de Carga"
        '
        'UltraLabel18
        '
        Me.UltraLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(7, 90)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel18.TabIndex = 1
        Me.UltraLabel18.Text = "T.R.B."
        '
        'UltraLabel17
        '
        Me.UltraLabel17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(6, 66)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel17.TabIndex = 1
        Me.UltraLabel17.Text = "Eslora"
        '
        'UltraLabel16
        '
        Me.UltraLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(7, 42)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel16.TabIndex = 1
        Me.UltraLabel16.Text = "Bandera"
        '
        'lblTrb
        '
        Me.lblTrb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrb.Location = New System.Drawing.Point(78, 90)
        Me.lblTrb.Name = "lblTrb"
        Me.lblTrb.Size = New System.Drawing.Size(134, 18)
        Me.lblTrb.TabIndex = 1
        '
        'lblEslora
        '
        Me.lblEslora.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEslora.Location = New System.Drawing.Point(78, 66)
        Me.lblEslora.Name = "lblEslora"
        Me.lblEslora.Size = New System.Drawing.Size(145, 18)
        Me.lblEslora.TabIndex = 1
        '
        'UltraLabel35
        '
        Me.UltraLabel35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel35.Location = New System.Drawing.Point(78, 66)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel35.TabIndex = 1
        Me.UltraLabel35.Visible = False
        Me.UltraLabel35.Text = "Nombre"
        '
        'lblBandera
        '
        Me.lblBandera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBandera.Location = New System.Drawing.Point(78, 42)
        Me.lblBandera.Name = "lblBandera"
        Me.lblBandera.Size = New System.Drawing.Size(408, 18)
        Me.lblBandera.TabIndex = 1
        '
        'lblBuque
        '
        Me.lblBuque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuque.Location = New System.Drawing.Point(78, 18)
        Me.lblBuque.Name = "lblBuque"
        Me.lblBuque.Size = New System.Drawing.Size(509, 18)
        Me.lblBuque.TabIndex = 1
        '
        'UltraLabel15
        '
        Me.UltraLabel15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(7, 18)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel15.TabIndex = 1
        Me.UltraLabel15.Text = "Nombre"
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraGroupBox3)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(617, 290)
        '
        'UltraGroupBox3
        '
        Me.UltraGroupBox3.Controls.Add(Me.lblHEtf)
        Me.UltraGroupBox3.Controls.Add(Me.lbletf)
        Me.UltraGroupBox3.Controls.Add(Me.lblestadia)
        Me.UltraGroupBox3.Controls.Add(Me.lblproductividad)
        Me.UltraGroupBox3.Controls.Add(Me.lblMuelle)
        Me.UltraGroupBox3.Controls.Add(Me.lblpasajeros)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel46)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel51)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel45)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel44)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel43)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel41)
        Me.UltraGroupBox3.Controls.Add(Me.lblHEta)
        Me.UltraGroupBox3.Controls.Add(Me.lblEta)
        Me.UltraGroupBox3.Controls.Add(Me.UltraLabel38)
        Me.UltraGroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.UltraGroupBox3.Name = "UltraGroupBox3"
        Me.UltraGroupBox3.Size = New System.Drawing.Size(600, 279)
        Me.UltraGroupBox3.TabIndex = 0
        Me.UltraGroupBox3.Text = "Tiempo de los servicios"
        '
        'lblHEtf
        '
        Me.lblHEtf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHEtf.Location = New System.Drawing.Point(195, 172)
        Me.lblHEtf.Name = "lblHEtf"
        Me.lblHEtf.Size = New System.Drawing.Size(83, 18)
        Me.lblHEtf.TabIndex = 3
        Me.lblHEtf.Text = "00"
        '
        'lbletf
        '
        Me.lbletf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbletf.Location = New System.Drawing.Point(62, 172)
        Me.lbletf.Name = "lbletf"
        Me.lbletf.Size = New System.Drawing.Size(124, 18)
        Me.lbletf.TabIndex = 3
        Me.lbletf.Text = "00"
        '
        'lblestadia
        '
        Me.lblestadia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblestadia.Location = New System.Drawing.Point(62, 148)
        Me.lblestadia.Name = "lblestadia"
        Me.lblestadia.Size = New System.Drawing.Size(110, 18)
        Me.lblestadia.TabIndex = 3
        Me.lblestadia.Text = "00"
        '
        'lblproductividad
        '
        Me.lblproductividad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblproductividad.Location = New System.Drawing.Point(6, 115)
        Me.lblproductividad.Name = "lblproductividad"
        Me.lblproductividad.Size = New System.Drawing.Size(495, 18)
        Me.lblproductividad.TabIndex = 3
        Me.lblproductividad.Text = "00"
        '
        'lblMuelle
        '
        Me.lblMuelle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMuelle.Location = New System.Drawing.Point(167, 67)
        Me.lblMuelle.Name = "lblMuelle"
        Me.lblMuelle.Size = New System.Drawing.Size(334, 18)
        Me.lblMuelle.TabIndex = 3
        Me.lblMuelle.Text = "muelle"
        '
        'lblpasajeros
        '
        Me.lblpasajeros.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpasajeros.Location = New System.Drawing.Point(79, 43)
        Me.lblpasajeros.Name = "lblpasajeros"
        Me.lblpasajeros.Size = New System.Drawing.Size(107, 18)
        Me.lblpasajeros.TabIndex = 3
        Me.lblpasajeros.Text = "00"
        '
        'UltraLabel46
        '
        Me.UltraLabel46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel46.Location = New System.Drawing.Point(6, 172)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(38, 18)
        Me.UltraLabel46.TabIndex = 3
        Me.UltraLabel46.Text = "E.T.F."
        '
        'UltraLabel51
        '
        Me.UltraLabel51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel51.Location = New System.Drawing.Point(178, 148)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel51.TabIndex = 3
        Me.UltraLabel51.Text = "Horas"
        '
        'UltraLabel45
        '
        Me.UltraLabel45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel45.Location = New System.Drawing.Point(6, 148)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(50, 18)
        Me.UltraLabel45.TabIndex = 3
        Me.UltraLabel45.Text = "Estadia"
        '
        'UltraLabel44
        '
        Me.UltraLabel44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel44.Location = New System.Drawing.Point(6, 91)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(216, 18)
        Me.UltraLabel44.TabIndex = 3
        Me.UltraLabel44.Text = "Estandar de productividad comprometido"
        '
        'UltraLabel43
        '
        Me.UltraLabel43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel43.Location = New System.Drawing.Point(6, 67)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(155, 18)
        Me.UltraLabel43.TabIndex = 3
        Me.UltraLabel43.Text = "Posición de atraque asignada"
        '
        'UltraLabel41
        '
        Me.UltraLabel41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel41.Location = New System.Drawing.Point(6, 43)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel41.TabIndex = 3
        Me.UltraLabel41.Text = "Pasajeros"
        '
        'lblHEta
        '
        Me.lblHEta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHEta.Location = New System.Drawing.Point(359, 19)
        Me.lblHEta.Name = "lblHEta"
        Me.lblHEta.Size = New System.Drawing.Size(71, 18)
        Me.lblHEta.TabIndex = 3
        Me.lblHEta.Text = "hora"
        '
        'lblEta
        '
        Me.lblEta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEta.Location = New System.Drawing.Point(228, 19)
        Me.lblEta.Name = "lblEta"
        Me.lblEta.Size = New System.Drawing.Size(116, 18)
        Me.lblEta.TabIndex = 3
        Me.lblEta.Text = "Fecha"
        '
        'UltraLabel38
        '
        Me.UltraLabel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel38.Location = New System.Drawing.Point(6, 19)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(216, 18)
        Me.UltraLabel38.TabIndex = 2
        Me.UltraLabel38.Text = "Fecha y hora estimada de arribo al puerto"
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.UltraGroupBox4)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(617, 290)
        '
        'UltraGroupBox4
        '
        Me.UltraGroupBox4.Controls.Add(Me.lblmon3)
        Me.UltraGroupBox4.Controls.Add(Me.lblmon2)
        Me.UltraGroupBox4.Controls.Add(Me.lblmon1)
        Me.UltraGroupBox4.Controls.Add(Me.lblct)
        Me.UltraGroupBox4.Controls.Add(Me.lblpv)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel69)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel68)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel67)
        Me.UltraGroupBox4.Controls.Add(Me.lblembarque)
        Me.UltraGroupBox4.Controls.Add(Me.lblmuellaje)
        Me.UltraGroupBox4.Controls.Add(Me.lblatraqesp)
        Me.UltraGroupBox4.Controls.Add(Me.lblatraqnoesp)
        Me.UltraGroupBox4.Controls.Add(Me.lblcuotadiaria)
        Me.UltraGroupBox4.Controls.Add(Me.lblpuertovariable)
        Me.UltraGroupBox4.Controls.Add(Me.lblpuertofijo)
        Me.UltraGroupBox4.Controls.Add(Me.lblpf)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel74)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel73)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel72)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel71)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel62)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel63)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel61)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel60)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel59)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel58)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel57)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel56)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel55)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel54)
        Me.UltraGroupBox4.Controls.Add(Me.UltraLabel53)
        Me.UltraGroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.UltraGroupBox4.Name = "UltraGroupBox4"
        Me.UltraGroupBox4.Size = New System.Drawing.Size(608, 279)
        Me.UltraGroupBox4.TabIndex = 0
        Me.UltraGroupBox4.Text = "Servicios Requeridos de la API de Solrizo"
        '
        'lblmon3
        '
        Me.lblmon3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmon3.Location = New System.Drawing.Point(508, 191)
        Me.lblmon3.Name = "lblmon3"
        Me.lblmon3.Size = New System.Drawing.Size(64, 18)
        Me.lblmon3.TabIndex = 5
        Me.lblmon3.Text = "00"
        '
        'lblmon2
        '
        Me.lblmon2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmon2.Location = New System.Drawing.Point(508, 114)
        Me.lblmon2.Name = "lblmon2"
        Me.lblmon2.Size = New System.Drawing.Size(64, 18)
        Me.lblmon2.TabIndex = 5
        Me.lblmon2.Text = "00"
        '
        'lblmon1
        '
        Me.lblmon1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmon1.Location = New System.Drawing.Point(508, 66)
        Me.lblmon1.Name = "lblmon1"
        Me.lblmon1.Size = New System.Drawing.Size(64, 18)
        Me.lblmon1.TabIndex = 5
        Me.lblmon1.Text = "00"
        '
        'lblct
        '
        Me.lblct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblct.Location = New System.Drawing.Point(126, 90)
        Me.lblct.Name = "lblct"
        Me.lblct.Size = New System.Drawing.Size(98, 18)
        Me.lblct.TabIndex = 4
        Me.lblct.Text = "00"
        '
        'lblpv
        '
        Me.lblpv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpv.Location = New System.Drawing.Point(126, 66)
        Me.lblpv.Name = "lblpv"
        Me.lblpv.Size = New System.Drawing.Size(98, 18)
        Me.lblpv.TabIndex = 4
        Me.lblpv.Text = "00"
        '
        'UltraLabel69
        '
        Me.UltraLabel69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel69.Location = New System.Drawing.Point(438, 19)
        Me.UltraLabel69.Name = "UltraLabel69"
        Me.UltraLabel69.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel69.TabIndex = 4
        Me.UltraLabel69.Text = "Concepto"
        '
        'UltraLabel68
        '
        Me.UltraLabel68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel68.Location = New System.Drawing.Point(285, 18)
        Me.UltraLabel68.Name = "UltraLabel68"
        Me.UltraLabel68.Size = New System.Drawing.Size(104, 18)
        Me.UltraLabel68.TabIndex = 4
        Me.UltraLabel68.Text = "Unidad de medida"
        '
        'UltraLabel67
        '
        Me.UltraLabel67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel67.Location = New System.Drawing.Point(26, 19)
        Me.UltraLabel67.Name = "UltraLabel67"
        Me.UltraLabel67.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel67.TabIndex = 4
        Me.UltraLabel67.Text = "Concepto"
        '
        'lblembarque
        '
        Me.lblembarque.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblembarque.Location = New System.Drawing.Point(438, 192)
        Me.lblembarque.Name = "lblembarque"
        Me.lblembarque.Size = New System.Drawing.Size(64, 18)
        Me.lblembarque.TabIndex = 4
        Me.lblembarque.Text = "00"
        '
        'lblmuellaje
        '
        Me.lblmuellaje.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmuellaje.Location = New System.Drawing.Point(438, 167)
        Me.lblmuellaje.Name = "lblmuellaje"
        Me.lblmuellaje.Size = New System.Drawing.Size(64, 18)
        Me.lblmuellaje.TabIndex = 4
        Me.lblmuellaje.Text = "00"
        '
        'lblatraqesp
        '
        Me.lblatraqesp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblatraqesp.Location = New System.Drawing.Point(438, 142)
        Me.lblatraqesp.Name = "lblatraqesp"
        Me.lblatraqesp.Size = New System.Drawing.Size(64, 18)
        Me.lblatraqesp.TabIndex = 4
        Me.lblatraqesp.Text = "00"
        '
        'lblatraqnoesp
        '
        Me.lblatraqnoesp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblatraqnoesp.Location = New System.Drawing.Point(438, 114)
        Me.lblatraqnoesp.Name = "lblatraqnoesp"
        Me.lblatraqnoesp.Size = New System.Drawing.Size(64, 18)
        Me.lblatraqnoesp.TabIndex = 4
        Me.lblatraqnoesp.Text = "00"
        '
        'lblcuotadiaria
        '
        Me.lblcuotadiaria.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcuotadiaria.Location = New System.Drawing.Point(438, 90)
        Me.lblcuotadiaria.Name = "lblcuotadiaria"
        Me.lblcuotadiaria.Size = New System.Drawing.Size(64, 18)
        Me.lblcuotadiaria.TabIndex = 4
        Me.lblcuotadiaria.Text = "00"
        '
        'lblpuertovariable
        '
        Me.lblpuertovariable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpuertovariable.Location = New System.Drawing.Point(438, 66)
        Me.lblpuertovariable.Name = "lblpuertovariable"
        Me.lblpuertovariable.Size = New System.Drawing.Size(64, 18)
        Me.lblpuertovariable.TabIndex = 4
        Me.lblpuertovariable.Text = "00"
        '
        'lblpuertofijo
        '
        Me.lblpuertofijo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpuertofijo.Location = New System.Drawing.Point(438, 42)
        Me.lblpuertofijo.Name = "lblpuertofijo"
        Me.lblpuertofijo.Size = New System.Drawing.Size(64, 18)
        Me.lblpuertofijo.TabIndex = 4
        Me.lblpuertofijo.Text = "00"
        '
        'lblpf
        '
        Me.lblpf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpf.Location = New System.Drawing.Point(126, 42)
        Me.lblpf.Name = "lblpf"
        Me.lblpf.Size = New System.Drawing.Size(98, 18)
        Me.lblpf.TabIndex = 4
        Me.lblpf.Text = "00"
        '
        'UltraLabel74
        '
        Me.UltraLabel74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel74.Location = New System.Drawing.Point(292, 192)
        Me.UltraLabel74.Name = "UltraLabel74"
        Me.UltraLabel74.Size = New System.Drawing.Size(97, 18)
        Me.UltraLabel74.TabIndex = 3
        Me.UltraLabel74.Text = "Por pasajero"
        '
        'UltraLabel73
        '
        Me.UltraLabel73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel73.Location = New System.Drawing.Point(291, 191)
        Me.UltraLabel73.Name = "UltraLabel73"
        Me.UltraLabel73.Size = New System.Drawing.Size(97, 18)
        Me.UltraLabel73.TabIndex = 3
        Me.UltraLabel73.Visible = False
        Me.UltraLabel73.Text = "Metro/Eslora/Hora"
        '
        'UltraLabel72
        '
        Me.UltraLabel72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel72.Location = New System.Drawing.Point(292, 167)
        Me.UltraLabel72.Name = "UltraLabel72"
        Me.UltraLabel72.Size = New System.Drawing.Size(97, 18)
        Me.UltraLabel72.TabIndex = 3
        Me.UltraLabel72.Text = "Por tonelada"
        '
        'UltraLabel71
        '
        Me.UltraLabel71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel71.Location = New System.Drawing.Point(292, 142)
        Me.UltraLabel71.Name = "UltraLabel71"
        Me.UltraLabel71.Size = New System.Drawing.Size(97, 18)
        Me.UltraLabel71.TabIndex = 3
        Me.UltraLabel71.Text = "Metro/Eslora/Hora"
        '
        'UltraLabel62
        '
        Me.UltraLabel62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel62.Location = New System.Drawing.Point(292, 114)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(97, 18)
        Me.UltraLabel62.TabIndex = 3
        Me.UltraLabel62.Text = "Metro/Eslora/Hora"
        '
        'UltraLabel63
        '
        Me.UltraLabel63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel63.Location = New System.Drawing.Point(6, 192)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(148, 18)
        Me.UltraLabel63.TabIndex = 3
        Me.UltraLabel63.Text = "Embarque y Desembarque"
        '
        'UltraLabel61
        '
        Me.UltraLabel61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel61.Location = New System.Drawing.Point(6, 167)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(68, 18)
        Me.UltraLabel61.TabIndex = 3
        Me.UltraLabel61.Text = "Muellaje"
        '
        'UltraLabel60
        '
        Me.UltraLabel60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel60.Location = New System.Drawing.Point(6, 142)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(136, 18)
        Me.UltraLabel60.TabIndex = 3
        Me.UltraLabel60.Text = "Atraque especializado"
        '
        'UltraLabel59
        '
        Me.UltraLabel59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel59.Location = New System.Drawing.Point(7, 117)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(135, 18)
        Me.UltraLabel59.TabIndex = 3
        Me.UltraLabel59.Text = "Atraque no especializado"
        '
        'UltraLabel58
        '
        Me.UltraLabel58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel58.Location = New System.Drawing.Point(292, 90)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(81, 18)
        Me.UltraLabel58.TabIndex = 3
        Me.UltraLabel58.Text = "Emb. Menores"
        '
        'UltraLabel57
        '
        Me.UltraLabel57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel57.Location = New System.Drawing.Point(292, 66)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(64, 18)
        Me.UltraLabel57.TabIndex = 3
        Me.UltraLabel57.Text = "Por T.R.B."
        '
        'UltraLabel56
        '
        Me.UltraLabel56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel56.Location = New System.Drawing.Point(292, 42)
        Me.UltraLabel56.Name = "UltraLabel56"
        Me.UltraLabel56.Size = New System.Drawing.Size(97, 18)
        Me.UltraLabel56.TabIndex = 3
        Me.UltraLabel56.Text = "Por embarcación"
        '
        'UltraLabel55
        '
        Me.UltraLabel55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel55.Location = New System.Drawing.Point(6, 92)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(68, 18)
        Me.UltraLabel55.TabIndex = 3
        Me.UltraLabel55.Text = "Cuota diaria"
        '
        'UltraLabel54
        '
        Me.UltraLabel54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel54.Location = New System.Drawing.Point(7, 67)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(83, 18)
        Me.UltraLabel54.TabIndex = 3
        Me.UltraLabel54.Text = "Puerto Variable"
        '
        'UltraLabel53
        '
        Me.UltraLabel53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel53.Location = New System.Drawing.Point(7, 42)
        Me.UltraLabel53.Name = "UltraLabel53"
        Me.UltraLabel53.Size = New System.Drawing.Size(67, 18)
        Me.UltraLabel53.TabIndex = 3
        Me.UltraLabel53.Text = "Puerto fijo"
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.UltraGrid1)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(617, 290)
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.DS_Auxiliar
        Appearance2.BackColor = System.Drawing.SystemColors.Window
        Appearance2.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance2
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.Header.VisiblePosition = 2
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.Header.VisiblePosition = 1
        UltraGridColumn3.Width = 205
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 180
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Width = 130
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance3
        Appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance4
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance5.BackColor2 = System.Drawing.SystemColors.Control
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance5.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance5
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance6.BackColor = System.Drawing.SystemColors.Window
        Appearance6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.UltraGrid1.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.UltraGrid1.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.WithinBand
        Me.UltraGrid1.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.Free
        Me.UltraGrid1.DisplayLayout.Override.AllowColSwapping = Infragistics.Win.UltraWinGrid.AllowColSwapping.WithinBand
        Me.UltraGrid1.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance8
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.TextTrimming = Infragistics.Win.TextTrimming.Word
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance9
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance10.BackColor = System.Drawing.SystemColors.Control
        Appearance10.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance10.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance10.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance10
        Appearance11.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance11
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance12.BackColor = System.Drawing.SystemColors.Window
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance12
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraGrid1.DisplayLayout.Override.RowSizing = Infragistics.Win.UltraWinGrid.RowSizing.Free
        Appearance13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance13
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(5, 3)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(609, 280)
        Me.UltraGrid1.TabIndex = 0
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'DS_Auxiliar
        '
        Me.DS_Auxiliar.DataSetName = "DS_Auxiliar"
        Me.DS_Auxiliar.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.UltraFormattedTextEditor1)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(617, 290)
        '
        'UltraFormattedTextEditor1
        '
        Me.UltraFormattedTextEditor1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded3
        Me.UltraFormattedTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraFormattedTextEditor1.Location = New System.Drawing.Point(13, 16)
        Me.UltraFormattedTextEditor1.Name = "UltraFormattedTextEditor1"
        Me.UltraFormattedTextEditor1.Size = New System.Drawing.Size(587, 271)
        Me.UltraFormattedTextEditor1.TabIndex = 1
        Me.UltraFormattedTextEditor1.Value = resources.GetString("UltraFormattedTextEditor1.Value")
        '
        'UltraDataSource1
        '
        UltraDataColumn1.ReadOnly = Infragistics.Win.DefaultableBoolean.[True]
        UltraDataColumn2.ReadOnly = Infragistics.Win.DefaultableBoolean.[True]
        UltraDataColumn3.ReadOnly = Infragistics.Win.DefaultableBoolean.[True]
        UltraDataColumn4.ReadOnly = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraDataSource1.Band.Columns.AddRange(New Object() {UltraDataColumn1, UltraDataColumn2, UltraDataColumn3, UltraDataColumn4})
        Me.UltraDataSource1.Band.Key = "SOL_INFRAESTRUCTURA_CARGA"
        '
        'UltraToolTipManager1
        '
        Me.UltraToolTipManager1.ContainingControl = Me
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Controls.Add(Me.lstCodigos)
        Me.grpEncabezado.Controls.Add(Me.dtpFechaDeCreacion)
        Me.grpEncabezado.Controls.Add(Me.txtEstado)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel26)
        Me.grpEncabezado.Controls.Add(Me.txtEmisor)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel27)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel28)
        Me.grpEncabezado.Controls.Add(Me.txtCodigo)
        Me.grpEncabezado.Controls.Add(Me.UltraLabel29)
        Me.grpEncabezado.Location = New System.Drawing.Point(6, 46)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(715, 78)
        Me.grpEncabezado.TabIndex = 37
        Me.grpEncabezado.Text = "Encabezado del Documento"
        '
        'lstCodigos
        '
        Me.lstCodigos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.codigo})
        Me.lstCodigos.Location = New System.Drawing.Point(173, 20)
        Me.lstCodigos.Name = "lstCodigos"
        Me.lstCodigos.Size = New System.Drawing.Size(34, 23)
        Me.lstCodigos.TabIndex = 26
        Me.lstCodigos.UseCompatibleStateImageBehavior = False
        Me.lstCodigos.Visible = False
        '
        'dtpFechaDeCreacion
        '
        Me.dtpFechaDeCreacion.DateTime = New Date(2009, 8, 18, 0, 0, 0, 0)
        Me.dtpFechaDeCreacion.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.dtpFechaDeCreacion.Enabled = False
        Me.dtpFechaDeCreacion.Location = New System.Drawing.Point(318, 20)
        Me.dtpFechaDeCreacion.Name = "dtpFechaDeCreacion"
        Me.dtpFechaDeCreacion.ReadOnly = True
        Me.dtpFechaDeCreacion.Size = New System.Drawing.Size(144, 21)
        Me.dtpFechaDeCreacion.TabIndex = 9
        Me.dtpFechaDeCreacion.Value = New Date(2009, 8, 18, 0, 0, 0, 0)
        '
        'txtEstado
        '
        Me.txtEstado.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEstado.Enabled = False
        Me.txtEstado.Location = New System.Drawing.Point(57, 45)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(161, 21)
        Me.txtEstado.TabIndex = 8
        Me.txtEstado.Text = "Elaboracion"
        '
        'UltraLabel26
        '
        Me.UltraLabel26.Location = New System.Drawing.Point(8, 50)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(52, 25)
        Me.UltraLabel26.TabIndex = 7
        Me.UltraLabel26.Text = "Estado"
        '
        'txtEmisor
        '
        Me.txtEmisor.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtEmisor.Enabled = False
        Me.txtEmisor.Location = New System.Drawing.Point(269, 45)
        Me.txtEmisor.Name = "txtEmisor"
        Me.txtEmisor.ReadOnly = True
        Me.txtEmisor.Size = New System.Drawing.Size(214, 21)
        Me.txtEmisor.TabIndex = 6
        Me.txtEmisor.Text = "Pedro Gomez"
        '
        'UltraLabel27
        '
        Me.UltraLabel27.Location = New System.Drawing.Point(227, 50)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(100, 25)
        Me.UltraLabel27.TabIndex = 5
        Me.UltraLabel27.Text = "Emisor"
        '
        'UltraLabel28
        '
        Me.UltraLabel28.Location = New System.Drawing.Point(227, 25)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(89, 25)
        Me.UltraLabel28.TabIndex = 2
        Me.UltraLabel28.Text = "Fecha Creacion"
        '
        'txtCodigo
        '
        Me.txtCodigo.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCodigo.Enabled = False
        Me.txtCodigo.Location = New System.Drawing.Point(57, 20)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.ReadOnly = True
        Me.txtCodigo.Size = New System.Drawing.Size(161, 21)
        Me.txtCodigo.TabIndex = 1
        Me.txtCodigo.Text = "API-120208-0001"
        '
        'UltraLabel29
        '
        Me.UltraLabel29.Location = New System.Drawing.Point(8, 25)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(53, 25)
        Me.UltraLabel29.TabIndex = 0
        Me.UltraLabel29.Text = "Codigo"
        '
        'UltraLabel1
        '
        Me.UltraLabel1.Location = New System.Drawing.Point(15, 163)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(120, 19)
        Me.UltraLabel1.TabIndex = 39
        Me.UltraLabel1.Text = "Identificador del Viaje:"
        Me.UltraLabel1.Visible = False
        '
        'TxtViaje
        '
        Me.TxtViaje.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.TxtViaje.Enabled = False
        Me.TxtViaje.Location = New System.Drawing.Point(135, 159)
        Me.TxtViaje.Name = "TxtViaje"
        Me.TxtViaje.Size = New System.Drawing.Size(65, 21)
        Me.TxtViaje.TabIndex = 8
        Me.TxtViaje.Text = "100216"
        Me.TxtViaje.Visible = False
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Location = New System.Drawing.Point(6, 130)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(715, 292)
        Me.UltraTabControl1.TabIndex = 40
        Me.UltraTabControl1.TabOrientation = Infragistics.Win.UltraWinTabs.TabOrientation.LeftTop
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Datos Grales."
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "Caracteristicas"
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "Tiempos"
        UltraTab4.TabPage = Me.UltraTabPageControl4
        UltraTab4.Text = "Servicios"
        UltraTab5.TabPage = Me.UltraTabPageControl5
        UltraTab5.Text = "Almacenamiento"
        UltraTab6.TabPage = Me.UltraTabPageControl6
        UltraTab6.Text = "Terminos"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3, UltraTab4, UltraTab5, UltraTab6})
        Me.UltraTabControl1.TextOrientation = Infragistics.Win.UltraWinTabs.TextOrientation.Horizontal
        Me.UltraTabControl1.ViewStyle = Infragistics.Win.UltraWinTabControl.ViewStyle.Office2007
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(617, 290)
        '
        'SOLINFRAESTRUCTURACARGABindingSource
        '
        Me.SOLINFRAESTRUCTURACARGABindingSource.DataMember = "SOL_INFRAESTRUCTURA_CARGA"
        Me.SOLINFRAESTRUCTURACARGABindingSource.DataSource = Me.DS_Auxiliar
        '
        'SOL_INFRAESTRUCTURA_CARGADataTable
        '
        Me.SOL_INFRAESTRUCTURA_CARGADataTable.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"NID"}, True)})
        Me.SOL_INFRAESTRUCTURA_CARGADataTable.TableName = "SOL_INFRAESTRUCTURA_CARGA"
        '
        'documentoSolInfraestructura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(733, 428)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.TxtViaje)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Name = "documentoSolInfraestructura"
        Me.Text = "Solicitud para la prestacion del servicio de uso de infraestructura portuaria"
        Me.Controls.SetChildIndex(Me.BarraSuperior1, 0)
        Me.Controls.SetChildIndex(Me.grpEncabezado, 0)
        Me.Controls.SetChildIndex(Me.TxtViaje, 0)
        Me.Controls.SetChildIndex(Me.UltraLabel1, 0)
        Me.Controls.SetChildIndex(Me.UltraTabControl1, 0)
        CType(Me.errorProviderForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        CType(Me.UltraGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox1.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        CType(Me.UltraGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox2.ResumeLayout(False)
        Me.UltraGroupBox2.PerformLayout()
        CType(Me.lblcargaexpo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblcargaimpo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.UltraGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox3.ResumeLayout(False)
        Me.UltraTabPageControl4.ResumeLayout(False)
        CType(Me.UltraGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraGroupBox4.ResumeLayout(False)
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_Auxiliar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl6.ResumeLayout(False)
        CType(Me.UltraDataSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpEncabezado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        CType(Me.dtpFechaDeCreacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtViaje, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.SOLINFRAESTRUCTURACARGABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SOL_INFRAESTRUCTURA_CARGADataTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
