Partial Class Conceptos
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents descripcion As System.Windows.Forms.TextBox
    Friend WithEvents txt As System.Windows.Forms.Label
    Friend WithEvents unidad As System.Windows.Forms.TextBox
    Friend WithEvents extraordinario As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnaceptar As System.Windows.Forms.Button
    Friend WithEvents btncancelar As System.Windows.Forms.Button
    Friend WithEvents volumen As System.Windows.Forms.TextBox
    Friend WithEvents pu As System.Windows.Forms.TextBox
    Friend WithEvents cantidad As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Conceptos))
        Me.descripcion = New System.Windows.Forms.TextBox
        Me.txt = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.unidad = New System.Windows.Forms.TextBox
        Me.extraordinario = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.volumen = New System.Windows.Forms.TextBox
        Me.pu = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cantidad = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnaceptar = New System.Windows.Forms.Button
        Me.btncancelar = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'descripcion
        '
        Me.descripcion.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.descripcion.Location = New System.Drawing.Point(94, 24)
        Me.descripcion.Multiline = True
        Me.descripcion.Name = "descripcion"
        Me.descripcion.Size = New System.Drawing.Size(312, 138)
        Me.descripcion.TabIndex = 1
        Me.descripcion.Text = ""
        '
        'txt
        '
        Me.txt.Location = New System.Drawing.Point(12, 24)
        Me.txt.Name = "txt"
        Me.txt.Size = New System.Drawing.Size(70, 16)
        Me.txt.TabIndex = 1
        Me.txt.Text = "Descripción:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Unidad"
        '
        'unidad
        '
        Me.unidad.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.unidad.Location = New System.Drawing.Point(92, 170)
        Me.unidad.Name = "unidad"
        Me.unidad.Size = New System.Drawing.Size(48, 20)
        Me.unidad.TabIndex = 2
        Me.unidad.Text = ""
        '
        'extraordinario
        '
        Me.extraordinario.Location = New System.Drawing.Point(304, 240)
        Me.extraordinario.Name = "extraordinario"
        Me.extraordinario.TabIndex = 5
        Me.extraordinario.Text = "Extraordinario"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 194)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Cantidad"
        '
        'volumen
        '
        Me.volumen.Location = New System.Drawing.Point(92, 194)
        Me.volumen.Name = "volumen"
        Me.volumen.TabIndex = 3
        Me.volumen.Text = ""
        '
        'pu
        '
        Me.pu.Location = New System.Drawing.Point(92, 218)
        Me.pu.Name = "pu"
        Me.pu.TabIndex = 4
        Me.pu.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 218)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "P.Unitario"
        '
        'cantidad
        '
        Me.cantidad.BackColor = System.Drawing.Color.AntiqueWhite
        Me.cantidad.Location = New System.Drawing.Point(92, 244)
        Me.cantidad.Name = "cantidad"
        Me.cantidad.ReadOnly = True
        Me.cantidad.TabIndex = 5
        Me.cantidad.Text = "0"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 244)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Importe"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txt)
        Me.GroupBox1.Controls.Add(Me.cantidad)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.volumen)
        Me.GroupBox1.Controls.Add(Me.unidad)
        Me.GroupBox1.Controls.Add(Me.pu)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.extraordinario)
        Me.GroupBox1.Controls.Add(Me.descripcion)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(414, 268)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Conceptos"
        '
        'btnaceptar
        '
        Me.btnaceptar.Location = New System.Drawing.Point(140, 280)
        Me.btnaceptar.Name = "btnaceptar"
        Me.btnaceptar.TabIndex = 6
        Me.btnaceptar.Text = "Aceptar"
        '
        'btncancelar
        '
        Me.btncancelar.Location = New System.Drawing.Point(232, 280)
        Me.btncancelar.Name = "btncancelar"
        Me.btncancelar.TabIndex = 6
        Me.btncancelar.Text = "Cancelar"
        '
        'Conceptos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(432, 306)
        Me.Controls.Add(Me.btncancelar)
        Me.Controls.Add(Me.btnaceptar)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Conceptos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Conceptos"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
