Partial Class principal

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuMovimientos As System.Windows.Forms.MenuItem
    Friend WithEvents mnuApi As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGeneraTxt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuenviarinternet As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCaptura_conceptos As System.Windows.Forms.MenuItem
    Friend WithEvents mnusalir As System.Windows.Forms.MenuItem
    Friend WithEvents DSArchivo As contratos
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(principal))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuMovimientos = New System.Windows.Forms.MenuItem
        Me.mnuCaptura_conceptos = New System.Windows.Forms.MenuItem
        Me.mnuApi = New System.Windows.Forms.MenuItem
        Me.mnuGeneraTxt = New System.Windows.Forms.MenuItem
        Me.mnuenviarinternet = New System.Windows.Forms.MenuItem
        Me.mnusalir = New System.Windows.Forms.MenuItem
        Me.DSArchivo = New GeneraContratos.contratos
        CType(Me.DSArchivo, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMovimientos, Me.mnuApi, Me.mnusalir})
        '
        'mnuMovimientos
        '
        Me.mnuMovimientos.Index = 0
        Me.mnuMovimientos.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCaptura_conceptos})
        Me.mnuMovimientos.Text = "Movientos"
        '
        'mnuCaptura_conceptos
        '
        Me.mnuCaptura_conceptos.Index = 0
        Me.mnuCaptura_conceptos.Text = "Captura de Conceptos"
        '
        'mnuApi
        '
        Me.mnuApi.Index = 1
        Me.mnuApi.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGeneraTxt, Me.mnuenviarinternet})
        Me.mnuApi.Text = "API"
        '
        'mnuGeneraTxt
        '
        Me.mnuGeneraTxt.Index = 0
        Me.mnuGeneraTxt.Text = "Generar Archivo de Texto"
        '
        'mnuenviarinternet
        '
        Me.mnuenviarinternet.Enabled = False
        Me.mnuenviarinternet.Index = 1
        Me.mnuenviarinternet.Text = "Enviar por Internet"
        '
        'mnusalir
        '
        Me.mnusalir.Index = 2
        Me.mnusalir.Text = "Salir"
        '
        'DSArchivo
        '
        Me.DSArchivo.DataSetName = "contratos"
        Me.DSArchivo.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'principal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(938, 627)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Captura de Programación de Conceptos"
        CType(Me.DSArchivo, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
