Partial Class Programacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cantidad As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents descripcion As System.Windows.Forms.TextBox
    Friend WithEvents btncargarcontrato As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmbcapitulo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ctxmnucapitulos As System.Windows.Forms.ContextMenu
    Friend WithEvents ctxmnusubcapitulo As System.Windows.Forms.ContextMenu
    Friend WithEvents ctxmnuconceptos As System.Windows.Forms.ContextMenu
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ctxmnuprogramacion As System.Windows.Forms.ContextMenu
    Friend WithEvents dgconceptos As System.Windows.Forms.DataGrid
    Friend WithEvents dgprogramacion As System.Windows.Forms.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents btnnuevo As System.Windows.Forms.Button
    Friend WithEvents btnborrar As System.Windows.Forms.Button
    Friend WithEvents btnguardar As System.Windows.Forms.Button
    Friend WithEvents btngenerar As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ctxmnupartida As System.Windows.Forms.ContextMenu
    Friend WithEvents cmbpartida As System.Windows.Forms.ComboBox
    Friend WithEvents cmbsubcap As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dsContratos1 As GeneraContratos.contratos
    Friend WithEvents contrato As System.Windows.Forms.TextBox
    Friend WithEvents BtnSalir As System.Windows.Forms.Button
    Friend WithEvents LblTitulo As System.Windows.Forms.Label
    Friend WithEvents txttotal As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtpartidatot As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DpInicio As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtSemi As System.Windows.Forms.TextBox
    Friend WithEvents TxtSemf As System.Windows.Forms.TextBox
    Friend WithEvents TxtSemC As System.Windows.Forms.TextBox
    Friend WithEvents BtnAplica As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtTotProg As System.Windows.Forms.TextBox
    Friend WithEvents BtnReprogramar As System.Windows.Forms.Button
    Friend WithEvents PBarReprogra As System.Windows.Forms.ProgressBar

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Programacion))
        Me.Label2 = New System.Windows.Forms.Label
        Me.cantidad = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.descripcion = New System.Windows.Forms.TextBox
        Me.btncargarcontrato = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PBarReprogra = New System.Windows.Forms.ProgressBar
        Me.LblTitulo = New System.Windows.Forms.Label
        Me.BtnReprogramar = New System.Windows.Forms.Button
        Me.DpInicio = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.contrato = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btngenerar = New System.Windows.Forms.Button
        Me.cmbcapitulo = New System.Windows.Forms.ComboBox
        Me.ctxmnucapitulos = New System.Windows.Forms.ContextMenu
        Me.dsContratos1 = New GeneraContratos.contratos
        Me.Label5 = New System.Windows.Forms.Label
        Me.ctxmnusubcapitulo = New System.Windows.Forms.ContextMenu
        Me.Label6 = New System.Windows.Forms.Label
        Me.dgconceptos = New System.Windows.Forms.DataGrid
        Me.ctxmnuconceptos = New System.Windows.Forms.ContextMenu
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.btnnuevo = New System.Windows.Forms.Button
        Me.btnborrar = New System.Windows.Forms.Button
        Me.btnguardar = New System.Windows.Forms.Button
        Me.dgprogramacion = New System.Windows.Forms.DataGrid
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ctxmnuprogramacion = New System.Windows.Forms.ContextMenu
        Me.ctxmnupartida = New System.Windows.Forms.ContextMenu
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbsubcap = New System.Windows.Forms.ComboBox
        Me.cmbpartida = New System.Windows.Forms.ComboBox
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.txttotal = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtpartidatot = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtnAplica = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.TxtSemC = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TxtSemf = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TxtSemi = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TxtTotProg = New System.Windows.Forms.TextBox
        Me.Panel1.SuspendLayout()
        CType(Me.dsContratos1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgconceptos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgprogramacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 14)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "No. Semanas"
        '
        'cantidad
        '
        Me.cantidad.Location = New System.Drawing.Point(100, 42)
        Me.cantidad.Name = "cantidad"
        Me.cantidad.Size = New System.Drawing.Size(46, 20)
        Me.cantidad.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(214, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Descripción:"
        '
        'descripcion
        '
        Me.descripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.descripcion.Location = New System.Drawing.Point(288, 8)
        Me.descripcion.Name = "descripcion"
        Me.descripcion.Size = New System.Drawing.Size(432, 20)
        Me.descripcion.TabIndex = 2
        '
        'btncargarcontrato
        '
        Me.btncargarcontrato.BackColor = System.Drawing.SystemColors.Control
        Me.btncargarcontrato.Location = New System.Drawing.Point(734, 6)
        Me.btncargarcontrato.Name = "btncargarcontrato"
        Me.btncargarcontrato.Size = New System.Drawing.Size(138, 24)
        Me.btncargarcontrato.TabIndex = 5
        Me.btncargarcontrato.Text = "Cargar Contrato"
        Me.btncargarcontrato.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PBarReprogra)
        Me.Panel1.Controls.Add(Me.LblTitulo)
        Me.Panel1.Controls.Add(Me.BtnReprogramar)
        Me.Panel1.Controls.Add(Me.DpInicio)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.contrato)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.btngenerar)
        Me.Panel1.Controls.Add(Me.cantidad)
        Me.Panel1.Controls.Add(Me.btncargarcontrato)
        Me.Panel1.Controls.Add(Me.descripcion)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(4, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 102)
        Me.Panel1.TabIndex = 0
        '
        'PBarReprogra
        '
        Me.PBarReprogra.Location = New System.Drawing.Point(210, 78)
        Me.PBarReprogra.Name = "PBarReprogra"
        Me.PBarReprogra.Size = New System.Drawing.Size(512, 16)
        Me.PBarReprogra.TabIndex = 18
        Me.PBarReprogra.Visible = False
        '
        'LblTitulo
        '
        Me.LblTitulo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitulo.Location = New System.Drawing.Point(212, 6)
        Me.LblTitulo.Name = "LblTitulo"
        Me.LblTitulo.Size = New System.Drawing.Size(510, 68)
        Me.LblTitulo.TabIndex = 11
        Me.LblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblTitulo.Visible = False
        '
        'BtnReprogramar
        '
        Me.BtnReprogramar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnReprogramar.Enabled = False
        Me.BtnReprogramar.Location = New System.Drawing.Point(774, 68)
        Me.BtnReprogramar.Name = "BtnReprogramar"
        Me.BtnReprogramar.Size = New System.Drawing.Size(96, 20)
        Me.BtnReprogramar.TabIndex = 17
        Me.BtnReprogramar.Text = "Reprogramacion"
        Me.BtnReprogramar.UseVisualStyleBackColor = False
        '
        'DpInicio
        '
        Me.DpInicio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DpInicio.Location = New System.Drawing.Point(98, 72)
        Me.DpInicio.MaxDate = New Date(2100, 12, 31, 0, 0, 0, 0)
        Me.DpInicio.Name = "DpInicio"
        Me.DpInicio.Size = New System.Drawing.Size(84, 20)
        Me.DpInicio.TabIndex = 16
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 76)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 14)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Fecha de Inicio"
        '
        'contrato
        '
        Me.contrato.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.contrato.Location = New System.Drawing.Point(74, 10)
        Me.contrato.Name = "contrato"
        Me.contrato.Size = New System.Drawing.Size(136, 20)
        Me.contrato.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Contrato"
        '
        'btngenerar
        '
        Me.btngenerar.BackColor = System.Drawing.SystemColors.Control
        Me.btngenerar.Location = New System.Drawing.Point(734, 36)
        Me.btngenerar.Name = "btngenerar"
        Me.btngenerar.Size = New System.Drawing.Size(138, 24)
        Me.btngenerar.TabIndex = 6
        Me.btngenerar.Text = "Generar Programacion"
        Me.btngenerar.UseVisualStyleBackColor = False
        '
        'cmbcapitulo
        '
        Me.cmbcapitulo.ContextMenu = Me.ctxmnucapitulos
        Me.cmbcapitulo.DataSource = Me.dsContratos1
        Me.cmbcapitulo.DisplayMember = "CONTRATOS.CONTRATOSCAPITULOS.DESCRIPCION"
        Me.cmbcapitulo.Enabled = False
        Me.cmbcapitulo.Location = New System.Drawing.Point(78, 118)
        Me.cmbcapitulo.Name = "cmbcapitulo"
        Me.cmbcapitulo.Size = New System.Drawing.Size(238, 21)
        Me.cmbcapitulo.TabIndex = 1
        Me.cmbcapitulo.ValueMember = "NIDCAPITULO"
        '
        'dsContratos1
        '
        Me.dsContratos1.DataSetName = "contratos"
        Me.dsContratos1.Locale = New System.Globalization.CultureInfo("en-US")
        Me.dsContratos1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Capitulo"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(344, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Sub Capitulo"
        '
        'dgconceptos
        '
        Me.dgconceptos.AllowNavigation = False
        Me.dgconceptos.ContextMenu = Me.ctxmnuconceptos
        Me.dgconceptos.DataMember = "CONTRATOS.CONTRATOSCAPITULOS.CAPITULOSSUBCAPITULOS.SUBCAPITULOSPARTIDASUNIV.PART" & _
            "IDASUNIVCPTOSCONTRATADOS"
        Me.dgconceptos.DataSource = Me.dsContratos1
        Me.dgconceptos.Enabled = False
        Me.dgconceptos.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgconceptos.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgconceptos.Location = New System.Drawing.Point(6, 232)
        Me.dgconceptos.Name = "dgconceptos"
        Me.dgconceptos.ParentRowsVisible = False
        Me.dgconceptos.Size = New System.Drawing.Size(573, 288)
        Me.dgconceptos.TabIndex = 4
        Me.dgconceptos.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgconceptos
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        '
        'btnnuevo
        '
        Me.btnnuevo.Location = New System.Drawing.Point(6, 548)
        Me.btnnuevo.Name = "btnnuevo"
        Me.btnnuevo.Size = New System.Drawing.Size(128, 22)
        Me.btnnuevo.TabIndex = 15
        Me.btnnuevo.Text = "Nueva Programación"
        '
        'btnborrar
        '
        Me.btnborrar.Enabled = False
        Me.btnborrar.Location = New System.Drawing.Point(138, 548)
        Me.btnborrar.Name = "btnborrar"
        Me.btnborrar.Size = New System.Drawing.Size(128, 22)
        Me.btnborrar.TabIndex = 16
        Me.btnborrar.Text = "Borrar Programación"
        '
        'btnguardar
        '
        Me.btnguardar.Location = New System.Drawing.Point(270, 548)
        Me.btnguardar.Name = "btnguardar"
        Me.btnguardar.Size = New System.Drawing.Size(128, 22)
        Me.btnguardar.TabIndex = 17
        Me.btnguardar.Text = "Guardar Programación"
        '
        'dgprogramacion
        '
        Me.dgprogramacion.DataMember = "CONTRATOS.CONTRATOSCAPITULOS.CAPITULOSSUBCAPITULOS.SUBCAPITULOSPARTIDASUNIV.PART" & _
            "IDASUNIVCPTOSCONTRATADOS.CPTOSCONTRATADOSVOLUMENESPROG"
        Me.dgprogramacion.DataSource = Me.dsContratos1
        Me.dgprogramacion.Enabled = False
        Me.dgprogramacion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgprogramacion.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgprogramacion.Location = New System.Drawing.Point(584, 232)
        Me.dgprogramacion.Name = "dgprogramacion"
        Me.dgprogramacion.Size = New System.Drawing.Size(306, 288)
        Me.dgprogramacion.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 14)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Conceptos"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(584, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(76, 14)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Programación"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Partida"
        '
        'cmbsubcap
        '
        Me.cmbsubcap.ContextMenu = Me.ctxmnusubcapitulo
        Me.cmbsubcap.DataSource = Me.dsContratos1
        Me.cmbsubcap.DisplayMember = "CONTRATOS.CONTRATOSCAPITULOS.CAPITULOSSUBCAPITULOS.DESCRIPCION"
        Me.cmbsubcap.Enabled = False
        Me.cmbsubcap.Location = New System.Drawing.Point(426, 118)
        Me.cmbsubcap.Name = "cmbsubcap"
        Me.cmbsubcap.Size = New System.Drawing.Size(238, 21)
        Me.cmbsubcap.TabIndex = 2
        Me.cmbsubcap.ValueMember = "CONTRATOS.CONTRATOSCAPITULOS.CAPITULOSSUBCAPITULOS.NIDSUBCAPITULO"
        '
        'cmbpartida
        '
        Me.cmbpartida.ContextMenu = Me.ctxmnupartida
        Me.cmbpartida.DataSource = Me.dsContratos1
        Me.cmbpartida.DisplayMember = "CONTRATOS.CONTRATOSCAPITULOS.CAPITULOSSUBCAPITULOS.SUBCAPITULOSPARTIDASUNIV.DES" & _
            "CRIPCION"
        Me.cmbpartida.Enabled = False
        Me.cmbpartida.Location = New System.Drawing.Point(78, 144)
        Me.cmbpartida.Name = "cmbpartida"
        Me.cmbpartida.Size = New System.Drawing.Size(238, 21)
        Me.cmbpartida.TabIndex = 3
        Me.cmbpartida.ValueMember = "CONTRATOS.CONTRATOSCAPITULOS.CAPITULOSSUBCAPITULOS.SUBCAPITULOSPARTIDASUNIV.NIDP" & _
            "ARTIDA"
        '
        'BtnSalir
        '
        Me.BtnSalir.Location = New System.Drawing.Point(762, 550)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.Size = New System.Drawing.Size(128, 23)
        Me.BtnSalir.TabIndex = 24
        Me.BtnSalir.Text = "&Salir"
        '
        'txttotal
        '
        Me.txttotal.Location = New System.Drawing.Point(474, 208)
        Me.txttotal.Name = "txttotal"
        Me.txttotal.ReadOnly = True
        Me.txttotal.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txttotal.Size = New System.Drawing.Size(104, 20)
        Me.txttotal.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(382, 210)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Total Capturado: "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(384, 524)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Total Partida: "
        '
        'txtpartidatot
        '
        Me.txtpartidatot.Location = New System.Drawing.Point(476, 522)
        Me.txtpartidatot.Name = "txtpartidatot"
        Me.txtpartidatot.ReadOnly = True
        Me.txtpartidatot.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtpartidatot.Size = New System.Drawing.Size(104, 20)
        Me.txtpartidatot.TabIndex = 27
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnAplica)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TxtSemC)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TxtSemf)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TxtSemi)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(586, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(304, 64)
        Me.GroupBox1.TabIndex = 31
        Me.GroupBox1.TabStop = False
        '
        'BtnAplica
        '
        Me.BtnAplica.Location = New System.Drawing.Point(218, 38)
        Me.BtnAplica.Name = "BtnAplica"
        Me.BtnAplica.Size = New System.Drawing.Size(80, 20)
        Me.BtnAplica.TabIndex = 6
        Me.BtnAplica.Text = "Aplicar"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(148, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 12)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Cantidad"
        '
        'TxtSemC
        '
        Me.TxtSemC.Location = New System.Drawing.Point(146, 40)
        Me.TxtSemC.Name = "TxtSemC"
        Me.TxtSemC.Size = New System.Drawing.Size(46, 20)
        Me.TxtSemC.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(76, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 12)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Sem Final."
        '
        'TxtSemf
        '
        Me.TxtSemf.Location = New System.Drawing.Point(74, 40)
        Me.TxtSemf.Name = "TxtSemf"
        Me.TxtSemf.Size = New System.Drawing.Size(46, 20)
        Me.TxtSemf.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(10, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Sem Inic."
        '
        'TxtSemi
        '
        Me.TxtSemi.Location = New System.Drawing.Point(6, 40)
        Me.TxtSemi.Name = "TxtSemi"
        Me.TxtSemi.Size = New System.Drawing.Size(50, 20)
        Me.TxtSemi.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label16.Location = New System.Drawing.Point(714, 526)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 13)
        Me.Label16.TabIndex = 33
        Me.Label16.Text = "TotalProgramado:"
        '
        'TxtTotProg
        '
        Me.TxtTotProg.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TxtTotProg.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTotProg.Location = New System.Drawing.Point(810, 524)
        Me.TxtTotProg.Name = "TxtTotProg"
        Me.TxtTotProg.ReadOnly = True
        Me.TxtTotProg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TxtTotProg.Size = New System.Drawing.Size(80, 20)
        Me.TxtTotProg.TabIndex = 32
        Me.TxtTotProg.Text = "0.00"
        '
        'Programacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(894, 577)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtTotProg)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtpartidatot)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txttotal)
        Me.Controls.Add(Me.cmbpartida)
        Me.Controls.Add(Me.cmbsubcap)
        Me.Controls.Add(Me.dgconceptos)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.dgprogramacion)
        Me.Controls.Add(Me.btnguardar)
        Me.Controls.Add(Me.btnborrar)
        Me.Controls.Add(Me.btnnuevo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbcapitulo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnSalir)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Programacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programacion"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dsContratos1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgconceptos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgprogramacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
