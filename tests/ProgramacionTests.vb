Imports System.IO
Imports GeneraContratos

''' <summary>
''' Tests the capture window's contract header and plan life cycle: Generar creating the contract
''' and unlocking the plan, its input checks, Nueva clearing everything, saving to XML and loading
''' into a fresh window, Salir, and Reprogramacion changing the week count and start date. Dialogs
''' and message boxes are answered in advance with Responder, and each message's text is collected
''' for comparison.
''' </summary>
Public Class ProgramacionTests
    <Fact>
    Public Sub GenerarCreatesTheContractAndUnlocksThePlan()
        Dim f As Programacion = Ventana()
        Generar(f)
        Dim c As contratos.CONTRATOSRow = f.dsContratos1.CONTRATOS(0)
        ' Generar stores the contract number, description, the period "Semanal", the week count 4
        ' and Lunes as start date; the header then locks, the plan controls open, and the
        ' description becomes the title.
        Assert.Equal("OBRA-1|EDIFICIO CENTRAL|Semanal|4|" & Lunes.ToString(), String.Join("|", c.NIDCONTRATO, c.DESCRIPCION, c.PERIODO, c.CANTIDAD, c.FECHA))
        For Each bloqueado As Control In {f.contrato, f.descripcion, f.cantidad, f.DpInicio, f.btngenerar}
            Assert.False(bloqueado.Enabled, bloqueado.Name)
        Next
        For Each abierto As Control In {f.cmbcapitulo, f.cmbsubcap, f.cmbpartida, f.dgconceptos, f.dgprogramacion, f.GroupBox1, f.BtnReprogramar}
            Assert.True(abierto.Enabled, abierto.Name)
        Next
        Assert.True(f.LblTitulo.Visible)
        Assert.Equal("EDIFICIO CENTRAL", f.LblTitulo.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub GenerarRefusesAMissingContractOrWeeks()
        Dim f As Programacion = Ventana()
        Dim mensajes As New List(Of String)
        f.cantidad.Text = "4"
        ' Two refusals in turn, first for a missing contract number and then for an empty week
        ' count; neither creates a row or disables the button.
        Responder(Boton("OK", mensajes))
        f.btngenerar.PerformClick()
        f.contrato.Text = "OBRA-1"
        f.cantidad.Text = ""
        Responder(Boton("OK", mensajes))
        f.btngenerar.PerformClick()
        Assert.Equal({"Ingrese un numero de contrato", "El campo Cantidad esta vacio o contiene un valor invalido"}, mensajes)
        Assert.Equal(0, f.dsContratos1.CONTRATOS.Count)
        Assert.True(f.btngenerar.Enabled)
        ' A key typed into the weeks box: a letter is stopped, a digit passes.
        Dim letra As New KeyPressEventArgs("a"c), cifra As New KeyPressEventArgs("7"c)
        ' OnKeyPress is protected, so reflection feeds keys straight to the weeks box's handlers;
        ' Handled set to true means the key is dropped.
        Dim tecla As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        tecla.Invoke(f.cantidad, New Object() {letra})
        tecla.Invoke(f.cantidad, New Object() {cifra})
        Assert.True(letra.Handled)
        Assert.False(cifra.Handled)
        f.Close()
    End Sub

    <Fact>
    Public Sub NuevaReturnsToAnEmptyPlan()
        Dim f As Programacion = Ventana()
        Generar(f)
        Rama(f, "CIMENTACION", "80", "12.5")
        ' Nueva empties every table of the data set and resets the header: fields empty, weeks
        ' "0", totals $0.00, header open and plan locked.
        f.btnnuevo.PerformClick()
        Pump()
        For Each tabla As DataTable In f.dsContratos1.Tables
            Assert.Equal(0, tabla.Rows.Count)
        Next
        For Each abierto As Control In {f.contrato, f.descripcion, f.cantidad, f.DpInicio, f.btngenerar, f.btncargarcontrato}
            Assert.True(abierto.Enabled, abierto.Name)
        Next
        For Each bloqueado As Control In {f.cmbcapitulo, f.cmbsubcap, f.cmbpartida, f.dgconceptos, f.dgprogramacion, f.GroupBox1, f.BtnReprogramar}
            Assert.False(bloqueado.Enabled, bloqueado.Name)
        Next
        Assert.Equal("||0|$0.00|$0.00|", String.Join("|", f.contrato.Text, f.descripcion.Text, f.cantidad.Text, f.txttotal.Text, f.txtpartidatot.Text, f.cmbcapitulo.Text))
        Assert.False(f.LblTitulo.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub APlanSavedAsXmlLoadsWholeIntoANewWindow()
        Dim p As principal = Nothing
        Dim f As Programacion = Ventana(p)
        Generar(f)
        Rama(f, "CIMENTACION", "80", "12.5")
        Rama(f, "ESTRUCTURA", "40", "10")
        ' Week 2 of the last concept made (ESTRUCTURA, still chosen after its Rama) gets 5, so the
        ' reload can show a non-zero week.
        f.dgprogramacion.Item(1, 3) = "5"
        Dim ruta As String = Path.Combine(Path.GetTempPath(), "OBRA-1.xml")
        File.Delete(ruta)
        Responder(Archivo(ruta))
        f.btnguardar.PerformClick()
        Assert.Contains("EDIFICIO CENTRAL", File.ReadAllText(ruta))
        ' The second window comes from the same principal, which makes it MdiChildren(1).
        p.mnuCaptura_conceptos.PerformClick()
        Dim g As Programacion = CType(p.MdiChildren(1), Programacion)
        Responder(Archivo(ruta))
        g.btncargarcontrato.PerformClick()
        Pump()
        ' Identical GetXml output means every table and row came back; the header, start date and
        ' first chapter's branch are then shown as saved.
        Assert.Equal(f.dsContratos1.GetXml(), g.dsContratos1.GetXml())
        Assert.Equal("OBRA-1|EDIFICIO CENTRAL|4|EDIFICIO CENTRAL", String.Join("|", g.contrato.Text, g.descripcion.Text, g.cantidad.Text, g.LblTitulo.Text))
        Assert.Equal(Lunes, g.DpInicio.Value.Date)
        Assert.Equal("CIMENTACION|SUB CIMENTACION|PARTIDA CIMENTACION", String.Join("|", g.cmbcapitulo.Text, g.cmbsubcap.Text, g.cmbpartida.Text))
        Assert.Equal("CONCEPTO CIMENTACION", Columna(g.dgconceptos, 0))
        ' On chapter 2 the saved 5 shows in week 2, and txttotal covers the whole contract: 80 ×
        ' 12.5 + 40 × 10 = 1000 + 400 = $1,400.00.
        g.cmbcapitulo.SelectedIndex = 1
        Pump()
        Assert.Equal("0,5,0,0", Columna(g.dgprogramacion, 3))
        Assert.Equal("$1,400.00", g.txttotal.Text)
        Assert.True(g.cmbcapitulo.Enabled And g.GroupBox1.Enabled And g.BtnReprogramar.Enabled And Not g.btngenerar.Enabled)
        p.Close()
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAContractShowsItsErrorAndLeavesTheWindowUsable()
        Dim f As Programacion = Ventana()
        Dim ruta As String = Path.Combine(Path.GetTempPath(), "no-contrato.xml")
        File.WriteAllText(ruta, "no es un contrato")
        Dim mensajes As New List(Of String)
        Responder(Archivo(ruta), Boton("OK", mensajes))
        ' A failed load shows one non-empty message and leaves the window able to run Generar.
        f.btncargarcontrato.PerformClick()
        Assert.Single(mensajes)
        Assert.NotEqual("", mensajes(0))
        Generar(f)
        Assert.Equal(1, f.dsContratos1.CONTRATOS.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub SalirClosesTheCaptureWindowOnly()
        Dim p As principal = Nothing
        Dim f As Programacion = Ventana(p)
        ' BtnSalir disposes only the capture window; principal stays visible with no children.
        f.BtnSalir.PerformClick()
        Pump()
        Assert.True(f.IsDisposed)
        Assert.Empty(p.MdiChildren)
        Assert.True(p.Visible)
        p.Close()
    End Sub

    <Fact>
    Public Sub ReprogramacionReDatesEveryConceptAndAddsTheNewWeeks()
        Dim f As Programacion = Ventana()
        Generar(f)
        Rama(f, "CIMENTACION", "80", "12.5")
        NuevoConcepto(f, "RELLENO", "40", "10")
        ' The first click only switches the button to "Aplicar" and unlocks the weeks and start
        ' date; the second click applies.
        f.BtnReprogramar.PerformClick()
        Assert.Equal("Aplicar", f.BtnReprogramar.Text)
        Assert.True(f.cantidad.Enabled And f.DpInicio.Enabled)
        ' Six weeks from Lunes + 14 days renumber every concept's weeks 1 to 6, seven days each
        ' from 01-19 to 03-01, all at 0, and the contract row takes the new count and date.
        f.cantidad.Text = "6"
        f.DpInicio.Value = Lunes.AddDays(14)
        Dim mensajes As New List(Of String)
        Responder(Boton("OK", mensajes))
        f.BtnReprogramar.PerformClick()
        Assert.Equal("La Reprogramacion a finalizado correctamente", mensajes(0))
        For Each concepto As Decimal In {1D, 2D}
            Dim semanas As New List(Of String)
            For Each s As contratos.VOLUMENESPROGRow In f.dsContratos1.VOLUMENESPROG.Select("CPTO_NIDCONCEPTO = " & concepto, "NIDSEMANA")
                semanas.Add(s.NIDSEMANA & ":" & s.F_INICIO.ToString("MM-dd") & "/" & s.F_FIN.ToString("MM-dd") & "=" & s.ACTUALPROGRAMADO)
            Next
            Assert.Equal("1:01-19/01-25=0,2:01-26/02-01=0,3:02-02/02-08=0,4:02-09/02-15=0,5:02-16/02-22=0,6:02-23/03-01=0", String.Join(",", semanas))
        Next
        Assert.Equal(6D, f.dsContratos1.CONTRATOS(0).CANTIDAD)
        Assert.Equal(Lunes.AddDays(14), f.dsContratos1.CONTRATOS(0).FECHA.Date)
        Assert.Equal("Reprogramacion", f.BtnReprogramar.Text)
        Assert.False(f.cantidad.Enabled Or f.DpInicio.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReprogramacionRefusesFewerWeeksAndStartsOver()
        Dim f As Programacion = Ventana()
        Generar(f)
        Rama(f, "CIMENTACION", "80", "12.5")
        f.BtnReprogramar.PerformClick()
        ' Three is fewer than the four weeks already planned, so the change is refused: the box
        ' returns to 4, the week rows stay at 4, and the button reverts with the fields locked,
        ' ready to start over.
        f.cantidad.Text = "3"
        Dim mensajes As New List(Of String)
        Responder(Boton("OK", mensajes))
        f.BtnReprogramar.PerformClick()
        Assert.Equal("El numero no puede ser menor al anterior", mensajes(0))
        Assert.Equal("4|Reprogramacion|4", String.Join("|", f.cantidad.Text, f.BtnReprogramar.Text, f.dsContratos1.VOLUMENESPROG.Count))
        Assert.False(f.cantidad.Enabled)
        f.BtnReprogramar.PerformClick()
        Assert.Equal("Aplicar", f.BtnReprogramar.Text)
        f.Close()
    End Sub
End Class
