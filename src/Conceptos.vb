' A dialog that captures a new contract concept or edits an existing one (description, unit,
' volume, unit price and amount) for the form referenced by Fprog. Load fills the fields from the
' selected grid row when Fprog.CambConcept is set. The price and volume TextChanged handlers keep
' cantidad equal to their product. Accept validates the fields, then either rewrites the matching
' CPTOSCONTRATADOS rows or appends a new concept with weekly VOLUMENESPROG rows. It then refreshes
' Fprog's totals and closes.
Option Strict Off
Option Explicit On 

Public Class Conceptos

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar código de inicialización después de la llamada a InitializeComponent

    End Sub

    ''' <summary>
    ''' Setting the shared Fconcep reference to Nothing on close leaves it no longer pointing at
    ''' this closed dialog.
    ''' </summary>
    Private Sub Conceptos_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Fconcep = Nothing
    End Sub

    Private Sub btnaceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaceptar.Click
        Dim concepto As String


        ' Line feeds and carriage returns are replaced separately, so each becomes a space and a
        ' CRLF pair turns into two spaces.
        concepto = descripcion.Text.Replace(vbLf, " ")
        concepto = concepto.Replace(vbCr, " ")
        ' An empty unit becomes "-" here, so the unit length check below always passes.
        If unidad.Text.Length = 0 Then unidad.Text = "-"
        ' The first programmed week runs from Fprog.DpInicio to six days later; for example, a
        ' start on day 1 gives an end on day 7.
        Dim feciniprog As Date = Fprog.DpInicio.Value
        Dim fecfinprog As Date = Fprog.DpInicio.Value
        fecfinprog = fecfinprog.AddDays(6)
        Try
            If descripcion.TextLength > 0 Then
                If unidad.Text.Length > 0 Then
                    ' Only volume and unit price are checked. A non-numeric cantidad makes CDec
                    ' throw, and the message is shown by the Catch below.
                    If IsNumeric(volumen.Text) And IsNumeric(pu.Text) Then
                        If Fprog.CambConcept = True Then
                            'Buscamos el concepto que esta selececcionado y lo cambiamos
                            Dim b As Integer
                            ' Edit mode scans every row and updates each one whose partida matches
                            ' and whose description equals column 0 of the grid's current row. Two
                            ' rows with the same description in one partida both change.
                            For b = 0 To Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count - 1
                                If Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("PART_NIDPARTIDA") = Fprog.cmbpartida.SelectedValue Then
                                    If Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("DESCRIPCION") = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 0) Then
                                        Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("DESCRIPCION") = concepto
                                        Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("VOLUMEN") = volumen.Text
                                        Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("UNIDAD") = unidad.Text
                                        Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("PUNITARIO") = pu.Text
                                        Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(b).Item("CANTIDAD") = cantidad.Text
                                    End If
                                End If
                            Next

                        Else 'Si no existe un concepto aun agregamos el que se capturo
                            ' An empty table gives the first concept the id 1.
                            If Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count = 0 Then
                                Fprog.dsContratos1.CPTOSCONTRATADOS.AddCPTOSCONTRATADOSRow(1, 0, CDec(volumen.Text), CDec(pu.Text), Fprog.cmbpartida.SelectedValue, CDec(Fprog.cmbsubcap.SelectedValue), CDec(Fprog.cmbcapitulo.SelectedValue), Fprog.contrato.Text, concepto.Trim, unidad.Text, "", "", "", CDec(cantidad.Text))
                                ' AcceptChanges runs right after the add, so the new row is
                                ' already marked unchanged in the dataset.
                                Fprog.dsContratos1.CPTOSCONTRATADOS.AcceptChanges()
                                Dim i As Integer
                                ' One VOLUMENESPROG row is added for each week counted in
                                ' Fprog.cantidad, and Val of non-numeric text gives 0 weeks. From
                                ' a start on day D, week 1 covers D to D+6 and week 2 covers D+7
                                ' to D+13.
                                For i = 1 To Val(Fprog.cantidad.Text)
                                    Fprog.dsContratos1.VOLUMENESPROG.AddVOLUMENESPROGRow(i, feciniprog, fecfinprog, 1, Fprog.cmbpartida.SelectedValue, Fprog.cmbsubcap.SelectedValue, Fprog.cmbcapitulo.SelectedValue, Fprog.contrato.Text, 0)
                                    feciniprog = fecfinprog.AddDays(1)
                                    fecfinprog = fecfinprog.AddDays(7)
                                Next
                            Else
                                ' The new id is the NIDCONCEPTO of the last row plus one, so it
                                ' assumes that row holds the highest id. For example, a last id of
                                ' 4 gives 5.
                                Dim IdConcepto As Integer = Val(Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(Fprog.dsContratos1.CPTOSCONTRATADOS.Count - 1).Item("NIDCONCEPTO")) + 1
                                Fprog.dsContratos1.CPTOSCONTRATADOS.AddCPTOSCONTRATADOSRow(IdConcepto, 0, CDec(volumen.Text), CDec(pu.Text), Fprog.cmbpartida.SelectedValue, CDec(Fprog.cmbsubcap.SelectedValue), CDec(Fprog.cmbcapitulo.SelectedValue), Fprog.contrato.Text, concepto.Trim, unidad.Text, "", "", "", CDec(cantidad.Text))
                                Fprog.dsContratos1.CPTOSCONTRATADOS.AcceptChanges()
                                Dim i As Integer
                                For i = 1 To Val(Fprog.cantidad.Text)
                                    Fprog.dsContratos1.VOLUMENESPROG.AddVOLUMENESPROGRow(i, feciniprog, fecfinprog, IdConcepto, Fprog.cmbpartida.SelectedValue, Fprog.cmbsubcap.SelectedValue, Fprog.cmbcapitulo.SelectedValue, Fprog.contrato.Text, 0)
                                    feciniprog = fecfinprog.AddDays(1)
                                    fecfinprog = fecfinprog.AddDays(7)
                                Next
                            End If
                        End If
                    Else
                        MessageBox.Show("Los campos de Volumen y Precio Unitario deben contener datos numericos")
                        Exit Sub
                    End If
                Else
                    MessageBox.Show("El campo Unidad no debe estar vacio")
                    Exit Sub
                End If
            Else
                MessageBox.Show("Ingrese una Descripción para el concepto")
                Exit Sub
            End If

            ' This line is reached only when a branch above completes. With the format used, a
            ' total of 12345.6 shows as "$12,345.60".
            Fprog.txttotal.Text = Format(CalculoTot, "$#,###,###,##0.00")
            Fprog.txtpartidatot.Text = Format(CalculoPartida(Fprog.cmbpartida.SelectedValue), "$#,###,###,##0.00")
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btncancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancelar.Click
        Me.Close()
    End Sub

    Private Sub volumen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumen.TextChanged
        'calcula el resultado de multiplicar el volumen por el precio unitario
        Try
            ' If either field is empty, the amount is 0. Otherwise a volume of 2.5 and a price of
            ' 10 give "25.00". Parse errors are swallowed, so cantidad keeps its previous text.
            If volumen.Text = "" Or pu.Text = "" Then
                cantidad.Text = "0"
            Else
                cantidad.Text = Format(CDbl(pu.Text) * CDbl(volumen.Text), "#########0.00")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub descripcion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles descripcion.KeyPress
        'deshabilita el salto de linea al presionar enter en el campo descripcion
        If e.KeyChar = Chr(13) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Conceptos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            'Carga la informacion a los textbox en caso de que se este modificando un registro
            If Fprog.CambConcept = True Then
                ' Grid columns 0 to 4 map to description, unit, volume, price and amount. An
                ' exception stops the filling partway and is ignored.
                descripcion.Text = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 0)
                unidad.Text = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 1)
                volumen.Text = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 2)
                pu.Text = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 3)
                cantidad.Text = Fprog.dgconceptos.Item(Fprog.dgconceptos.CurrentRowIndex, 4)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cantidad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cantidad.TextChanged
        ' Commas are stripped so that CDec(cantidad.Text) at save time does not receive a
        ' thousands separator.
        cantidad.Text = cantidad.Text.Replace(",", "")
    End Sub

    Private Sub cantidad_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cantidad.KeyPress
    End Sub

    Private Sub volumen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles volumen.KeyPress
    End Sub

    Private Sub pu_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pu.KeyPress
        ' Chr(44) is the comma, so the unit price field does not accept one.
        If e.KeyChar = Chr(44) Then
            e.Handled = True
        End If
    End Sub

    Private Sub pu_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pu.TextChanged
        'CALCULA EL resultado de la multiplicacion del precio unitario por el volumen
        'DE LA PARTIDA
        Try
            cantidad.Text = cantidad.Text.Replace(",", "")
            ' Only the price is tested for empty here. An empty volume makes CDbl throw, the error
            ' is swallowed, and cantidad keeps its previous value.
            If pu.Text = "" Then
                cantidad.Text = "0"
            Else
                cantidad.Text = Format(CDbl(pu.Text) * CDbl(volumen.Text), "#########0.00")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
