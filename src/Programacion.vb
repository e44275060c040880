' Captures a contract's weekly schedule: chapter, subchapter and partida selectors narrow the
' contracted concepts grid, and the current concept narrows the weekly volumes grid, all over
' views of one typed dataset. Generating or loading a contract disables btngenerar and unlocks the
' selectors and grids. New and load reset the screen, and save and load round-trip the dataset as
' XML. Context menus on each selector and the concepts grid open dialog forms held in module
' variables, and each Camb flag is true only while its edit dialog is modal. Reprogramming takes
' two clicks, tracked in ParamReprog: the first unlocks the week count and start date, the second
' re-dates existing weeks and appends new ones for each concept.
#Region " Option Directives "
Option Explicit On
#End Region

#Region " Imports  "
Imports System.Xml
Imports System.Data.OleDb
Imports System.Data.SqlClient
#End Region

Public Class Programacion

    ''' <summary>
    ''' Each Camb flag is set True by its Editar method just before ShowDialog and set back to False
    ''' after it returns, so it is true only during an edit dialog. Load also clears all four.
    ''' </summary>
    Public CambCap As Boolean
    Public CambSubCap As Boolean
    Public CambParti As Boolean
    Public CambConcept As Boolean

    ''' <summary>
    ''' Order matters here. The views must exist and the grids be bound before Filtrar is hooked up.
    ''' VPart is assigned last, and Filtrar exits while VPart is Nothing, so the selection events
    ''' raised while the combo lists are filled are ignored.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ' Other forms reach this one through Fprog, and the selectors fire before Load.
        Fprog = Me
        ' Mono binds no relation path, so the grids and selectors show plain views of their
        ' tables, each filtered by Filtrar on the keys chosen above it.
        ' The window's first BindingContext binds every control: dgprogramacion is out of the
        ' window then, because its designer path fails over an empty contract table.
        VCpto = New DataView(dsContratos1.CPTOSCONTRATADOS)
        VProg = New DataView(dsContratos1.VOLUMENESPROG)
        Controls.Remove(dgprogramacion)
        dgconceptos.SetDataBinding(VCpto, "")
        dgprogramacion.SetDataBinding(VProg, "")
        Controls.Add(dgprogramacion)
        ' Each Enlazar call returns a view already wired to Filtrar, so adding, removing or
        ' editing rows in any of these tables re-runs the whole cascade.
        VCap = Enlazar(cmbcapitulo, dsContratos1.CAPITULOS, "NIDCAPITULO")
        VSub = Enlazar(cmbsubcap, dsContratos1.SUBCAPITULOS, "NIDSUBCAPITULO")
        VPart = Enlazar(cmbpartida, dsContratos1.PARTIDASUNIV, "NIDPARTIDA")
        ' VCpto is not built through Enlazar, so its hook is added here. VProg gets none because
        ' nothing is filtered below it.
        AddHandler VCpto.ListChanged, AddressOf Filtrar
        ' One explicit pass gives every selector a row and every view its filter before the form
        ' is shown.
        Filtrar(Me, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' VSub, VPart, VCpto and VProg carry the RowFilter that Filtrar sets, while VCap stays
    ''' unfiltered and always lists every chapter.
    ''' </summary>
    Private VCap, VSub, VPart, VCpto, VProg As DataView
    ''' <summary>
    ''' Reentrancy guard. Inside Filtrar, changing a RowFilter or a selector's selection raises
    ''' ListChanged or SelectedIndexChanged, and both are routed back to Filtrar.
    ''' </summary>
    Private Filtrando As Boolean

    ''' <summary>
    ''' DataSource is cleared first and set last, so the list is rebuilt with DESCRIPCION as the
    ''' shown text and the key column as SelectedValue.
    ''' </summary>
    Private Function Enlazar(ByVal cmb As ComboBox, ByVal tabla As DataTable, ByVal llave As String) As DataView
        Dim vista As New DataView(tabla)
        cmb.DataSource = Nothing
        cmb.DisplayMember = "DESCRIPCION"
        cmb.ValueMember = llave
        cmb.DataSource = vista
        AddHandler vista.ListChanged, AddressOf Filtrar
        Return vista
    End Function

    ''' <summary>
    ''' Narrows each level to the row chosen above it: chapter, subchapter, partida, then the
    ''' concept current in dgconceptos. A selector keeps its chosen row (its Tag) across list
    ''' resets, and falls back to its first row.
    ''' </summary>
    Private Sub Filtrar(ByVal sender As Object, ByVal e As EventArgs) Handles cmbcapitulo.SelectedIndexChanged, cmbsubcap.SelectedIndexChanged, cmbpartida.SelectedIndexChanged, dgconceptos.CurrentCellChanged
        ' Filtrar is also reached from ListChanged on every hooked view, including the RowFilter
        ' changes made below. The Filtrando flag turns those nested calls into no-ops, and the
        ' VPart check covers events raised while the constructor is still binding.
        If Filtrando Or VPart Is Nothing Then Exit Sub
        Filtrando = True
        Try
            ' Levels are handled top-down. Each Seguir runs only after the view above it has been
            ' re-filtered, so a selector picks its row from the list that is already narrowed.
            Seguir(cmbcapitulo)
            ' Val turns the chosen key into a number for the filter text. For example, chapter key
            ' 12 gives CAPI_NIDCAPITULO = 12.
            Filtro(VSub, "CAPI_NIDCAPITULO = " & Val(cmbcapitulo.SelectedValue))
            Seguir(cmbsubcap)
            ' A subchapter is identified by chapter and subchapter together, so both go into the
            ' filter. For example, chapter 2 and subchapter 5 give SUB_NIDCAPITULO = 2 AND
            ' SUB_NIDSUBCAPITULO = 5.
            Filtro(VPart, "SUB_NIDCAPITULO = " & Val(cmbcapitulo.SelectedValue) & " AND SUB_NIDSUBCAPITULO = " & Val(cmbsubcap.SelectedValue))
            Seguir(cmbpartida)
            ' Mono raises no SelectedIndexChanged when the list empties: the total follows here.
            If cmbpartida.SelectedIndex < 0 Then cmbpartida_SelectedIndexChanged(cmbpartida, e)
            ' Partida keys are compared as text, so the value is quoted and any single quote
            ' inside it is doubled for RowFilter syntax. For example, A'1 becomes 'A''1'.
            Dim partida As String = "'" & Replace(CStr(cmbpartida.SelectedValue), "'", "''") & "'"
            Filtro(VCpto, "PART_NIDPARTIDA = " & partida)
            ' The grid is bound to VCpto with sorting off, so its current row index addresses the
            ' same row in the view. An index outside the view, such as -1 on an empty grid, leaves
            ' concepto at 0.
            Dim fila As Integer = dgconceptos.CurrentRowIndex
            Dim concepto As Object = 0
            If fila >= 0 And fila < VCpto.Count Then concepto = VCpto(fila)("NIDCONCEPTO")
            ' concepto is concatenated without quotes, so NIDCONCEPTO is matched as a number while
            ' the partida is matched as text.
            Filtro(VProg, "CPTO_NIDPARTIDA = " & partida & " AND CPTO_NIDCONCEPTO = " & concepto)
        Finally
            ' Cleared in Finally so that one failed pass doesn't leave every later selection
            ' change ignored.
            Filtrando = False
        End Try
    End Sub

    ''' <summary>
    ''' Restores a selector after its list was re-filtered. When nothing is selected but items
    ''' exist, it tries the key remembered in Tag, and if that row is now filtered out it takes the
    ''' first row. For example, with Tag 7 and rows 3, 7 and 9 it reselects 7; with only rows 3 and
    ''' 9 it takes 3.
    ''' </summary>
    Private Sub Seguir(ByVal cmb As ComboBox)
        If cmb.SelectedIndex < 0 And cmb.Items.Count > 0 Then
            If Not cmb.Tag Is Nothing Then cmb.SelectedValue = cmb.Tag
            If cmb.SelectedIndex < 0 Then cmb.SelectedIndex = 0
        End If
        ' The edit text follows the chosen row, also when it was renamed or none is left.
        Dim texto As String = ""
        If cmb.SelectedIndex >= 0 Then texto = cmb.GetItemText(cmb.SelectedItem)
        If cmb.Text <> texto Then cmb.Text = texto
        ' Tag is written last, so it holds the key that finally ended up selected and is ready for
        ' the next re-filter.
        cmb.Tag = cmb.SelectedValue
    End Sub

    ''' <summary>
    ''' Assigns only on a real change, because every RowFilter assignment rebuilds the view and
    ''' raises ListChanged, which leads back into Filtrar.
    ''' </summary>
    Private Sub Filtro(ByVal vista As DataView, ByVal condicion As String)
        If vista.RowFilter <> condicion Then vista.RowFilter = condicion
    End Sub

    ''' <summary>
    ''' Runs every time the form loads. It attaches both column styles and sets ParamReprog back to
    ''' 0, so BtnReprogramar starts at its first step.
    ''' </summary>
    Private Sub Programacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Fprog = Me
        CambCap = False
        CambSubCap = False
        CambParti = False
        CambConcept = False
        Call Estilo_Grid_Conceptos()
        Call Estilo_Grid_Programacion()
        ParamReprog = 0
    End Sub

    Private Sub Programacion_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' With several capture windows open, the dialogs work on the one in use.
        Fprog = Me
    End Sub

    ''' <summary>
    ''' The style applies to the grid only while its MappingName matches the bound list. Sorting is
    ''' off and the grid is read-only so that grid row positions stay in VCpto's order, which
    ''' Filtrar and the concept menu rely on when they read rows by index.
    ''' </summary>
    Private Sub Estilo_Grid_Conceptos()
        Dim Columnas As New DataGridTextBoxColumn
        Dim Formato As New DataGridTableStyle

        With Formato
            .MappingName = "CPTOSCONTRATADOS"
            .HeaderBackColor = Color.FromArgb(235, 208, 165)
            .SelectionBackColor = Color.Orange
            .AllowSorting = False
            .ReadOnly = True
        End With

        ''''''DESCRIPCION
        With Columnas
            ' Column 0, DESCRIPCION, is the column that BorrarConcepto reads both to show the
            ' concept and to find its row.
            .Width = 200
            .MappingName = "DESCRIPCION"
            .HeaderText = "CONCEPTO"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''UNIDAD
        Columnas = New DataGridTextBoxColumn
        With Columnas
            .Width = 80
            .MappingName = "UNIDAD"
            .HeaderText = "Unidad"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''CANTIDAD
        Columnas = New DataGridTextBoxColumn
        With Columnas
            .Width = 80
            .MappingName = "VOLUMEN"
            .HeaderText = "Cantidad"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''PUNITARIO
        Columnas = New DataGridTextBoxColumn
        With Columnas
            .Width = 80
            .MappingName = "PUNITARIO"
            .HeaderText = "P.Unitario"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''CTXT_IMPORTE
        Columnas = New DataGridTextBoxColumn
        ' Importe shows the CANTIDAD column, while the Cantidad header above shows VOLUMEN.
        With Columnas
            .Width = 80
            .MappingName = "CANTIDAD"
            .HeaderText = "Importe"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''KEY
        Columnas = New DataGridTextBoxColumn
        ' Column 5, NIDCONCEPTO, is only 1 pixel wide. dgprogramacion_CurrentCellChanged reads the
        ' concept key from it by index, and reads the contracted quantity from column 2.
        With Columnas
            .Width = 1
            .MappingName = "NIDCONCEPTO"
            .HeaderText = "a"
        End With
        Formato.GridColumnStyles.Add(Columnas)

        dgconceptos.TableStyles.Add(Formato)

    End Sub

    ''' <summary>
    ''' The table style is editable, but week, start and end are read-only, so only column 3,
    ''' ACTUALPROGRAMADO, takes input. BtnAplica_Click writes its split volumes into that column by
    ''' index.
    ''' </summary>
    Private Sub Estilo_Grid_Programacion()
        Dim Columnas As New DataGridTextBoxColumn
        Dim Formato As New DataGridTableStyle

        With Formato
            .MappingName = "VOLUMENESPROG"
            .HeaderBackColor = Color.FromArgb(235, 208, 165)
            .SelectionBackColor = Color.Orange
            .AllowSorting = False
            .ReadOnly = False
        End With

        ''''''sem
        With Columnas
            .Width = 30
            .ReadOnly = True
            .MappingName = "NIDSEMANA"
            .HeaderText = "Semana"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''Inicio
        Columnas = New DataGridTextBoxColumn
        With Columnas
            .Width = 70
            .ReadOnly = True
            .MappingName = "F_INICIO"
            .HeaderText = "Inicio"
            .Format = "dd/MM/yyyy"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''FIN
        Columnas = New DataGridTextBoxColumn
        With Columnas
            .Width = 70
            .ReadOnly = True
            .MappingName = "F_FIN"
            .HeaderText = "Fin"
            .Format = "dd/MM/yyyy"
        End With
        Formato.GridColumnStyles.Add(Columnas)
        ''''''PROG
        Columnas = New DataGridTextBoxColumn
        With Columnas
            .Width = 70
            .MappingName = "ACTUALPROGRAMADO"
            .HeaderText = "Programado"
        End With
        Formato.GridColumnStyles.Add(Columnas)

        dgprogramacion.TableStyles.Add(Formato)

    End Sub

    ''''METODOS DE CAPITULOS
    Private Sub NuevoCapitulo(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Dialogs open only once a contract has been generated or loaded, which is when btngenerar
        ' is disabled. A new dialog is made only while Fcapitulos is Nothing, so a request while
        ' it is assigned does nothing.
        Try
            If btngenerar.Enabled = False Then

                If Fcapitulos Is Nothing Then
                    Fcapitulos = New CAPITULOS
                    Fcapitulos.ShowDialog(Me)
                End If

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub EditarCapitulo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Requires a numeric chapter key.
            If IsNumeric(cmbcapitulo.SelectedValue) = True Then
                If btngenerar.Enabled = False Then
                    If Fcapitulos Is Nothing Then
                        Fcapitulos = New CAPITULOS
                        CambCap = True
                        Fcapitulos.ShowDialog(Me)
                    End If

                End If
                ' This reset also runs when no dialog was opened, so the flag is never left set.
                CambCap = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BorrarCapitulo(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mensaje As Integer
        Dim A, Posi As Integer
        Try
            ' RemoveAt needs the row's index in the table itself, so the table is scanned for the
            ' chapter key. When several rows match, the last one wins.
            If IsNumeric(cmbcapitulo.SelectedValue) = True Then
                mensaje = MsgBox("El siguiente Capitulo se Borrara: " & Chr(13) & "   " & cmbcapitulo.Text, _
               MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Eliminacion de Capitulos")

                If mensaje = MsgBoxResult.Ok Then
                    For A = 0 To dsContratos1.Tables("CAPITULOS").Rows.Count - 1
                        If dsContratos1.Tables("CAPITULOS").Rows(A).Item("NIDCAPITULO") = cmbcapitulo.SelectedValue Then
                            Posi = A
                        End If
                    Next
                    ' Removing the row raises ListChanged on VCap, which re-runs Filtrar, so the
                    ' selectors move to a remaining chapter.
                    dsContratos1.Tables("CAPITULOS").Rows.RemoveAt(Posi)
                    ' The rows under it are only marked deleted until the change is committed.
                    dsContratos1.AcceptChanges()

                Else
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub CtxCapitulo_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctxmnucapitulos.Popup
        Dim Mnu_Nuevo_Item As New MenuItem("&Nuevo Capitulo", AddressOf NuevoCapitulo)
        Dim Mnu_Editar_Item As New MenuItem("&Editar Capitulo", AddressOf EditarCapitulo)
        Dim Mnu_Borrar_Item As New MenuItem("&Borrar Capitulo", AddressOf BorrarCapitulo)
        Try
            ctxmnucapitulos.MenuItems.Clear()
            ' Items are rebuilt on every popup and added only when the menu opened over
            ' cmbcapitulo. Opened over any other control, the menu is empty.
            If ctxmnucapitulos.SourceControl Is cmbcapitulo Then
                ctxmnucapitulos.MenuItems.Add(Mnu_Nuevo_Item)
                ctxmnucapitulos.MenuItems.Add(Mnu_Editar_Item)
                ctxmnucapitulos.MenuItems.Add(Mnu_Borrar_Item)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    'Metodos de Subcapiutlos
    Private Sub NuevoSubCapitulo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Uses the same gate as NuevoCapitulo, with the dialog held in Module1.FSubcap.
            If btngenerar.Enabled = False Then

                If Module1.FSubcap Is Nothing Then
                    Module1.FSubcap = New Subcapitulos
                    Module1.FSubcap.ShowDialog(Me)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EditarSubCapitulo(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Same pattern as EditarCapitulo: CambSubCap is raised only around the modal dialog
            ' and cleared afterwards.
            If IsNumeric(cmbsubcap.SelectedValue) = True Then
                If btngenerar.Enabled = False Then
                    If Module1.FSubcap Is Nothing Then
                        Module1.FSubcap = New Subcapitulos
                        CambSubCap = True
                        Module1.FSubcap.ShowDialog(Me)
                    End If

                End If
                CambSubCap = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BorrarSubCapitulo(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mensaje As Integer
        Dim A, Posi As Integer
        Try
            If IsNumeric(cmbsubcap.SelectedValue) = True Then
                mensaje = MsgBox("El siguiente SubCapitulo se Borrara: " & Chr(13) & "   " & cmbsubcap.Text, _
                 MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Eliminacion de SubCapitulo")

                If mensaje = MsgBoxResult.Ok Then
                    ' The scan matches on NIDSUBCAPITULO alone, across all chapters, and the last
                    ' matching row in the table is the one removed.
                    For A = 0 To dsContratos1.Tables("SUBCAPITULOS").Rows.Count - 1
                        If dsContratos1.Tables("SUBCAPITULOS").Rows(A).Item("NIDSUBCAPITULO") = cmbsubcap.SelectedValue Then
                            Posi = A
                        End If
                    Next
                    dsContratos1.Tables("SUBCAPITULOS").Rows.RemoveAt(Posi)
                    ' The rows under it are only marked deleted until the change is committed.
                    dsContratos1.AcceptChanges()
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ctxmnusubcapitulo_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctxmnusubcapitulo.Popup
        Dim Mnu_Nuevo_Item As New MenuItem("&Nuevo SubCapitulo", AddressOf NuevoSubCapitulo)
        Dim Mnu_Editar_Item As New MenuItem("&Editar SubCapitulo", AddressOf EditarSubCapitulo)
        Dim Mnu_Borrar_Item As New MenuItem("&Borrar SubCapitulo", AddressOf BorrarSubCapitulo)
        Try
            ctxmnusubcapitulo.MenuItems.Clear()
            ' Shows the three items only when the menu opened over cmbsubcap.
            If ctxmnusubcapitulo.SourceControl Is cmbsubcap Then
                ctxmnusubcapitulo.MenuItems.Add(Mnu_Nuevo_Item)
                ctxmnusubcapitulo.MenuItems.Add(Mnu_Editar_Item)
                ctxmnusubcapitulo.MenuItems.Add(Mnu_Borrar_Item)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    '''''''METODOS DE CONCEPTOS

    Private Sub NuevoConcepto(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If btngenerar.Enabled = False Then

                If Fconcep Is Nothing Then
                    Fconcep = New Conceptos
                    Fconcep.ShowDialog(Me)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EditarConcepto(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Works through Fprog rather than Me, so it acts on the capture window that was last
            ' constructed, loaded or activated. A current row index of -1 means the concepts grid
            ' has no current row.
            If Fprog.dgconceptos.CurrentRowIndex >= 0 Then
                If btngenerar.Enabled = False Then
                    If Fconcep Is Nothing Then
                        Fconcep = New Conceptos
                        CambConcept = True
                        Fconcep.ShowDialog(Me)
                    End If

                End If
                CambConcept = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

    Private Sub BorrarConcepto(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mensaje As Integer
        Dim A, Posi As Integer
        Try
            If Fprog.dgconceptos.CurrentRowIndex >= 0 Then
                ' The concept's description is read from column 0 of the current grid row and
                ' shown in the confirmation.
                mensaje = MsgBox("El siguiente Concepto se Borrara: " & Chr(13) & "   " & Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 0), _
                    MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Eliminacion de Concepto")
                ' Cancel leaves the data unchanged.
                If mensaje = MsgBoxResult.Ok Then
                    ' A row matches when its partida key equals the selected partida and its
                    ' description equals the grid text. When two concepts in one partida share a
                    ' description, the last one in the table is removed.
                    For A = 0 To Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count - 1
                        If Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("PART_NIDPARTIDA") = Fprog.cmbpartida.SelectedValue Then
                            If Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("DESCRIPCION") = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 0) Then
                                Posi = A
                            End If

                        End If
                    Next
                    dsContratos1.Tables("CPTOSCONTRATADOS").Rows.RemoveAt(Posi)
                    ' The rows under it are only marked deleted until the change is committed.
                    dsContratos1.AcceptChanges()

                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ctxmnuconceptos_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctxmnuconceptos.Popup
        Dim Mnu_Nuevo_Item As New MenuItem("&Nuevo Concepto", AddressOf NuevoConcepto)
        Dim Mnu_Editar_Item As New MenuItem("&Editar Concepto", AddressOf EditarConcepto)
        Dim Mnu_Borrar_Item As New MenuItem("&Borrar Concepto", AddressOf BorrarConcepto)
        Try
            ctxmnuconceptos.MenuItems.Clear()
            ' The concept items appear only when the menu opened over dgconceptos.
            If ctxmnuconceptos.SourceControl Is dgconceptos Then
                ctxmnuconceptos.MenuItems.Add(Mnu_Nuevo_Item)
                ctxmnuconceptos.MenuItems.Add(Mnu_Editar_Item)
                ctxmnuconceptos.MenuItems.Add(Mnu_Borrar_Item)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''''''''''''''''''''''''''''''MENU DE PROGRAMACION
    Private Sub GuardarProgramacion(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ctxmnuprogramacion_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctxmnuprogramacion.Popup
        Dim Mnu_Guardar_Programacion As New MenuItem("&Guardar Programacion", AddressOf GuardarProgramacion)
        Try
            ctxmnuprogramacion.MenuItems.Clear()
            ' The save item is added only when the menu's source control is cmbsubcap.
            If ctxmnuprogramacion.SourceControl Is cmbsubcap Then
                ctxmnuprogramacion.MenuItems.Add(Mnu_Guardar_Programacion)

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''''BotonGenerar Programacion
    Private Sub btngenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngenerar.Click
        ' Needs a contract number and a numeric quantity. It adds one CONTRATOS row with the fixed
        ' period text Semanal and the chosen start date, then accepts it so the row is not left
        ' pending.
        If contrato.TextLength > 0 Then
            If cantidad.TextLength > 0 And IsNumeric(cantidad.Text) = True Then
                dsContratos1.CONTRATOS.AddCONTRATOSRow(contrato.Text, descripcion.Text, "Semanal", CType(cantidad.Text, Decimal), DpInicio.Value)
                dsContratos1.CONTRATOS.AcceptChanges()
                DpInicio.Enabled = False
                ' Disabling btngenerar is what unlocks the dialog menus, since every Nuevo and
                ' Editar method tests btngenerar.Enabled = False.
                btngenerar.Enabled = False
                TxtSemC.Text = ""
                TxtSemf.Text = ""
                TxtSemi.Text = ""
                cmbcapitulo.Enabled = True
                cmbsubcap.Enabled = True
                cmbpartida.Enabled = True

                dgconceptos.Enabled = True
                dgprogramacion.Enabled = True
                LblTitulo.Text = descripcion.Text
                LblTitulo.Visible = True
                contrato.Enabled = False
                GroupBox1.Enabled = True
                BtnReprogramar.Enabled = True
                cantidad.Enabled = False
                descripcion.Enabled = False
                ' CalculoTot is shown with a currency mask. For example, 1234.5 shows as
                ' $1,234.50.
                txtpartidatot.Text = Format(CalculoTot, "$#,###,###,##0.00")
                txttotal.Text = Format(CalculoTot, "$#,###,###,##0.00")

            Else
                MsgBox("El campo Cantidad esta vacio o contiene un valor invalido", MsgBoxStyle.Exclamation)
            End If

        Else
            MsgBox("Ingrese un numero de contrato", MsgBoxStyle.Exclamation)

        End If
    End Sub


    'Metodos de Partidias
    Private Sub NuevoPartida(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Same gate as the other Nuevo methods, with the dialog held in Fpartida.
            If btngenerar.Enabled = False Then

                If Fpartida Is Nothing Then
                    Fpartida = New partidas
                    Fpartida.ShowDialog(Me)
                End If

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EditarPartida(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Filtrar quotes partida keys as text, but this edit path, like BorrarPartida, acts
            ' only when the selected key reads as a number.
            If IsNumeric(cmbpartida.SelectedValue) = True Then
                If btngenerar.Enabled = False Then
                    If Fpartida Is Nothing Then
                        Fpartida = New partidas
                        CambParti = True
                        Fpartida.ShowDialog(Me)
                    End If

                End If
                CambParti = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BorrarPartida(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mensaje As Integer
        Dim A, Posi As Integer
        Try
            If IsNumeric(cmbpartida.SelectedValue) = True Then
                mensaje = MsgBox("La siguiente Partida se Borrara: " & Chr(13) & "   " & cmbpartida.Text, _
                  MsgBoxStyle.OkCancel + MsgBoxStyle.Information, "Eliminacion de Partida")

                If mensaje = MsgBoxResult.Ok Then
                    ' The table index is found by scanning for the partida key, and the last
                    ' matching row wins. Removing it re-runs Filtrar through VPart's ListChanged.
                    For A = 0 To dsContratos1.Tables("PARTIDASUNIV").Rows.Count - 1
                        If dsContratos1.Tables("PARTIDASUNIV").Rows(A).Item("NIDPARTIDA") = cmbpartida.SelectedValue Then
                            Posi = A
                        End If
                    Next
                    dsContratos1.Tables("PARTIDASUNIV").Rows.RemoveAt(Posi)
                    ' The rows under it are only marked deleted until the change is committed.
                    dsContratos1.AcceptChanges()

                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ctxmnupartida_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctxmnupartida.Popup
        Dim Mnu_Nuevo_Item As New MenuItem("&Nueva Partida", AddressOf NuevoPartida)
        Dim Mnu_Editar_Item As New MenuItem("&Editar Partida", AddressOf EditarPartida)
        Dim Mnu_Borrar_Item As New MenuItem("&Borrar Partida", AddressOf BorrarPartida)
        Try
            ctxmnupartida.MenuItems.Clear()
            ' The partida items are added only when the menu opened over cmbpartida.
            If ctxmnupartida.SourceControl Is cmbpartida Then
                ctxmnupartida.MenuItems.Add(Mnu_Nuevo_Item)
                ctxmnupartida.MenuItems.Add(Mnu_Editar_Item)
                ctxmnupartida.MenuItems.Add(Mnu_Borrar_Item)

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    '''Boton Guardar
    Private Sub btnguardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnguardar.Click

        Dim FGuardar As New SaveFileDialog
        With FGuardar

            .Filter = "Archivos Xml (*.xml)|*.xml|All Files (*.*)|*.*"
            .Title = "Guardar Documento"
            .InitialDirectory = Application.StartupPath
            ' The contract number is offered as the file name.
            .FileName = contrato.Text
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Pending changes are committed so every row is written as its current value.
                dsContratos1.AcceptChanges()
                If dsContratos1 Is Nothing Then
                    MessageBox.Show("No existen datos que guardar")
                    Exit Sub
                End If
                'Tienes que pasarle al objeto de FileStream la ruta, las propiedades de lectura, etc.
                Dim FicheroXML As String = .FileName
                'Se crean el FileStream y el XMLTextWriter.
                Dim MyFileStream As New System.IO.FileStream(FicheroXML, IO.FileMode.Create)
                ' Encoding.Unicode produces UTF-16 XML. WriteXml here writes only the data and no
                ' schema, and closing the writer also closes the FileStream under it.
                Dim MyXmlTextWriter As New Xml.XmlTextWriter(MyFileStream, System.Text.Encoding.Unicode)

                'Una vez esto creado, tan solo se utiliza el método WriteXml del objeto DataSet
                dsContratos1.WriteXml(MyXmlTextWriter)
                MyXmlTextWriter.Close()
            End If
        End With

    End Sub

    Private Sub btncargarcontrato_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btncargarcontrato.Click
        Dim fcargar As New OpenFileDialog
        ' The screen is reset just as btnnuevo_Click does before the dialog opens, so cancelling
        ' leaves an empty new contract ready to generate.
        dsContratos1.Clear()
        dsContratos1.AcceptChanges()
        btncargarcontrato.Enabled = True
        btngenerar.Enabled = True
        contrato.Enabled = True
        DpInicio.Enabled = True
        descripcion.Enabled = True
        BtnReprogramar.Enabled = False
        cantidad.Enabled = True
        cmbcapitulo.Enabled = False
        cmbsubcap.Enabled = False
        cmbpartida.Enabled = False
        GroupBox1.Enabled = False
        dgconceptos.Enabled = False
        dgprogramacion.Enabled = False
        contrato.Text = ""
        descripcion.Text = ""
        cantidad.Text = 0
        TxtSemC.Text = ""
        TxtSemf.Text = ""
        TxtSemi.Text = ""
        txtpartidatot.Text = Format(CalculoTot, "$#,###,###,##0.00")
        txttotal.Text = Format(CalculoTot, "$#,###,###,##0.00")
        LblTitulo.Visible = False
        LblTitulo.Text = ""
        ' A reprogramming left at its second click starts over.
        ParamReprog = 0
        BtnReprogramar.Text = "Reprogramacion"
        PBarReprogra.Visible = False
        With fcargar
            .Filter = "Archivos Xml (*.xml)|*.xml|All Files (*.*)|*.*"
            .InitialDirectory = Application.StartupPath
            Try
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim Ajustes As New XmlReaderSettings
                    ' DTDs are refused and there is no resolver, so reading the file does not
                    ' fetch outside entities.
                    Ajustes.DtdProcessing = DtdProcessing.Prohibit
                    Ajustes.XmlResolver = Nothing
                    Using Lector As XmlReader = XmlReader.Create(.FileName, Ajustes)
                        ' ReadSchema applies any inline schema. The tables were cleared above, so
                        ' the file's rows are the only ones present.
                        dsContratos1.ReadXml(Lector, XmlReadMode.ReadSchema)
                    End Using
                    btngenerar.Enabled = False
                    btncargarcontrato.Enabled = True
                    contrato.Enabled = False
                    DpInicio.Enabled = False
                    cmbcapitulo.Enabled = True
                    cmbsubcap.Enabled = True
                    cmbpartida.Enabled = True
                    dgprogramacion.Enabled = True
                    dgconceptos.Enabled = True
                    ' The first CONTRATOS row is read by column position (0 contract, 1
                    ' description, 3 quantity, 4 start date), the same order AddCONTRATOSRow uses
                    ' in btngenerar_Click. A file with no CONTRATOS row fails here and the Catch
                    ' shows the message.
                    contrato.Text = dsContratos1.CONTRATOS.Rows(0).Item(0)
                    descripcion.Text = dsContratos1.CONTRATOS.Rows(0).Item(1)
                    cantidad.Text = dsContratos1.CONTRATOS.Rows(0).Item(3)
                    DpInicio.Value = dsContratos1.CONTRATOS.Rows(0).Item(4)
                    cantidad.Enabled = False
                    GroupBox1.Enabled = True
                    TxtSemC.Text = ""
                    TxtSemf.Text = ""
                    TxtSemi.Text = ""
                    BtnReprogramar.Enabled = True
                    LblTitulo.Text = descripcion.Text
                    LblTitulo.Visible = True
                End If
                ' Both totals are refreshed whether or not a file was chosen.
                txttotal.Text = Format(CalculoTot, "$#,###,###,##0.00")
                Fprog.txtpartidatot.Text = Format(CalculoPartida(Fprog.cmbpartida.SelectedValue), "$#,###,###,##0.00")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End With
    End Sub

    Private Sub btnnuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnuevo.Click
        ' All tables are cleared and committed so nothing is left pending. The controls then
        ' return to the state before generation, where only the contract fields and btngenerar are
        ' usable.
        dsContratos1.Clear()
        dsContratos1.AcceptChanges()
        btncargarcontrato.Enabled = True
        btngenerar.Enabled = True
        contrato.Enabled = True
        DpInicio.Enabled = True
        descripcion.Enabled = True
        BtnReprogramar.Enabled = False
        cantidad.Enabled = True
        cmbcapitulo.Enabled = False
        cmbsubcap.Enabled = False
        cmbpartida.Enabled = False
        GroupBox1.Enabled = False
        dgconceptos.Enabled = False
        dgprogramacion.Enabled = False
        contrato.Text = ""
        descripcion.Text = ""
        cantidad.Text = 0
        TxtSemC.Text = ""
        TxtSemf.Text = ""
        TxtSemi.Text = ""
        txtpartidatot.Text = Format(CalculoTot, "$#,###,###,##0.00")
        txttotal.Text = Format(CalculoTot, "$#,###,###,##0.00")
        LblTitulo.Visible = False
        LblTitulo.Text = ""
        ' A reprogramming left at its second click starts over.
        ParamReprog = 0
        BtnReprogramar.Text = "Reprogramacion"
        PBarReprogra.Visible = False
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub


    ' marca error al intorducir datos en todo menos numeros
    Private Sub cantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cantidad.KeyPress

        ' Only digits and Backspace get through. IsNumeric on a single character rejects the
        ' decimal point and the minus sign, so typed quantities are whole numbers.
        If IsNumeric(e.KeyChar) = False Then
            If (e.KeyChar() <> vbBack) Then
                e.Handled = True
            End If
        End If

    End Sub

    Private Sub cmbpartida_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbpartida.SelectedIndexChanged
        ' Also called directly from Filtrar when the partida list empties. The VPart check skips
        ' the events raised while the constructor binds the combo.
        If VPart Is Nothing Then Exit Sub
        Fprog.txtpartidatot.Text = Format(CalculoPartida(Fprog.cmbpartida.SelectedValue), "$#,###,###,##0.00")
    End Sub


    Private Sub BtnAplica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAplica.Click
        Dim TotSem As Double
        Dim SemF, A As Double
        Dim VolSem As Double
        ' The quantity is split evenly over an inclusive range of weeks. For example, weeks 3 to 6
        ' with a quantity of 100 gives TotSem = 4 and 25 for each week. Empty or invalid week
        ' fields show their error instead.
        Try
            ' TxtSemf - TxtSemi + 1 counts both ends of the range. If the final week is before the
            ' initial one, the loop below runs no times and nothing is written.
            TotSem = CType(TxtSemf.Text, Double) - CType(TxtSemi.Text, Double) + 1
            SemF = CType(TxtSemf.Text, Double)
            VolSem = CType(TxtSemC.Text, Double)
            VolSem = VolSem / TotSem

            ' Week numbers start at 1 and grid rows at 0, so week n is written to row n-1 of the
            ' filtered VOLUMENESPROG view. This relies on the concept's weeks being listed in week
            ' order starting at week 1.
            For A = (CType(TxtSemi.Text, Double) - 1) To (SemF - 1)

                ' The value is written as text with four decimals. For example, 25 becomes
                ' 25.0000.
                dgprogramacion.Item(A, 3) = Format(VolSem, "#,###,###,##0.0000")

            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub dgprogramacion_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgprogramacion.CurrentCellChanged
        ' Recomputes the programmed total whenever the current cell moves. It passes the selected
        ' partida key, the concept key from column 5 and the contracted quantity from column 2 of
        ' the current concept row.
        Fprog.TxtTotProg.Text = Format(CalculoProg(Fprog.cmbpartida.SelectedValue, Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 5), CType(Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 2), Double)), "#,###,###,##0.00")
    End Sub

    Private Sub dgconceptos_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgconceptos.LocationChanged
    End Sub

    Private Sub dgconceptos_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgconceptos.MouseDown
    End Sub

    Private Sub dgconceptos_Navigate(ByVal sender As Object, ByVal ne As System.Windows.Forms.NavigateEventArgs) Handles dgconceptos.Navigate
    End Sub

    Private Sub BtnReprogramar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReprogramar.Click
        Dim Finicio, FFinal As Date
        Dim L, A, s, I As Integer
        Try
            ' On the first click, semanas keeps the current week count and Fech_Ant the current
            ' start date. Both fields are unlocked and the button is relabelled for the second
            ' step.
            If ParamReprog = 0 Then
                cantidad.Enabled = True
                DpInicio.Enabled = True
                semanas = Val(cantidad.Text)  'Cantidad actual semanas
                Fech_Ant = DpInicio.Value 'fecha  original inicio
                BtnReprogramar.Text = "Aplicar"
                ParamReprog = 1
                PBarReprogra.Visible = True
                PBarReprogra.Minimum = 0
            Else


                ' A smaller week count is refused, and the screen goes back to step one with the
                ' old count restored.
                If cantidad.Text < semanas Then
                    MsgBox("El numero no puede ser menor al anterior")
                    cantidad.Text = semanas
                    ParamReprog = 0
                    BtnReprogramar.Text = "Reprogramacion"
                    BtnReprogramar.Enabled = True
                    DpInicio.Enabled = False 'fecha  original inicio
                    cantidad.Enabled = False
                    Exit Sub
                End If

                ' The progress bar runs from 0 to the number of concepts, advancing once per
                ' concept.
                PBarReprogra.Maximum = dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count
                For A = 0 To dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count - 1

                    ' Dates restart from the start date for each concept, so every concept gets
                    ' the same calendar. Starting on day 1, week 1 covers days 1 to 7 and week 2
                    ' covers days 8 to 14.
                    Finicio = Fprog.DpInicio.Value  'fecha  original inicio

                    FFinal = Fprog.DpInicio.Value.AddDays(6) 'fecha original fin

                    PBarReprogra.Value = A
                    PBarReprogra.Refresh()
                    Me.Refresh()

                    ' For each old week number, the inner scan finds this concept's row for that
                    ' week and stamps the next seven-day span on it. The dates move forward only
                    ' when a row is found, so a missing week pulls the later weeks seven days
                    ' earlier.
                    For I = 1 To semanas 'semanas totales ant
                        For L = 0 To dsContratos1.Tables("VOLUMENESPROG").Rows.Count - 1
                            If dsContratos1.Tables("VOLUMENESPROG").Rows(L).Item("CPTO_NIDCONCEPTO") = dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("NIDCONCEPTO") Then
                                If dsContratos1.Tables("VOLUMENESPROG").Rows(L).Item("NIDSEMANA") = I Then
                                    dsContratos1.Tables("VOLUMENESPROG").Rows(L).Item("F_INICIO") = Finicio
                                    dsContratos1.Tables("VOLUMENESPROG").Rows(L).Item("F_FIN") = FFinal
                                    Finicio = FFinal.AddDays(1)
                                    FFinal = FFinal.AddDays(7)
                                End If
                            End If
                        Next
                    Next
                    ' Weeks semanas+1 up to the new count are appended for this concept with zero
                    ' programmed volume, continuing the dates where the existing weeks stopped.
                    ' For example, going from 10 to 12 weeks adds weeks 11 and 12.
                    For s = semanas + 1 To Val(Fprog.cantidad.Text)
                        Fprog.dsContratos1.VOLUMENESPROG.AddVOLUMENESPROGRow(s, Finicio, FFinal, CType(dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("NIDCONCEPTO"), Decimal), _
                           CType(dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("PART_NIDPARTIDA"), String), CType(dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("PART_NIDSUBCAPITULO"), Decimal), _
                           CType(dsContratos1.Tables("CPTOSCONTRATADOS").Rows(A).Item("PART_NIDCAPITULO"), Decimal), Fprog.contrato.Text, CDec(0))
                        Finicio = FFinal.AddDays(1)  'suma 1
                        FFinal = FFinal.AddDays(7)  'suma 7
                    Next
                Next
                ' The contract row is updated only after every concept is done, so a failure part
                ' way through leaves the old count in place, and the Catch reads it back into
                ' cantidad.
                Fprog.dsContratos1.Tables("CONTRATOS").Rows(0).Item("FECHA") = Fprog.DpInicio.Value
                Fprog.dsContratos1.Tables("CONTRATOS").Rows(0).Item("CANTIDAD") = Fprog.cantidad.Text
                ParamReprog = 0
                BtnReprogramar.Text = "Reprogramacion"
                BtnReprogramar.Enabled = True
                DpInicio.Enabled = False
                cantidad.Enabled = False
                PBarReprogra.Visible = False
                MsgBox("La Reprogramacion a finalizado correctamente", MsgBoxStyle.Information, "Reprogramacion")
            End If

        Catch ex As Exception
            ' Whatever the failure, the button and fields go back to step one so the next click
            ' starts a new reprogramming.
            MsgBox("Se ha rpoducido un Error " & Chr(10) & "No se pudo hacer la reprogramacion", MsgBoxStyle.Critical)
            cantidad.Text = Fprog.dsContratos1.CONTRATOS.Rows(0).Item(3)
            ParamReprog = 0
            BtnReprogramar.Text = "Reprogramacion"
            BtnReprogramar.Enabled = True
            DpInicio.Enabled = False 'fecha  original inicio
            cantidad.Enabled = False
            PBarReprogra.Visible = False

        End Try

    End Sub


    Private Sub btnimprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
