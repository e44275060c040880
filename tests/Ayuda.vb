Imports System.Reflection
Imports GeneraContratos

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own windows as a user does: menus, buttons, and the modal windows they
''' open (answered from a timer while they wait).
''' </summary>
Friend Module Ayuda
    Public ReadOnly Lunes As New Date(2026, 1, 5)

    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>Opens a context menu over a control as a right-click does, and returns its items.</summary>
    Public Function Menu(ByVal ctx As ContextMenu, ByVal control As Control) As Menu.MenuItemCollection
        ' Mono's ContextMenu.Show sets the source control, raises Popup, then blocks in its own
        ' loop; the first two steps are taken here.
        GetType(ContextMenu).GetField("src_control", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(ctx, control)
        GetType(ContextMenu).GetMethod("OnPopup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctx, New Object() {EventArgs.Empty})
        Return ctx.MenuItems
    End Function

    ''' <summary>Answers the next modal windows, one action each, in order.</summary>
    Public Sub Responder(ByVal ParamArray acciones() As Action(Of Form))
        Responder(New Queue(Of Action(Of Form))(acciones), New List(Of Form))
    End Sub

    Private Sub Responder(ByVal pendientes As Queue(Of Action(Of Form)), ByVal hechas As List(Of Form))
        Dim reloj As New Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible AndAlso Not hechas.Contains(f) Then
                                           reloj.Stop()
                                           hechas.Add(f)
                                           Dim accion As Action(Of Form) = pendientes.Dequeue()
                                           ' A window that this answer opens waits on a timer of its own.
                                           If pendientes.Count > 0 Then Responder(pendientes, hechas)
                                           accion(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        reloj.Start()
    End Sub

    ''' <summary>Presses a message box's button, and keeps the box's text in mensajes.</summary>
    Public Function Boton(ByVal texto As String, ByVal mensajes As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   mensajes.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                   For Each c As Control In f.Controls
                       If c.Text = texto Then
                           CType(c, Button).PerformClick()
                           Exit For
                       End If
                   Next
               End Sub
    End Function

    ''' <summary>Types a path into a file dialog and accepts it.</summary>
    Public Function Archivo(ByVal ruta As String) As Action(Of Form)
        Return Sub(f)
                   For Each c As Control In f.Controls
                       If c.GetType() Is GetType(ComboBox) AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = ruta
                   Next
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>The main window, and a capture window opened from its menu.</summary>
    Public Function Ventana(ByRef principal As principal) As Programacion
        principal = New principal
        principal.Show()
        principal.mnuCaptura_conceptos.PerformClick()
        Pump()
        Return CType(principal.MdiChildren(principal.MdiChildren.Length - 1), Programacion)
    End Function

    Public Function Ventana() As Programacion
        Dim p As principal = Nothing
        Return Ventana(p)
    End Function

    Public Sub Generar(ByVal f As Programacion, Optional ByVal semanas As String = "4")
        f.contrato.Text = "OBRA-1"
        f.descripcion.Text = "EDIFICIO CENTRAL"
        f.cantidad.Text = semanas
        f.DpInicio.Value = Lunes
        f.btngenerar.PerformClick()
        Pump()
    End Sub

    ''' <summary>Nuevo / Editar / Borrar on a selector's or the grid's menu, with a dialog's answer.</summary>
    Public Sub Elegir(ByVal ctx As ContextMenu, ByVal control As Control, ByVal item As Integer, ByVal ParamArray acciones() As Action(Of Form))
        Responder(acciones)
        Menu(ctx, control)(item).PerformClick()
        Pump()
    End Sub

    Public Function Texto(ByVal valor As String) As Action(Of Form)
        Return Sub(f)
                   Dim caja As Control = f.Controls("descripcion")
                   If caja Is Nothing Then caja = f.Controls("partida")
                   caja.Text = valor
                   CType(f.Controls("btnaceptar"), Button)?.PerformClick()
                   CType(f.Controls("Button1"), Button)?.PerformClick()
               End Sub
    End Function

    ''' <summary>Keeps the text the dialog opens with, then answers as Texto(valor).</summary>
    Public Function Texto(ByVal valor As String, ByVal mostrados As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   mostrados.Add(f.Controls("descripcion").Text)
                   Texto(valor)(f)
               End Sub
    End Function

    Public Function Concepto(ByVal descripcion As String, ByVal unidad As String, ByVal volumen As String, ByVal pu As String) As Action(Of Form)
        Return Sub(f)
                   Dim d As Conceptos = CType(f, Conceptos)
                   d.descripcion.Text = descripcion
                   d.unidad.Text = unidad
                   d.volumen.Text = volumen
                   d.pu.Text = pu
                   d.btnaceptar.PerformClick()
               End Sub
    End Function

    Public Sub NuevoCapitulo(ByVal f As Programacion, ByVal nombre As String)
        Elegir(f.ctxmnucapitulos, f.cmbcapitulo, 0, Texto(nombre))
    End Sub

    Public Sub NuevoSubcapitulo(ByVal f As Programacion, ByVal nombre As String)
        Elegir(f.ctxmnusubcapitulo, f.cmbsubcap, 0, Texto(nombre))
    End Sub

    Public Sub NuevaPartida(ByVal f As Programacion, ByVal nombre As String)
        Elegir(f.ctxmnupartida, f.cmbpartida, 0, Texto(nombre))
    End Sub

    Public Sub NuevoConcepto(ByVal f As Programacion, ByVal nombre As String, ByVal volumen As String, ByVal pu As String)
        Elegir(f.ctxmnuconceptos, f.dgconceptos, 0, Concepto(nombre, "M3", volumen, pu))
    End Sub

    ''' <summary>A chapter with one subchapter, partida and concept, all chosen.</summary>
    Public Sub Rama(ByVal f As Programacion, ByVal nombre As String, ByVal volumen As String, ByVal pu As String)
        NuevoCapitulo(f, nombre)
        f.cmbcapitulo.SelectedIndex = f.cmbcapitulo.Items.Count - 1
        Pump()
        NuevoSubcapitulo(f, "SUB " & nombre)
        NuevaPartida(f, "PARTIDA " & nombre)
        NuevoConcepto(f, "CONCEPTO " & nombre, volumen, pu)
    End Sub

    ''' <summary>The rows a view shows, one column joined by commas.</summary>
    Public Function Columna(ByVal rejilla As DataGrid, ByVal numero As Integer) As String
        Dim valores As New List(Of String)
        Dim lista As IList = CType(rejilla.DataSource, IList)
        For i As Integer = 0 To lista.Count - 1
            valores.Add(CStr(rejilla.Item(i, numero)))
        Next
        Return String.Join(",", valores)
    End Function
End Module
