Imports GeneraContratos

''' <summary>
''' Exercises the capture window's plan editing through the helpers in Ayuda: chapters, subchapters,
''' partidas and concepts are added, renamed and removed by clicking context-menu items whose
''' dialogs are answered from a timer. Results are read back from the window's selectors, grids and
''' totals as well as from the tables of dsContratos1. Each test opens its own window, runs Generar
''' with four weeks starting on Lunes, and closes the window at the end, while Partida builds the
''' common start of one chosen chapter, subchapter and partida. Money checks rest on a concept's
''' amount being its volume times its unit price.
''' </summary>
Public Class PlanTests
    ''' <summary>
    ''' Joins one column of every row, in the order tabla.Select() returns them, with commas, so a
    ''' whole table is compared as one string; an empty table gives "".
    ''' </summary>
    Private Function Filas(ByVal tabla As DataTable, ByVal columna As String) As String
        Dim valores As New List(Of String)
        For Each fila As DataRow In tabla.Select()
            valores.Add(CStr(fila(columna)))
        Next
        Return String.Join(",", valores)
    End Function

    ''' <summary>A new plan with one chapter, subchapter and partida, all chosen.</summary>
    Private Function Partida() As Programacion
        ' Concepts added to the returned window land under EXCAVACIONES, because the three items
        ' made here are the chosen ones.
        Dim f As Programacion = Ventana()
        Generar(f)
        NuevoCapitulo(f, "CIMENTACION")
        NuevoSubcapitulo(f, "ZAPATAS")
        NuevaPartida(f, "EXCAVACIONES")
        Return f
    End Function

    <Fact>
    Public Sub ChoosingASecondChapterNarrowsEveryLevel()
        Dim f As Programacion = Ventana()
        Generar(f)
        ' The two branches get ids 1 and 2 in order, with concept amounts 80 × 12.5 = 1000 and 40
        ' × 10 = 400.
        Rama(f, "CIMENTACION", "80", "12.5")
        Rama(f, "ESTRUCTURA", "40", "10")
        ' Choosing the second chapter must carry every lower level along: subchapter, partida and
        ' concept grid all switch to chapter 2's rows, while the week grid keeps its four weeks.
        ' The chapter and subchapter selectors hold Decimal ids, but the partida selector holds a
        ' string.
        f.cmbcapitulo.SelectedIndex = 1
        Pump()
        Assert.Equal(2D, f.cmbcapitulo.SelectedValue)
        Assert.Equal("SUB ESTRUCTURA", f.cmbsubcap.Text)
        Assert.Equal(2D, f.cmbsubcap.SelectedValue)
        Assert.Equal("PARTIDA ESTRUCTURA", f.cmbpartida.Text)
        Assert.Equal("2", f.cmbpartida.SelectedValue)
        Assert.Equal("CONCEPTO ESTRUCTURA", Columna(f.dgconceptos, 0))
        Assert.Equal("1,2,3,4", Columna(f.dgprogramacion, 0))
        ' A chapter with nothing under it totals $0.00 for the partida; back on the first chapter,
        ' its 80 × 12.5 concept shows $1,000.00 again.
        NuevoCapitulo(f, "ACABADOS")
        f.cmbcapitulo.SelectedIndex = 2
        Pump()
        Assert.Equal("$0.00", f.txtpartidatot.Text)
        f.cmbcapitulo.SelectedIndex = 0
        Pump()
        Assert.Equal("SUB CIMENTACION", f.cmbsubcap.Text)
        Assert.Equal("CONCEPTO CIMENTACION", Columna(f.dgconceptos, 0))
        Assert.Equal("$1,000.00", f.txtpartidatot.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ASelectionSurvivesADialogsAdd()
        Dim f As Programacion = Ventana()
        Generar(f)
        NuevoCapitulo(f, "CIMENTACION")
        NuevoCapitulo(f, "ESTRUCTURA")
        f.cmbcapitulo.SelectedIndex = 1
        Pump()
        ' Adding ACABADOS through its dialog must not move the choice off ESTRUCTURA (id 2), so
        ' the next subchapter is stored under chapter 2.
        NuevoCapitulo(f, "ACABADOS")
        Assert.Equal(2D, f.cmbcapitulo.SelectedValue)
        Assert.Equal("ESTRUCTURA", f.cmbcapitulo.Text)
        NuevoSubcapitulo(f, "MUROS")
        Assert.Equal("2", Filas(f.dsContratos1.SUBCAPITULOS, "CAPI_NIDCAPITULO"))
        f.Close()
    End Sub

    <Fact>
    Public Sub ChaptersAreAddedRenamedAndRemoved()
        Dim f As Programacion = Ventana()
        Generar(f)
        NuevoCapitulo(f, "CIMENTACION")
        NuevoCapitulo(f, "ESTRUCTURA")
        ' An empty name adds no chapter, so only ids 1 and 2 exist afterwards.
        NuevoCapitulo(f, "")
        Assert.Equal("1,2", Filas(f.dsContratos1.CAPITULOS, "NIDCAPITULO"))
        f.cmbcapitulo.SelectedIndex = 1
        Pump()
        ' A click in the box places the caret: nothing is highlighted.
        f.cmbcapitulo.Select(0, 0)
        Dim mostrados As New List(Of String)
        ' Menu item 1 edits the chosen chapter: its dialog opens showing the current name, and the
        ' rename keeps the row's id and the selector's choice.
        Elegir(f.ctxmnucapitulos, f.cmbcapitulo, 1, Texto("ACERO", mostrados))
        Assert.Equal({"ESTRUCTURA"}, mostrados)
        Assert.Equal("CIMENTACION,ACERO", Filas(f.dsContratos1.CAPITULOS, "DESCRIPCION"))
        Assert.Equal("ACERO", f.cmbcapitulo.Text)
        ' VIGAS is made under ACERO so that deleting ACERO can be seen to take its subchapter with
        ' it.
        NuevoSubcapitulo(f, "VIGAS")
        Dim mensajes As New List(Of String)
        f.cmbcapitulo.Select(0, 0)
        ' Item 2 deletes after a confirmation box: Cancel keeps both chapters, OK removes the
        ' chosen one and its subchapters. mensajes(0) holds the box from the cancelled attempt,
        ' which names the chapter.
        Elegir(f.ctxmnucapitulos, f.cmbcapitulo, 2, Boton("Cancel", mensajes))
        Assert.Equal("1,2", Filas(f.dsContratos1.CAPITULOS, "NIDCAPITULO"))
        Elegir(f.ctxmnucapitulos, f.cmbcapitulo, 2, Boton("OK", mensajes))
        Assert.Equal("El siguiente Capitulo se Borrara: " & vbCr & "   ACERO", mensajes(0))
        Assert.Equal("CIMENTACION", Filas(f.dsContratos1.CAPITULOS, "DESCRIPCION"))
        Assert.Equal("", Filas(f.dsContratos1.SUBCAPITULOS, "DESCRIPCION"))
        ' After the delete the selector falls back to CIMENTACION, and a new subchapter goes under
        ' it and becomes the choice.
        Assert.Equal("CIMENTACION", f.cmbcapitulo.Text)
        NuevoSubcapitulo(f, "ZAPATAS")
        Assert.Equal("ZAPATAS", f.cmbsubcap.Text)
        f.Close()
    End Sub
    <Fact>
    Public Sub SubchaptersAreAddedRenamedAndRemovedUnderTheChosenChapter()
        Dim f As Programacion = Ventana()
        Generar(f)
        NuevoCapitulo(f, "CIMENTACION")
        NuevoCapitulo(f, "ESTRUCTURA")
        f.cmbcapitulo.SelectedIndex = 1
        Pump()
        NuevoSubcapitulo(f, "ZAPATAS")
        NuevoSubcapitulo(f, "MUROS")
        NuevoSubcapitulo(f, "")
        ' The empty name adds nothing, and both stored subchapters point to chapter 2, the chapter
        ' chosen when they were made.
        Assert.Equal("1,2", Filas(f.dsContratos1.SUBCAPITULOS, "NIDSUBCAPITULO"))
        Assert.Equal("2,2", Filas(f.dsContratos1.SUBCAPITULOS, "CAPI_NIDCAPITULO"))
        f.cmbsubcap.SelectedIndex = 1
        Pump()
        f.cmbsubcap.Select(0, 0)
        Dim mostrados As New List(Of String)
        ' Editing the second subchapter opens with MUROS and renames it in place, keeping it
        ' chosen.
        Elegir(f.ctxmnusubcapitulo, f.cmbsubcap, 1, Texto("TRABES", mostrados))
        Assert.Equal({"MUROS"}, mostrados)
        Assert.Equal("ZAPATAS,TRABES", Filas(f.dsContratos1.SUBCAPITULOS, "DESCRIPCION"))
        Assert.Equal("TRABES", f.cmbsubcap.Text)
        ' ACERO is made under TRABES so the delete below is seen to remove the subchapter's
        ' partidas too.
        NuevaPartida(f, "ACERO")
        Elegir(f.ctxmnusubcapitulo, f.cmbsubcap, 2, Boton("OK", New List(Of String)))
        Assert.Equal("ZAPATAS", Filas(f.dsContratos1.SUBCAPITULOS, "DESCRIPCION"))
        Assert.Equal("", Filas(f.dsContratos1.PARTIDASUNIV, "DESCRIPCION"))
        Assert.Equal("ZAPATAS", f.cmbsubcap.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub PartidasAreAddedCopiedRenamedAndRemoved()
        Dim f As Programacion = Ventana()
        Generar(f)
        NuevoCapitulo(f, "CIMENTACION")
        NuevoSubcapitulo(f, "ZAPATAS")
        Dim mensajes As New List(Of String)
        ' With no partida yet there is nothing in the grid to copy.
        Elegir(f.ctxmnupartida, f.cmbpartida, 0, Texto(""), Boton("Yes", mensajes))
        Assert.Equal(0, f.dsContratos1.PARTIDASUNIV.Count)
        NuevaPartida(f, "ACERO")
        NuevaPartida(f, "CONCRETO")
        Assert.Equal("1,2", Filas(f.dsContratos1.PARTIDASUNIV, "NIDPARTIDA"))
        Assert.Equal("1,1", Filas(f.dsContratos1.PARTIDASUNIV, "SUB_NIDSUBCAPITULO"))
        ' copiar picks the grid's second row (CONCRETO) in the partidas dialog and accepts it, so
        ' the question that follows decides whether that row is copied.
        Dim copiar As Action(Of Form) = Sub(d)
                                            CType(d, partidas).dgpartidas.CurrentRowIndex = 1
                                            CType(d, partidas).Button1.PerformClick()
                                        End Sub
        ' No copies nothing; Yes adds CONCRETO again as a new partida with the next id, 3, while
        ' the selector stays on ACERO.
        Elegir(f.ctxmnupartida, f.cmbpartida, 0, copiar, Boton("No", mensajes))
        Assert.Equal("ACERO,CONCRETO", Filas(f.dsContratos1.PARTIDASUNIV, "DESCRIPCION"))
        Elegir(f.ctxmnupartida, f.cmbpartida, 0, copiar, Boton("Yes", mensajes))
        Assert.Equal("¿Desea Asignar una Partida Existente de la Cuadricula?", mensajes(0))
        Assert.Equal("ACERO,CONCRETO,CONCRETO", Filas(f.dsContratos1.PARTIDASUNIV, "DESCRIPCION"))
        Assert.Equal("1,2,3", Filas(f.dsContratos1.PARTIDASUNIV, "NIDPARTIDA"))
        Assert.Equal("ACERO", f.cmbpartida.Text)
        ' Edit renames the chosen ACERO in place; the delete then removes id 1 and moves the
        ' selector to CONCRETO.
        Elegir(f.ctxmnupartida, f.cmbpartida, 1, Texto("VARILLA"))
        Assert.Equal("VARILLA,CONCRETO,CONCRETO", Filas(f.dsContratos1.PARTIDASUNIV, "DESCRIPCION"))
        Elegir(f.ctxmnupartida, f.cmbpartida, 2, Boton("OK", mensajes))
        Assert.Equal("2,3", Filas(f.dsContratos1.PARTIDASUNIV, "NIDPARTIDA"))
        Assert.Equal("CONCRETO", f.cmbpartida.Text)
        f.Close()
    End Sub

    ''' <summary>A concept dialog that refuses its entry: its message is kept, then it is cancelled.</summary>
    Private Function Rechazo(ByVal descripcion As String, ByVal volumen As String, ByVal pu As String) As Action(Of Form)
        ' Clicking accept in Concepto raises a refusal box, which the Boton passed after this
        ' action in the same Elegir answers; only once that box closes does btncancelar run, so
        ' the dialog ends without adding a row.
        Return Sub(d)
                   Concepto(descripcion, "M3", volumen, pu)(d)
                   CType(d, Conceptos).btncancelar.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub ConceptsAreAddedEditedAndRemovedWithTheirWeeks()
        Dim f As Programacion = Partida()
        ' A line break in the description, an empty unit and 80 × 12.5 are stored as "EXCAVACION
        ' A MANO", "-" and CANTIDAD 1000.00. The new concept also gets one VOLUMENESPROG row for
        ' each of the four weeks, each at 0.
        Elegir(f.ctxmnuconceptos, f.dgconceptos, 0, Concepto("EXCAVACION" & vbCrLf & "A MANO", "", "80", "12.5"))
        Dim c As contratos.CPTOSCONTRATADOSRow = f.dsContratos1.CPTOSCONTRATADOS(0)
        Assert.Equal("EXCAVACION  A MANO|-|80|12.5|1000.00", String.Join("|", c.DESCRIPCION, c.UNIDAD, c.VOLUMEN, c.PUNITARIO, c.CANTIDAD))
        Assert.Equal("1,2,3,4", Columna(f.dgprogramacion, 0))
        Assert.Equal("0,0,0,0", Filas(f.dsContratos1.VOLUMENESPROG, "ACTUALPROGRAMADO"))
        Assert.Equal("$1,000.00", f.txttotal.Text)
        Assert.Equal("$1,000.00", f.txtpartidatot.Text)
        Dim mensajes As New List(Of String)
        ' An empty description and a non-numeric volume are refused with separate messages, and
        ' the single concept stays unchanged.
        Elegir(f.ctxmnuconceptos, f.dgconceptos, 0, Rechazo("", "1", "1"), Boton("OK", mensajes))
        Elegir(f.ctxmnuconceptos, f.dgconceptos, 0, Rechazo("RELLENO", "mucho", "1"), Boton("OK", mensajes))
        Assert.Equal({"Ingrese una Descripción para el concepto", "Los campos de Volumen y Precio Unitario deben contener datos numericos"}, mensajes)
        Assert.Equal(1, f.dsContratos1.CPTOSCONTRATADOS.Count)
        f.dgconceptos.CurrentRowIndex = 0
        ' Editing row 0 updates the same row object c: 100 × 12.5 gives CANTIDAD 1250.00, and the
        ' window total follows.
        Elegir(f.ctxmnuconceptos, f.dgconceptos, 1, Concepto("EXCAVACION", "M3", "100", "12.5"))
        Assert.Equal("EXCAVACION|M3|100|1250.00", String.Join("|", c.DESCRIPCION, c.UNIDAD, c.VOLUMEN, c.CANTIDAD))
        Assert.Equal("$1,250.00", f.txttotal.Text)
        ' Deleting the concept removes its week rows too, so both tables end empty.
        Elegir(f.ctxmnuconceptos, f.dgconceptos, 2, Boton("OK", mensajes))
        Assert.Equal(0, f.dsContratos1.CPTOSCONTRATADOS.Count)
        Assert.Equal(0, f.dsContratos1.VOLUMENESPROG.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub EveryConceptsWeeksAreConsecutiveSevenDayBlocks()
        Dim f As Programacion = Partida()
        NuevoConcepto(f, "EXCAVACION", "80", "12.5")
        NuevoConcepto(f, "RELLENO", "40", "10")
        ' Each concept has its own four weeks: week 1 runs from Lunes (01-05) to six days later
        ' (01-11), and each following week starts the day after the previous one ends, through
        ' 01-26/02-01.
        For Each concepto As Decimal In {1D, 2D}
            Dim semanas As New List(Of String)
            For Each s As contratos.VOLUMENESPROGRow In f.dsContratos1.VOLUMENESPROG.Select("CPTO_NIDCONCEPTO = " & concepto, "NIDSEMANA")
                semanas.Add(s.F_INICIO.ToString("MM-dd") & "/" & s.F_FIN.ToString("MM-dd"))
            Next
            Assert.Equal("01-05/01-11,01-12/01-18,01-19/01-25,01-26/02-01", String.Join(",", semanas))
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub AplicarSpreadsTheQuantityAndTotalProgramadoComparesIt()
        Dim f As Programacion = Partida()
        NuevoConcepto(f, "A", "100", "1")
        NuevoConcepto(f, "B", "40", "1")
        f.dgconceptos.CurrentRowIndex = 0
        Pump()
        ' Empty week fields, as after Generar: their error is shown and nothing changes.
        Dim mensajes As New List(Of String)
        ' With the week fields still empty, BtnAplica shows exactly one message and leaves the
        ' grid's column 3 at zero for every week.
        Responder(Boton("OK", mensajes))
        f.BtnAplica.PerformClick()
        Assert.Single(mensajes)
        Assert.Equal("0,0,0,0", Columna(f.dgprogramacion, 3))
        ' Weeks 1 to 4 share 100 evenly: 100 / 4 = 25 each.
        f.TxtSemi.Text = "1" : f.TxtSemf.Text = "4" : f.TxtSemC.Text = "100"
        f.BtnAplica.PerformClick()
        ' Moving the current cell makes TxtTotProg recompute; 100.00 equals concept A's volume, so
        ' the text is black.
        f.dgprogramacion.CurrentCell = New DataGridCell(1, 3)
        Assert.Equal("25.0000,25.0000,25.0000,25.0000", Columna(f.dgprogramacion, 3))
        Assert.Equal("100.00", f.TxtTotProg.Text)
        Assert.Equal(Color.Black, f.TxtTotProg.ForeColor)
        ' Overwriting week 1 with 10 gives 10 + 25 + 25 + 25 = 85, short of 100, so the text turns
        ' red.
        f.dgprogramacion.Item(0, 3) = "10"
        f.dgprogramacion.CurrentCell = New DataGridCell(2, 3)
        Assert.Equal("85.00", f.TxtTotProg.Text)
        Assert.Equal(Color.Red, f.TxtTotProg.ForeColor)
        ' Choosing concept B shows its own weeks, all still zero.
        f.dgconceptos.CurrentRowIndex = 1
        Pump()
        Assert.Equal("0,0,0,0", Columna(f.dgprogramacion, 3))
        ' Weeks 2 to 3 get 40 / 2 = 20 each and weeks 1 and 4 stay 0; 40 matches B's volume, so
        ' the total is black, and both money totals are 100 × 1 + 40 × 1 = $140.00.
        f.TxtSemi.Text = "2" : f.TxtSemf.Text = "3" : f.TxtSemC.Text = "40"
        f.BtnAplica.PerformClick()
        f.dgprogramacion.CurrentCell = New DataGridCell(0, 3)
        Assert.Equal("0,20.0000,20.0000,0", Columna(f.dgprogramacion, 3))
        Assert.Equal(Color.Black, f.TxtTotProg.ForeColor)
        Assert.Equal("$140.00", f.txttotal.Text)
        Assert.Equal("$140.00", f.txtpartidatot.Text)
        f.Close()
    End Sub
End Class
