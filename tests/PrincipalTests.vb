Imports System.IO
Imports System.Reflection
Imports GeneraContratos

''' <summary>
''' Tests the main MDI window: how the program starts on it, how Captura de conceptos opens capture
''' windows, the text-file export from a saved contract XML, and Salir. Each modal dialog is
''' answered ahead of its click with Responder, and exported files go to the temp folder.
''' </summary>
Public Class PrincipalTests
    <Fact>
    Public Sub TheProgramStartsOnTheMainWindowWithItsMenus()
        Dim aplicacion As New GeneraContratos.My.MyApplication
        ' OnCreateMainForm is invoked as the application framework does at start-up; MainForm must
        ' then be the same principal instance that My.Forms returns.
        aplicacion.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(aplicacion, Nothing)
        Dim p As principal = GeneraContratos.My.MyProject.Forms.principal
        Assert.Same(p, aplicacion.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(aplicacion))
        Assert.Equal("Sistema de Captura de Programación de Conceptos", p.Text)
        Assert.Equal({"Movientos", "API", "Salir"}, From m As MenuItem In p.Menu.MenuItems Select m.Text)
        Assert.True(p.IsMdiContainer)
        Assert.NotNull(p.Icon)
        p.Dispose()
    End Sub

    <Fact>
    Public Sub CapturaDeConceptosOpensAnotherCaptureWindowEachTime()
        Dim p As New principal
        p.Show()
        p.mnuCaptura_conceptos.PerformClick()
        ' Two clicks give two separate children, each a visible Programacion.
        p.mnuCaptura_conceptos.PerformClick()
        Pump()
        Assert.Equal(2, p.MdiChildren.Length)
        Assert.All(p.MdiChildren, Sub(f) Assert.True(TypeOf f Is Programacion AndAlso f.Visible))
        ' The last one closed, the first one goes on working with its own plan.
        Dim primera As Programacion = CType(p.MdiChildren(0), Programacion)
        CType(p.MdiChildren(1), Programacion).BtnSalir.PerformClick()
        primera.Activate()
        Pump()
        Generar(primera)
        NuevoCapitulo(primera, "CIMENTACION")
        Assert.Equal("CIMENTACION", primera.cmbcapitulo.Text)
        p.Close()
    End Sub

    <Fact>
    Public Sub GenerarArchivoDeTextoWritesOneLinePerConceptBesideTheXml()
        Dim p As principal = Nothing
        Dim f As Programacion = Ventana(p)
        Generar(f)
        ' The export is checked against CIMENTACION's 100 × 1 concept with week 1 = 10 and week 3
        ' = 5, a zero-price concept, and ESTRUCTURA's 30 × 2.5 concept.
        Rama(f, "CIMENTACION", "100", "1")
        f.dgprogramacion.Item(0, 3) = "10"
        f.dgprogramacion.Item(2, 3) = "5"
        NuevoConcepto(f, "SIN PRECIO", "40", "0")
        Rama(f, "ESTRUCTURA", "30", "2.5")
        Dim ruta As String = Path.Combine(Path.GetTempPath(), "OBRA-TXT.xml")
        File.Delete(ruta)
        Responder(Archivo(ruta))
        ' Saving first writes the XML; each export then reads the file picked in its dialog and
        ' writes a .txt of the same name beside it.
        f.btnguardar.PerformClick()
        Dim mensajes As New List(Of String)
        ' Twice in one session: the second export writes the same lines.
        For vez As Integer = 1 To 2
            Responder(Archivo(ruta), Boton("OK", mensajes))
            p.mnuGeneraTxt.PerformClick()
        Next
        Assert.Equal({"Proceso de Creación de Archivo de Texto Terminado", "Proceso de Creación de Archivo de Texto Terminado"}, mensajes)
        Dim t As Char = Chr(9)
        ' Each line is tab-separated: chapter, subchapter and partida ids and names, concept,
        ' unit, volume, price to two decimals, amount (100.00, 75.00), four weeks, and their sum
        ' 10 + 5 = 15; zeros are written as empty fields.
        Assert.Equal({
            String.Join(t, "1", "CIMENTACION", "1", "SUB CIMENTACION", "1", "PARTIDA CIMENTACION", "CONCEPTO CIMENTACION", "M3", "100", "1.00", "100.00", "10", "", "5", "", "15"),
            String.Join(t, "1", "CIMENTACION", "1", "SUB CIMENTACION", "1", "PARTIDA CIMENTACION", "SIN PRECIO", "M3", "40", "0.00", "", "", "", "", "", ""),
            String.Join(t, "2", "ESTRUCTURA", "2", "SUB ESTRUCTURA", "2", "PARTIDA ESTRUCTURA", "CONCEPTO ESTRUCTURA", "M3", "30", "2.50", "75.00", "", "", "", "", "")},
            File.ReadAllLines(Path.ChangeExtension(ruta, "txt")))
        p.Close()
    End Sub

    <Fact>
    Public Sub GenerarArchivoDeTextoShowsTheErrorOfAFileThatIsNotAContract()
        Dim p As New principal
        p.Show()
        Dim ruta As String = Path.Combine(Path.GetTempPath(), "no-contrato.xml")
        File.WriteAllText(ruta, "no es un contrato")
        Dim mensajes As New List(Of String)
        ' An XML file that is not a contract still gets exactly one answered message box, and it
        ' is not the success text.
        Responder(Archivo(ruta), Boton("OK", mensajes))
        p.mnuGeneraTxt.PerformClick()
        Assert.Single(mensajes)
        Assert.NotEqual("Proceso de Creación de Archivo de Texto Terminado", mensajes(0))
        p.Close()
    End Sub

    <Fact>
    Public Sub SalirEndsTheProgram()
        Dim p As New principal
        p.Show()
        p.mnuCaptura_conceptos.PerformClick()
        Dim f As Form = p.MdiChildren(0)
        p.mnusalir.PerformClick()
        Pump()
        ' Either disposal or hiding counts as ended, for the main window and its capture child
        ' alike.
        Assert.True(p.IsDisposed Or Not p.Visible)
        Assert.True(f.IsDisposed Or Not f.Visible)
    End Sub
End Class
