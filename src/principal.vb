' Main window whose menu closes the application, opens a Programacion child window, or turns an
' XML export into a tab-separated text file. The conversion loads the XML into the dataset
' DSArchivo. It then walks five tables (CAPITULOS, SUBCAPITULOS, PARTIDASUNIV, CPTOSCONTRATADOS
' and VOLUMENESPROG), pairing each child row with its parent by comparing the child's parent-id
' column with the parent's id. It writes one line per concept that is reached this way. Each line
' repeats the chapter, subchapter and partida numbers and descriptions in front of the concept's
' own fields and its programmed volumes.
Option Explicit On 

Imports System.IO
Public Class principal
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub mnusalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusalir.Click
        ' Ends the whole application, not just this window.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Rows are matched by nested scans over every table rather than by lookups. Output order
    ''' therefore follows the stored row order of chapters, then subchapters, then partidas, then
    ''' concepts. A concept whose partida, subchapter or chapter has no matching parent row is never
    ''' written.
    ''' </summary>
    Private Sub mnuGeneraTxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGeneraTxt.Click

        Dim abrirxml As New OpenFileDialog
        Dim NumSubcapitulo As String
        Dim NumCapitulo As String
        Dim NumCptoUniversal As String
        Dim contador2 As Long
        Dim contador As Long
        Dim DescCept As String
        Dim DescArmada As String
        Dim DescCapitulo As String
        Dim Descsubcapitulo As String
        Dim DescproUnivers As String
        Dim contador3 As Long
        Dim contadorCpto As Long
        Dim contadorvolu As Long
        Dim Longitud As Integer
        Dim nombreArchivoGenerado As String
        Dim cadena As String
        Dim sumatoria As Double
        Dim cadenaVolumenes As String
        abrirxml.Filter = "Archivos Xml (*.xml)|*.xml|All Files (*.*)|*.*"
        abrirxml.InitialDirectory = Application.StartupPath
        Try
            If abrirxml.ShowDialog = DialogResult.OK Then
                ' The rows of an earlier export go first.
                DSArchivo.Clear()
                ' ReadSchema applies any schema embedded in the XML file. A file that lacks one of
                ' the five tables or a column used below throws here or in the loops, and the
                ' Catch shows the error.
                DSArchivo.ReadXml(abrirxml.FileName, XmlReadMode.ReadSchema)

                nombreArchivoGenerado = abrirxml.FileName


                Longitud = nombreArchivoGenerado.Length
                ' Cuts the last three characters and appends "txt", so "C:\obras\pres.xml" (17
                ' characters) becomes "C:\obras\pres." plus "txt". The text file lands beside the
                ' source with the same base name.
                nombreArchivoGenerado = Mid(nombreArchivoGenerado, 1, Longitud - 3)
                nombreArchivoGenerado = nombreArchivoGenerado + "txt"
                ' False overwrites any existing file of that name. ASCII encoding writes
                ' characters outside ASCII, such as accented letters, as "?".
                Using archivoTxt As New StreamWriter(nombreArchivoGenerado, False, System.Text.Encoding.ASCII)
                    For contador = 0 To DSArchivo.Tables("CAPITULOS").Rows.Count - 1
                        DescCapitulo = DSArchivo.Tables("CAPITULOS").Rows(contador).Item("DESCRIPCION")
                        NumCapitulo = DSArchivo.Tables("CAPITULOS").Rows(contador).Item("NIDCAPITULO")
                        For contador2 = 0 To DSArchivo.Tables("SUBCAPITULOS").Rows.Count - 1
                            If DSArchivo.Tables("CAPITULOS").Rows(contador).Item("NIDCAPITULO") = DSArchivo.Tables("SUBCAPITULOS").Rows(contador2).Item("CAPI_NIDCAPITULO") Then 'si es el capitulo
                                Descsubcapitulo = DSArchivo.Tables("SUBCAPITULOS").Rows(contador2).Item("DESCRIPCION")
                                NumSubcapitulo = DSArchivo.Tables("SUBCAPITULOS").Rows(contador2).Item("NIDSUBCAPITULO")
                                For contador3 = 0 To DSArchivo.Tables("PARTIDASUNIV").Rows.Count - 1 'verifica la partida
                                    If DSArchivo.Tables("SUBCAPITULOS").Rows(contador2).Item("NIDSUBCAPITULO") = DSArchivo.Tables("PARTIDASUNIV").Rows(contador3).Item("SUB_NIDSUBCAPITULO") Then
                                        DescproUnivers = DSArchivo.Tables("PARTIDASUNIV").Rows(contador3).Item("DESCRIPCION")
                                        NumCptoUniversal = DSArchivo.Tables("PARTIDASUNIV").Rows(contador3).Item("NIDPARTIDA")
                                        For contadorCpto = 0 To DSArchivo.Tables("CPTOSCONTRATADOS").Rows.Count - 1
                                            If DSArchivo.Tables("PARTIDASUNIV").Rows(contador3).Item("NIDPARTIDA") = DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("PART_NIDPARTIDA") Then 'VERIFICA LOS CONCEPTOS
                                                DescCept = DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("DESCRIPCION")
                                                ' Carriage returns and line feeds inside a
                                                ' description become spaces, so each concept stays
                                                ' on exactly one output line.
                                                DescCept = DescCept.Replace(Chr(13), " ")
                                                DescCept = DescCept.Replace(Chr(10), " ")

                                                DescArmada = (DescCept.Trim & Chr(9) & DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("UNIDAD"))
                                                DescArmada = DescArmada & (Chr(9) & DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("VOLUMEN"))
                                                ' The pattern gives at least one integer digit and
                                                ' exactly two decimals, so 1234.5 becomes "1234.50"
                                                ' and 0.5 becomes "0.50".
                                                DescArmada = DescArmada & Chr(9) & Format(DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("PUNITARIO"), "#########0.00")
                                                If DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("CANTIDAD") <> 0 Then
                                                    DescArmada = DescArmada & Chr(9) & Format(DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("CANTIDAD"), "#########0.00")
                                                Else
                                                    ' A zero quantity still adds the tab, so the later
                                                    ' columns stay in the same positions.
                                                    DescArmada = DescArmada & Chr(9)

                                                End If
                                                ' Every VOLUMENESPROG row for this concept adds one
                                                ' column. A non-zero value is followed by a tab, and
                                                ' a zero gives an empty column. The values are also
                                                ' totalled in sumatoria.
                                                For contadorvolu = 0 To DSArchivo.Tables("VOLUMENESPROG").Rows.Count - 1
                                                    If DSArchivo.Tables("CPTOSCONTRATADOS").Rows(contadorCpto).Item("NIDCONCEPTO") = DSArchivo.Tables("VOLUMENESPROG").Rows(contadorvolu).Item("CPTO_NIDCONCEPTO") Then
                                                        If DSArchivo.Tables("VOLUMENESPROG").Rows(contadorvolu).Item("ACTUALPROGRAMADO") <> 0 Then
                                                            cadenaVolumenes = cadenaVolumenes & (DSArchivo.Tables("VOLUMENESPROG").Rows(contadorvolu).Item("ACTUALPROGRAMADO") & Chr(9))
                                                        Else
                                                            cadenaVolumenes = cadenaVolumenes + Chr(9)
                                                        End If
                                                        sumatoria = sumatoria + DSArchivo.Tables("VOLUMENESPROG").Rows(contadorvolu).Item("ACTUALPROGRAMADO")
                                                    End If
                                                Next
                                                If sumatoria <> 0 Then
                                                    ' The total is appended as a last column only when
                                                    ' it is non-zero. For volumes 10, 0 and 5, the tail
                                                    ' reads "10<tab><tab>5<tab>15".
                                                    cadena = NumCapitulo & Chr(9) & DescCapitulo & Chr(9) & NumSubcapitulo & Chr(9) & Descsubcapitulo & Chr(9) & NumCptoUniversal & Chr(9) & DescproUnivers & Chr(9) & DescArmada & Chr(9) & cadenaVolumenes & sumatoria
                                                Else
                                                    cadena = NumCapitulo & Chr(9) & DescCapitulo & Chr(9) & NumSubcapitulo & Chr(9) & Descsubcapitulo & Chr(9) & NumCptoUniversal & Chr(9) & DescproUnivers & Chr(9) & DescArmada & Chr(9) & cadenaVolumenes
                                                End If

                                                archivoTxt.WriteLine(cadena)
                                                ' Clearing the volume text and total here keeps one
                                                ' concept's volumes from carrying into the next
                                                ' concept's line.
                                                cadenaVolumenes = ""
                                                sumatoria = 0
                                            End If
                                        Next
                                        DescArmada = ""
                                    End If
                                Next
                                DescproUnivers = ""
                            End If
                        Next
                        Descsubcapitulo = ""


                    Next
                End Using
                ' Shown only after the writer has been closed by End Using, so the file is
                ' complete when the user reads this.
                MessageBox.Show("Proceso de Creación de Archivo de Texto Terminado", "Archivo de Texto", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If
        Catch er As Exception
            ' Any failure, from reading the XML to writing the text, ends up here. A text file
            ' opened before the error may be left partly written.
            MessageBox.Show(er.Message & Chr(9) & er.Source)
        End Try

    End Sub

    Private Sub mnuCaptura_conceptos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCaptura_conceptos.Click
        ' Each click creates a new Programacion window, so several can be open at once inside this
        ' form.
        Dim nuevo As New Programacion
        nuevo.MdiParent = Me
        nuevo.Show()
    End Sub

    Private Sub principal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
