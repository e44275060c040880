Partial Class Subcapitulos
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SubCapitulo As System.Windows.Forms.Label
    Friend WithEvents descripcion As System.Windows.Forms.TextBox
    Friend WithEvents btnaceptar As System.Windows.Forms.Button
    Friend WithEvents btncancelar As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Subcapitulos))
        Me.SubCapitulo = New System.Windows.Forms.Label
        Me.descripcion = New System.Windows.Forms.TextBox
        Me.btnaceptar = New System.Windows.Forms.Button
        Me.btncancelar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'SubCapitulo
        '
        Me.SubCapitulo.Location = New System.Drawing.Point(10, 6)
        Me.SubCapitulo.Name = "SubCapitulo"
        Me.SubCapitulo.Size = New System.Drawing.Size(100, 16)
        Me.SubCapitulo.TabIndex = 0
        Me.SubCapitulo.Text = "SubCapitulo"
        '
        'descripcion
        '
        Me.descripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.descripcion.Location = New System.Drawing.Point(8, 26)
        Me.descripcion.MaxLength = 512
        Me.descripcion.Name = "descripcion"
        Me.descripcion.Size = New System.Drawing.Size(272, 20)
        Me.descripcion.TabIndex = 1
        '
        'btnaceptar
        '
        Me.btnaceptar.Location = New System.Drawing.Point(60, 54)
        Me.btnaceptar.Name = "btnaceptar"
        Me.btnaceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnaceptar.TabIndex = 2
        Me.btnaceptar.Text = "Aceptar"
        '
        'btncancelar
        '
        Me.btncancelar.Location = New System.Drawing.Point(140, 54)
        Me.btncancelar.Name = "btncancelar"
        Me.btncancelar.Size = New System.Drawing.Size(75, 23)
        Me.btncancelar.TabIndex = 3
        Me.btncancelar.Text = "Cancelar"
        '
        'Subcapitulos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 83)
        Me.Controls.Add(Me.btncancelar)
        Me.Controls.Add(Me.btnaceptar)
        Me.Controls.Add(Me.descripcion)
        Me.Controls.Add(Me.SubCapitulo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Subcapitulos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Subcapitulos"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
