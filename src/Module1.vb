''' <summary>
''' Holds shared references to the application's forms and a few shared values, and computes totals
''' from the dataset on the Fprog form. CalculoTot and CalculoPartida add up contracted quantities.
''' CalculoProg adds up programmed volumes and colours the TxtTotProg box to show whether they match
''' an expected amount. Fprog must be assigned before any of these functions is called.
''' </summary>
Module Module1
    Public Fcapitulos As CAPITULOS
    Public Fpr As principal
    Public Fprog As Programacion
    Public FSubcap As Subcapitulos
    Public Fconcep As Conceptos
    Public Fpartida As partidas
    Public ParamReprog As Integer
    Public Fech_Ant As Date
    Public semanas As Integer


    ''' <summary>
    ''' Sums CANTIDAD over every row of CPTOSCONTRATADOS, whatever its partida, and returns 0 when
    ''' the table is empty.
    ''' </summary>
    Function CalculoTot() As Double
        Dim TotCant As Double
        Dim t As Integer
        For t = 0 To Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count - 1
            TotCant += Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(t).Item("CANTIDAD")
        Next
        Return TotCant
    End Function

    ''' <summary>
    ''' Has no declared return type, so the Double total comes back as Object.
    ''' </summary>
    Function CalculoPartida(ByVal part As Integer)
        Dim TotCant As Double
        Dim t As Integer
        For t = 0 To Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows.Count - 1
            If Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(t).Item("PART_NIDPARTIDA") = part Then
                TotCant += Fprog.dsContratos1.Tables("CPTOSCONTRATADOS").Rows(t).Item("CANTIDAD")
            End If
        Next
        Return TotCant
    End Function

    Function CalculoProg(ByVal part As Integer, ByVal cpto As Integer, ByVal cant As Double)
        Dim TotCant As Double
        Dim t As Integer
        For t = 0 To Fprog.dsContratos1.Tables("VOLUMENESPROG").Rows.Count - 1
            If Fprog.dsContratos1.Tables("VOLUMENESPROG").Rows(t).Item("CPTO_NIDPARTIDA") = part Then
                If Fprog.dsContratos1.Tables("VOLUMENESPROG").Rows(t).Item("CPTO_NIDCONCEPTO") = cpto Then
                    TotCant += Fprog.dsContratos1.Tables("VOLUMENESPROG").Rows(t).Item("ACTUALPROGRAMADO")
                End If
            End If
        Next
        ' Compares the two totals as text rounded to two decimals, so gaps below a cent do not
        ' count; for example 10.004 and 10.0 both format as "10.00" and the box turns black.
        If Format(cant, "#,###,###,##0.00") <> Format(TotCant, "#,###,###,##0.00") Then
            ' ReadOnly is cleared before the colour is set and restored afterwards, so the box
            ' ends read-only in both branches.
            Fprog.TxtTotProg.ReadOnly = False
            Fprog.TxtTotProg.ForeColor = Color.Red
            Fprog.TxtTotProg.ReadOnly = True
        Else
            Fprog.TxtTotProg.ReadOnly = False
            Fprog.TxtTotProg.ForeColor = Color.Black
            Fprog.TxtTotProg.ReadOnly = True
        End If
        Return TotCant
    End Function

End Module
