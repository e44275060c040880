Imports GeneraContratos

Public Class PlanTests
    <Fact>
    Public Sub ChoosingASecondChapterNarrowsEveryLevel()
        Dim f As Programacion = Ventana()
        Generar(f)
        Rama(f, "CIMENTACION", "80", "12.5")
        Rama(f, "ESTRUCTURA", "40", "10")
        f.cmbcapitulo.SelectedIndex = 1
        Pump()
        Assert.Equal(2D, f.cmbcapitulo.SelectedValue)
        Assert.Equal("SUB ESTRUCTURA", f.cmbsubcap.Text)
        Assert.Equal(2D, f.cmbsubcap.SelectedValue)
        Assert.Equal("PARTIDA ESTRUCTURA", f.cmbpartida.Text)
        Assert.Equal("2", f.cmbpartida.SelectedValue)
        Assert.Equal("CONCEPTO ESTRUCTURA", Columna(f.dgconceptos, 0))
        Assert.Equal("1,2,3,4", Columna(f.dgprogramacion, 0))
        f.cmbcapitulo.SelectedIndex = 0
        Pump()
        Assert.Equal("SUB CIMENTACION", f.cmbsubcap.Text)
        Assert.Equal("CONCEPTO CIMENTACION", Columna(f.dgconceptos, 0))
        Assert.Equal("$1,000.00", f.txtpartidatot.Text)
        f.Close()
    End Sub
End Class
