' A dialog for naming a partida in the PARTIDASUNIV table of the Fprog dataset, with a grid that
' lists the existing partidas. On load, when Fprog.CambParti is set, the text box is filled with
' the current partida name. The accept button then renames matching rows, adds a row under the
' next id, or, when the text is empty, copies the description from the selected grid row into a
' new row. Closing the form clears the shared Fpartida reference.
Imports System.Data.SqlClient
Public Class partidas

    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        'Agregar cualquier inicialización después de la llamada a InitializeComponent()
    End Sub

    Dim ColID As New DataGridTextBoxColumn
    Dim PubTableStyle As New DataGridTableStyle
    Private Sub EstiloGrid()

        ' The style only takes effect because MappingName matches the DataMember the grid is bound
        ' to in partidas_Load.
        PubTableStyle.MappingName = "PARTIDASUNIV"
        PubTableStyle.HeaderBackColor = Color.FromArgb(235, 208, 165)
        PubTableStyle.SelectionBackColor = Color.Orange
        PubTableStyle.AllowSorting = False
        PubTableStyle.ReadOnly = True

        ColID.Width = 35
        ColID.MappingName = "NIDPARTIDA"
        ColID.HeaderText = "ID"
        PubTableStyle.GridColumnStyles.Add(ColID)

        ' A new column object is created so the first column keeps its own width and mapping.
        ColID = New DataGridTextBoxColumn
        ColID.Width = 186
        ColID.MappingName = "DESCRIPCION"
        ColID.HeaderText = "Descripción"
        PubTableStyle.GridColumnStyles.Add(ColID)

        dgpartidas.TableStyles.Add(PubTableStyle)

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If partida.TextLength > 0 Then

            ' Rename mode gives the new text to every row whose NIDPARTIDA equals the combo's
            ' selected value. This branch does not call AcceptChanges.
            If Fprog.CambParti = True Then
                Dim i As Integer
                For i = 0 To Fprog.dsContratos1.Tables("PARTIDASUNIV").Rows.Count - 1
                    If Fprog.dsContratos1.Tables("PARTIDASUNIV").Rows(i).Item("NIDPARTIDA") = Fprog.cmbpartida.SelectedValue Then
                        Fprog.dsContratos1.Tables("PARTIDASUNIV").Rows(i).Item("DESCRIPCION") = partida.Text
                    End If
                Next
            Else

                ' The new id is "1" for an empty table; otherwise it is the last row's NIDPARTIDA
                ' passed through Val plus one, stored as a string, for example last "7" gives "8".
                ' It uses the last row, not the largest id.
                If Fprog.dsContratos1.Tables("PARTIDASUNIV").Rows.Count = 0 Then
                    Fprog.dsContratos1.PARTIDASUNIV.AddPARTIDASUNIVRow(CStr(1), partida.Text, Fprog.contrato.Text, Fprog.cmbcapitulo.SelectedValue, Fprog.cmbsubcap.SelectedValue)
                Else
                    Fprog.dsContratos1.PARTIDASUNIV.AddPARTIDASUNIVRow(CStr(Val(Fprog.dsContratos1.Tables("PARTIDASUNIV").Rows(Fprog.dsContratos1.PARTIDASUNIV.Count - 1)("NIDPARTIDA")) + 1), partida.Text, Fprog.contrato.Text, Fprog.cmbcapitulo.SelectedValue, Fprog.cmbsubcap.SelectedValue)
                End If
                ' Marks every pending change in the whole dataset as accepted, not just the new
                ' row.
                Fprog.dsContratos1.AcceptChanges()
            End If
        Else
            ' With an empty name, "No" is the default answer. A yes adds a row with the next id
            ' and the description from grid column 1 of the current row, and only when the table
            ' already has rows.
            If MessageBox.Show("¿Desea Asignar una Partida Existente de la Cuadricula?", "Seleccion de Partidas", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If Fprog.dsContratos1.PARTIDASUNIV.Count > 0 Then
                    Fprog.dsContratos1.PARTIDASUNIV.AddPARTIDASUNIVRow(CStr(Val(Fprog.dsContratos1.Tables("PARTIDASUNIV").Rows(Fprog.dsContratos1.PARTIDASUNIV.Count - 1)("NIDPARTIDA")) + 1), dgpartidas.Item(dgpartidas.CurrentRowIndex, 1), Fprog.contrato.Text, Fprog.cmbcapitulo.SelectedValue, Fprog.cmbsubcap.SelectedValue)
                End If
            End If

        End If
        ' The dialog closes after every branch, including a declined prompt.
        Me.Close()
    End Sub

    Private Sub partidas_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Fpartida = Nothing
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Me.Close()
    End Sub

    Private Sub partidas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Fprog.CambParti = True Then
            partida.Text = Fprog.cmbpartida.Text
        End If
        Try
            ' Any error while styling or binding the grid is caught and ignored, leaving the grid
            ' unbound.
            Me.EstiloGrid()

            Me.dgpartidas.DataSource = Fprog.dsContratos1
            Me.dgpartidas.DataMember = "PARTIDASUNIV"
        Catch exc As Exception

        End Try
    End Sub
End Class
