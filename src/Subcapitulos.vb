Option Strict Off
Option Explicit On
Public Class Subcapitulos

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub btnaceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaceptar.Click

        Dim fila As Integer
        ' An empty description closes the form without changing any row.
        If descripcion.Text.Length > 0 Then
            '-----si es cambiar----
            If Fprog.CambSubCap Then
                For fila = 0 To Fprog.dsContratos1.Tables("SUBCAPITULOS").Rows.Count - 1
                    ' Every row whose id equals the subchapter combo's selected value gets the new
                    ' text.
                    If Fprog.dsContratos1.Tables("SUBCAPITULOS").Rows(fila).Item("NIDSUBCAPITULO") = Fprog.cmbsubcap.SelectedValue Then
                        Fprog.dsContratos1.Tables("SUBCAPITULOS").Rows(fila).Item("DESCRIPCION") = descripcion.Text
                    End If
                Next
            Else

                ' An empty table starts numbering at 1.
                If Fprog.dsContratos1.Tables("SUBCAPITULOS").Rows.Count = 0 Then
                    Fprog.dsContratos1.SUBCAPITULOS.AddSUBCAPITULOSRow(1, descripcion.Text, Fprog.cmbcapitulo.SelectedValue, Fprog.contrato.Text)
                Else
                    ' The new id is the last row's NIDSUBCAPITULO plus one, so a last row of 7
                    ' gives 8. This assumes the last row holds the highest id.
                    Fprog.dsContratos1.SUBCAPITULOS.AddSUBCAPITULOSRow(Val(Fprog.dsContratos1.Tables("SUBCAPITULOS").Rows(Fprog.dsContratos1.SUBCAPITULOS.Count - 1).Item("NIDSUBCAPITULO")) + 1, descripcion.Text, Fprog.cmbcapitulo.SelectedValue, Fprog.contrato.Text)
                End If
                ' Marks the added row as unchanged in the dataset.
                Fprog.dsContratos1.AcceptChanges()
            End If

        End If
        Me.Close()
    End Sub

    Private Sub btncancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancelar.Click
        Me.Close()
    End Sub

    Private Sub Subcapitulos_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        FSubcap = Nothing
    End Sub

    Private Sub Subcapitulos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Fprog.CambSubCap Then
            descripcion.Text = Fprog.cmbsubcap.Text
        End If

    End Sub
End Class
