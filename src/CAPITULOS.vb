''' <summary>
''' A dialog that renames or adds a chapter in the CAPITULOS table of Fprog's dataset. On load, when
''' Fprog.CambCap is set, it copies the chapter chosen in Fprog.cmbcapitulo into the text box. On
''' accept it either renames that chapter or appends a new one, and closing clears Fcapitulos.
''' </summary>
Public Class CAPITULOS

    Private Sub CAPITULOS_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Fcapitulos = Nothing
    End Sub

    Private Sub btnaceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaceptar.Click
        Dim fila As Integer
        ' An empty description changes nothing, but the dialog still closes.
        If descripcion.Text.Length > 0 Then
            If Fprog.CambCap Then
                For fila = 0 To Fprog.dsContratos1.Tables("CAPITULOS").Rows.Count - 1
                    ' Every row whose NIDCAPITULO equals the combo's selected value gets the new
                    ' text.
                    If Fprog.dsContratos1.Tables("CAPITULOS").Rows(fila).Item("NIDCAPITULO") = Fprog.cmbcapitulo.SelectedValue Then
                        Fprog.dsContratos1.Tables("CAPITULOS").Rows(fila).Item("DESCRIPCION") = descripcion.Text
                    End If
                Next
            Else
                If Fprog.dsContratos1.Tables("CAPITULOS").Rows.Count = 0 Then
                    Fprog.dsContratos1.CAPITULOS.AddCAPITULOSRow(1, descripcion.Text, Fprog.dsContratos1.CONTRATOS(0))
                Else
                    ' The new id is the last row's NIDCAPITULO plus one, so a last id of 4 gives
                    ' 5. Each new chapter links to the first CONTRATOS row.
                    Fprog.dsContratos1.CAPITULOS.AddCAPITULOSRow(Val(Fprog.dsContratos1.Tables("CAPITULOS").Rows(Fprog.dsContratos1.CAPITULOS.Count - 1).Item("NIDCAPITULO")) + 1, descripcion.Text, Fprog.dsContratos1.CONTRATOS(0))
                End If
                ' Only the add branch accepts changes, which marks the new row as unchanged.
                Fprog.dsContratos1.AcceptChanges()
            End If
        End If
        Me.Close()
    End Sub

    Private Sub btncancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancelar.Click
        Me.Close()
    End Sub

    Private Sub CAPITULOS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Fprog.CambCap Then
            descripcion.Text = Fprog.cmbcapitulo.Text
        End If
    End Sub
End Class
