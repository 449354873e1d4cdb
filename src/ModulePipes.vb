''' <summary>
''' Holds the pipe catalogue tables and the lookups that read them. Each table is an array of
''' seven-field tuples: a first field that is matched or reported as s_dn, a second field copied to
''' d_dint, a label copied to s_serie, and four numbers. AsignaPlasticoaMatriz, Equivalente and
''' EquivalenteAjustado each point the shared Matriz at one table. ArrayDN and Dint then read
''' whatever table Matriz refers to at that moment, so a table must be chosen first. A later
''' Equivalente call leaves Matriz on the steel, ductile iron or concrete table until
''' AsignaPlasticoaMatriz runs again. Results are not returned; they are written to module-level
''' variables such as s_dn, d_dint, s_serie and the rug fields.
''' </summary>
Public Module ModulePipes
    ''' <summary>
    ''' Refers to one of the tables below and holds no rows of its own: assigning an array in Visual
    ''' Basic copies the reference, so Matriz and the chosen table are the same array. It starts as
    ''' Nothing, which ArrayDN and Dint test for, while Equivalente reads Matriz(0) with no such
    ''' test. Dint copies Item4 to s_Pn and Item5 to Item7 to the rug variables.
    ''' </summary>
    Public Matriz() As Tuple(Of Double, Double, String, Double, Double, Double, Double)
    ''' <summary>
    ''' Filled by ArrayDN with one entry per row of Matriz, in table order, so a row listed twice
    ''' (800 in MatrizPE100_12) appears twice here.
    ''' </summary>
    Public vectorDN As New List(Of Integer)

    ''' <summary>
    ''' Chooses the plastic table named by TipoDePlastico and points Matriz at it. It reads no rows
    ''' itself, so ArrayDN and Dint must be called after it to see the new table.
    ''' </summary>
    Public Sub AsignaPlasticoaMatriz()

        ' The match is on the whole text, so each Case string must equal what the caller stores in
        ' TipoDePlastico, spaces and double dashes included. There is no Case Else, so text that
        ' matches nothing leaves Matriz on the table it already held. That may be one set by
        ' Equivalente, or Nothing if no table has been chosen yet.
        Select Case TipoDePlastico

            Case "PVC-U -- SDR 41 -- PN6"
                Matriz = MatrizPVCU_6
            Case "PVC-U -- SDR 33 -- PN8"
                Matriz = MatrizPVCU_8

            Case "PVC-U -- SDR 21 -- PN12.5"
                Matriz = MatrizPVCU_12

            Case "PVC-U -- SDR 26 -- PN10"
                Matriz = MatrizPVCU_10

            Case "PVC-U -- SDR 17 -- PN16"
                Matriz = MatrizPVCU_16

            Case "PVC-U -- SDR 13.6 -- PN20"
                Matriz = MatrizPVCU_20

            Case "PVC-U -- SDR 11 -- PN25"
                Matriz = MatrizPVCU_25

            ' The PVC-O texts write the decimal as "PN12,5" and carry a class note in brackets,
            ' while the PVC-U and PE100 texts use "PN12.5". A caller has to supply exactly the
            ' spelling each Case expects.
            Case "PVC-O -- Riego -- PN6 (Clase 315 C=1,6)"
                Matriz = MatrizPVCO_6

            Case "PVC-O -- PN12,5 (Clase 500 C=1,4)"
                Matriz = MatrizPVCO_12

            Case "PVC-O -- PN16 (Clase 500 C=1,4)"
                Matriz = MatrizPVCO_16

            Case "PVC-O -- PN20 (Clase 500 C=1,4)"
                Matriz = MatrizPVCO_20

            Case "PVC-O -- PN25 (Clase 500 C=1,4)"
                Matriz = MatrizPVCO_25

            ' The array names carry the PN, with 12 standing for PN12.5.
            Case "PE100 -- SDR 26 -- PN6"
                Matriz = MatrizPE100_6

            Case "PE100 -- SDR 21 -- PN8"
                Matriz = MatrizPE100_8

            Case "PE100 -- SDR 17 -- PN10"
                Matriz = MatrizPE100_10

            Case "PE100 -- SDR 13.6 -- PN12.5"
                Matriz = MatrizPE100_12

            Case "PE100 -- SDR 11 -- PN16"
                Matriz = MatrizPE100_16

            Case "PE100 -- SDR 9 -- PN20"
                Matriz = MatrizPE100_20

            Case "PE100 -- SDR 7.4 -- PN25"
                Matriz = MatrizPE100_25

            ' PRFV texts put a space before the PN number and use no double dashes. The SN 5000
            ' cases map to arrays named MatrizPRFV_5_ followed by the PN.
            Case "PRFV SN 5000 PN 6"
                Matriz = MatrizPRFV_5_6

            Case "PRFV SN 5000 PN 10"
                Matriz = MatrizPRFV_5_10

            Case "PRFV SN 5000 PN 16"
                Matriz = MatrizPRFV_5_16

            Case "PRFV SN 5000 PN 20"
                Matriz = MatrizPRFV_5_20

            Case "PRFV SN 5000 PN 25"
                Matriz = MatrizPRFV_5_25

            ' For SN 10000 the array names carry only the PN, so MatrizPRFV_6 is the SN 10000 PN 6
            ' table and not an SN 5000 one.
            Case "PRFV SN 10000 PN 6"
                Matriz = MatrizPRFV_6

            Case "PRFV SN 10000 PN 10"
                Matriz = MatrizPRFV_10

            Case "PRFV SN 10000 PN 16"
                Matriz = MatrizPRFV_16

            Case "PRFV SN 10000 PN 20"
                Matriz = MatrizPRFV_20

            Case "PRFV SN 10000 PN 25"
                Matriz = MatrizPRFV_25

        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds vectorDN from the first field of each row of Matriz, in table order, so ArrayDN
    ''' must follow whichever call set Matriz.
    ''' </summary>
    Public Sub ArrayDN()


        ' Clearing first means that a Nothing or empty Matriz leaves vectorDN empty, rather than
        ' still holding the previous table's values.
        vectorDN.Clear()
        Try
            ' AndAlso skips Count when Matriz is Nothing; Count here is the LINQ extension on the
            ' array and equals its Length.
            If Matriz IsNot Nothing AndAlso Matriz.Count > 0 Then
                For Each fila In Matriz
                    ' CInt rounds to the nearest integer, with halves going to even. Whole first
                    ' fields pass unchanged (110.0 gives 110), but the steel table's fractional
                    ' ones change: 219.1 gives 219 and 323.9 gives 324. Rows that repeat are kept,
                    ' so vectorDN can hold the same number twice.
                    vectorDN.Add(CInt(fila.Item1))
                Next
            End If
        Catch ex As Exception
            ' If the loop fails part way, vectorDN keeps the rows added before the failure. The
            ' error is shown in a message box and not rethrown.
            MsgBox("Error en ArrayDN: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Finds the row of Matriz whose first field equals the whole number in s_dn and copies that
    ''' row into the module variables. The second field goes to d_dint and the label to s_serie. The
    ''' four numbers are stored twice: as text in s_Pn and s_rug1 to s_rug3, and as Doubles in
    ''' d_rugAbsP0 to d_rugAbsP2. Matriz has to be set first, normally by AsignaPlasticoaMatriz.
    ''' </summary>
    Public Sub Dint()

        Try
            ' When Matriz is Nothing or empty, nothing is written and every output keeps its
            ' previous value.
            If Matriz IsNot Nothing AndAlso Matriz.Count > 0 Then
                For Each fila In Matriz
                    ' s_dn is parsed again on each row. Integer.Parse accepts only whole-number
                    ' text, so "219.1" raises a FormatException, which the Catch below reports.
                    ' The Integer is widened to Double for the comparison, so "160" matches a
                    ' first field of 160.0 exactly. A fractional first field such as 219.1 can
                    ' never match.
                    If fila.Item1 = Integer.Parse(s_dn) Then
                        d_dint = fila.Item2
                        s_serie = fila.Item3
                        ' CStr formats with the current culture, so 12.5 becomes "12.5" or "12,5"
                        ' depending on the system's decimal separator. The text forms written here
                        ' can therefore differ in format from the Double copies below, though not
                        ' in value.
                        s_Pn = CStr(fila.Item4)
                        s_rug1 = CStr(fila.Item5)
                        s_rug2 = CStr(fila.Item6)
                        s_rug3 = CStr(fila.Item7)
                        ' The Double copies carry the same three values as s_rug1 to s_rug3
                        ' without going through text.
                        d_rugAbsP0 = fila.Item5
                        d_rugAbsP1 = fila.Item6
                        d_rugAbsP2 = fila.Item7
                        ' Exit For keeps the first matching row. In MatrizPE100_12 the two 800
                        ' rows are identical, so the result is the same whichever one is used. If
                        ' no row matches, every output keeps its earlier value.
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            ' The error is shown and not rethrown, so the caller carries on with the outputs as
            ' they were.
            MsgBox("Error en Dint: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Searches a steel, ductile iron or concrete table on its second field and rounds down. It
    ''' reports the last row whose second field is below diPLA, or the first row when none is below
    ''' diPLA. Results go to s_dn (the row's first field as text), d_dint (its second field),
    ''' s_serie and d_rugAbsAFH0..2. Rows must be in ascending order of their second field for the
    ''' reported row to be the nearest one below.
    ''' </summary>
    Public Sub Equivalente(diPLA As Double, ByVal Tabla As String)

        ' dint and dnout hold the best row below diPLA found so far. They start at the first row,
        ' and that is what is reported if the scan ends before any row below diPLA has been seen.
        Dim dintFila, dn, dint, dnout As Double
        ' indice is the position of the row being tested; tamaño is the table length and is used
        ' to detect the last row.
        Dim indice As Integer, tamaño As Integer

        ' An unrecognised Tabla leaves Matriz on its current table, so the search then runs over a
        ' plastic table, or fails on Matriz(0) if Matriz is Nothing. Each recognised name replaces
        ' Matriz, which also changes what ArrayDN and Dint read afterwards.
        Select Case Tabla
            Case "acero"
                Matriz = MatrizAceroHelicosoldado
            Case "fundicion"
                Matriz = MatrizFundicionK9
            Case "hormigon"
                Matriz = MatrizHormigon
        End Select

        ' Matriz(0) is read without a length check and there is no Try here, so an empty table
        ' raises IndexOutOfRangeException in the caller.
        indice = 0 : tamaño = Matriz.Length
        dint = Matriz(0).Item2 : dnout = Matriz(0).Item1
        ' s_serie and the three d_rugAbsAFH values are written for every row visited. They
        ' therefore hold the fields of the row where the scan stopped, which is one past the
        ' reported row when the answer is the nearest row below. In each of the three tables those
        ' fields are the same on every row, so the values still agree with the reported row.
        For Each fila In Matriz
            d_rugAbsAFH0 = fila.Item5
            d_rugAbsAFH1 = fila.Item6
            d_rugAbsAFH2 = fila.Item7
            s_serie = fila.Item3
            dintFila = fila.Item2
            dn = fila.Item1
            ' A first field of 0 ends the scan without writing d_dint or s_dn. None of the three
            ' tables has such a row, so with them this test never ends the scan.
            If fila.Item1 = 0 Then
                Exit For
            End If

            ' Equality passes neither test, so a row equal to diPLA never becomes the answer: 600
            ' on "hormigon" reports 500. If diPLA equals the first row's second field, the next
            ' row ends the scan while dint and dnout still hold the first row, which is reported:
            ' 500 on "hormigon" gives 500.
            If diPLA > dintFila Then
                ' Rows with the same second field each pass this test, so the last of them wins.
                ' On "acero" with diPLA = 180, the rows 181, 183, 185 and 187 all have 175. The
                ' row 187 with 175 is reported once the row 206 with 200 stops the scan.
                dint = dintFila
                dnout = dn
            End If

            If diPLA < dintFila Then
                ' When the first row is already above diPLA there is no row below to report, so
                ' the first row is reported as it is. For example, diPLA = 100 on "fundicion"
                ' gives s_dn "100" and d_dint 106.0.
                If indice = 0 Then
                    d_dint = dintFila
                    ' CStr uses the current culture, so a fractional first field from the steel
                    ' table, such as 219.1, may be written with a comma as its decimal separator.
                    s_dn = CStr(dn)
                    Exit For
                Else
                    ' Worked case: diPLA = 150 on "fundicion" passes the rows from 106.0 up to
                    ' 143.1, leaving dint = 143.1 and dnout = 140. The row with 158.0 at indice 5
                    ' then stops the scan and reports s_dn "140" with d_dint 143.1.
                    d_dint = dint
                    s_dn = CStr(dnout)
                    Exit For
                End If
            End If
            ' Reaching the last index ends the scan after that row is tested, so the last row is
            ' reported when diPLA is above it. With diPLA = 2500 on "hormigon" the result is the
            ' 2000 row.
            If indice = (tamaño - 1) Then
                d_dint = dint
                s_dn = CStr(dnout)
                Exit For
            End If
            ' indice advances only after all the tests, so it always equals the position of the
            ' row just tested and reaches tamaño - 1 on the last row.
            indice = indice + 1
        Next
    End Sub

    ''' <summary>
    ''' Searches the same three tables as Equivalente but rounds up. Rows whose second field is
    ''' below diPLA write their values to s_dn and d_dint as the scan passes them. The first row
    ''' above diPLA overwrites those values and stops the scan. With diPLA = 650 on "hormigon", the
    ''' 500 row and then the 600 row are written, and the 700 row is reported. When no row is above
    ''' diPLA, the last row below stays written: diPLA = 2500 gives the 2000 row.
    ''' </summary>
    Public Sub EquivalenteAjustado(diPLA As Double, ByVal Tabla As String)

        Dim dintFila, dn, dint, dintMayor, inter As Double
        Dim indice As Integer


        ' As in Equivalente, an unknown Tabla keeps the current Matriz, and each known name
        ' repoints Matriz for later ArrayDN and Dint calls. Matriz(0) is never read directly, so
        ' an empty table just leaves every output unchanged. A Nothing Matriz makes For Each throw
        ' a NullReferenceException, which is not caught here.
        Select Case Tabla
            Case "acero"
                Matriz = MatrizAceroHelicosoldado
            Case "fundicion"
                Matriz = MatrizFundicionK9
            Case "hormigon"
                Matriz = MatrizHormigon
        End Select

        indice = 0
        For Each fila In Matriz

            ' These four are overwritten on every row visited, so they hold the fields of the last
            ' row looked at. Within each of the three tables they are the same on every row.
            d_rugAbsAFH0 = fila.Item5
            d_rugAbsAFH1 = fila.Item6
            d_rugAbsAFH2 = fila.Item7
            s_serie = fila.Item3
            dintFila = fila.Item2
            dn = fila.Item1

            ' Unlike in Equivalente, s_dn and d_dint are written straight away for each row below
            ' diPLA. If the scan ends without finding a row above, the outputs are therefore those
            ' of the last row below.
            If diPLA > dintFila Then
                dint = dintFila
                s_dn = CStr(dn)
                d_dint = dint
            End If

            ' A row equal to diPLA passes neither test and is skipped. On "hormigon", diPLA = 600
            ' reports 700, and diPLA = 500 reports 600, because the first row is passed over and
            ' the next one is above. diPLA = 2000 leaves the 1800 row written.
            If diPLA < dintFila Then
                If indice = 0 Then
                    ' This branch reports the current row and ends the scan. With diPLA = 150 on
                    ' "fundicion", the rows up to 143.1 are written first, then the 150 row with
                    ' 158.0 replaces them, giving s_dn "150" and d_dint 158.0.
                    d_dint = dintFila
                    s_dn = CStr(dn)
                    Exit For
                Else
                    indice = indice + 1
                    dintMayor = dintFila
                    inter = Math.Abs(dintFila - dint)
                    If Math.Abs(dintFila - dintMayor) < inter Then
                        s_dn = CStr(dintFila)
                        d_dint = dintMayor
                    End If
                    If dintFila = inter Then
                        s_dn = CStr(dintFila)
                        d_dint = dintMayor
                        Exit For
                    End If
                    Exit For

                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Selected by "PVC-U -- SDR 41 -- PN6". Twenty rows, first fields 110 to 1000, all whole
    ''' numbers, so Dint's integer match can reach each one. Every row has the same label, fourth
    ''' field 6.0 and trailing values 0.003, 0.025 and 0.06, so in this table only d_dint depends on
    ''' the row found.
    ''' </summary>
    Public MatrizPVCU_6() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 104.6, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 118.8, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 133.0, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 152.0, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 171.2, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 190.2, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 214.0, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 237.6, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 266.2, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 299.6, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 337.6, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 380.4, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 428.0, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 475.4, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 532.6, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 599.2, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 675.2, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 760.8, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(900.0, 856.0, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(1000.0, 951.0, "PVC-U SDR 41 PN6", 6.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Selected by "PVC-U -- SDR 33 -- PN8". It has the same twenty first fields as MatrizPVCU_6,
    ''' with a smaller second field in each row: 103.2 here against 104.6 there for 110. The fourth
    ''' field is 8.0.
    ''' </summary>
    Public MatrizPVCU_8() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 103.2, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 117.2, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 131.4, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 150.2, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 169.0, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 187.6, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 211.2, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 234.6, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 262.8, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 295.6, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 333.2, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 375.4, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 422.4, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 469.4, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 525.6, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 591.4, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 666.4, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 751.0, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(900.0, 844.8, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06),
        Tuple.Create(1000.0, 938.8, "PVC-U SDR 33 PN8", 8.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Eighteen rows ending at 800, so Dint finds no row here for 900 or 1000 and leaves its
    ''' outputs unchanged. The second fields match MatrizPE100_6 up to 280; from 315 they differ
    ''' slightly, 290.8 here against 291.2 there.
    ''' </summary>
    Public MatrizPVCU_10() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 101.6, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 115.4, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 129.2, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 147.6, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 166.2, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 184.6, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 207.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 230.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 258.6, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 290.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 327.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 369.4, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 415.6, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 461.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 517.2, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 581.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 655.6, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 738.8, "PVC-U SDR 26 PN10", 10.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Selected by "PVC-U -- SDR 21 -- PN12.5". The array name uses 12, while the fourth field
    ''' holds 12.5, which Dint turns into s_Pn. Sixteen rows, 110 to 630, with second fields equal
    ''' to those of MatrizPE100_8 over the same range.
    ''' </summary>
    Public MatrizPVCU_12() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 99.4, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 113.0, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 126.6, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 144.6, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 162.8, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 180.8, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 203.4, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 226.2, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 253.2, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 285.0, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 321.2, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 361.8, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 407.0, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 452.2, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 506.6, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 570.0, "PVC-U SDR 21 PN12.5", 12.5, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Fourteen rows, 110 to 500, fourth field 16.0. The second fields match MatrizPE100_10 row for
    ''' row over that range.
    ''' </summary>
    Public MatrizPVCU_16() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 96.8, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 110.2, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 123.4, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 141.0, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 158.6, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 176.2, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 198.2, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 220.4, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 246.8, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 277.6, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 312.8, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 352.6, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 396.6, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 440.6, "PVC-U SDR 17 PN16", 16.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Fourteen rows, 110 to 500. The second fields are the same as in MatrizPE100_12 over that
    ''' range, but the fourth fields differ: 20.0 here, 12.5 there.
    ''' </summary>
    Public MatrizPVCU_20() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 93.8, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 106.6, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 119.4, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 136.4, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 153.4, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 170.6, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 191.8, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 213.2, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 238.8, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 268.6, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 302.8, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 341.2, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 383.8, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 426.4, "PVC-U SDR 13.6 PN20", 20.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' The shortest plastic table: six rows, 110 to 200. ArrayDN yields six entries, and any s_dn
    ''' above 200 finds no row in Dint. The second fields match the first six rows of
    ''' MatrizPE100_16.
    ''' </summary>
    Public MatrizPVCU_25() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 90.0, "PVC-U SDR 11 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 102.2, "PVC-U SDR 11 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 114.6, "PVC-U SDR 11 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 130.8, "PVC-U SDR 11 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 147.2, "PVC-U SDR 11 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 163.6, "PVC-U SDR 11 PN25", 25.0, 0.003, 0.025, 0.06)
    }

    ''' <summary>
    ''' Eight rows with gaps: 180, 225, 280 and 355 are missing, so Dint with s_dn "180" leaves the
    ''' outputs of any earlier lookup in place. The label has two spaces after PVC-O, and s_serie
    ''' receives it exactly as written.
    ''' </summary>
    Public MatrizPVCO_6() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 104.1, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 118.2, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 132.8, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 152.1, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 190.1, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 237.6, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 299.4, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 380.2, "PVC-O  riego PN6", 6.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Twenty-two rows, 110 to 1200, fourth field 12.5. The second fields are larger than the PVC-U
    ''' ones for the same first field: 106.0 here against 99.4 in MatrizPVCU_12 for 110.
    ''' </summary>
    Public MatrizPVCO_12() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 106.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 120.6, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 135.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 154.4, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 173.6, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 193.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 217.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 241.2, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 270.2, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 304.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 342.6, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 386.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 434.2, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 482.4, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 540.4, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 608.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 685.2, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 772.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(900.0, 868.6, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(1000.0, 965.0, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(1100.0, 1061.4, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06),
        Tuple.Create(1200.0, 1157.8, "PVC-O  Clase 500 PN12.5", 12.5, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Same 22 first fields as MatrizPVCO_12, fourth field 16.0. The second fields are slightly
    ''' smaller, 105.2 for 110 against 106.0 there.
    ''' </summary>
    Public MatrizPVCO_16() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 105.2, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 119.4, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 133.8, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 153.0, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 172.0, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 191.2, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 215.0, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 239.0, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 267.6, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 301.2, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 339.4, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 382.4, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 430.2, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 478.0, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 535.4, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 602.4, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 679.2, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 765.2, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(900.0, 860.8, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(1000.0, 956.6, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(1100.0, 1052.0, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06),
        Tuple.Create(1200.0, 1147.6, "PVC-O  Clase 500 PN16", 16.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Twenty-two rows, 110 to 1200, fourth field 20.0. The row layout and the trailing three
    ''' values are the same as in the other PVC-O tables.
    ''' </summary>
    Public MatrizPVCO_20() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 103.8, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 118.0, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 132.2, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 151.2, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 170.0, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 189.0, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 212.6, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 236.2, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 264.6, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 297.6, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 335.4, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 378.0, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 425.2, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 472.6, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 529.2, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 595.4, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 671.6, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 756.8, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(900.0, 851.4, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(1000.0, 946.0, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(1100.0, 1040.4, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06),
        Tuple.Create(1200.0, 1135.2, "PVC-O  Clase 500 PN20", 20.0, 0.003, 0.025, 0.06)
    }
    ''' <summary>
    ''' Twenty-two rows, fourth field 25.0. The second fields drop further, to 102.4 for 110 and
    ''' 1117.2 for 1200. The trailing three values are the same as in the other PVC tables.
    ''' </summary>
    Public MatrizPVCO_25() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 102.4, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(125.0, 116.4, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(140.0, 130.4, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(160.0, 149.0, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(180.0, 167.6, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(200.0, 186.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(225.0, 209.6, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(250.0, 232.8, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(280.0, 260.8, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(315.0, 293.4, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(355.0, 330.6, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(400.0, 372.6, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(450.0, 419.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(500.0, 465.8, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(560.0, 521.6, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(630.0, 586.8, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(710.0, 661.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(800.0, 745.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(900.0, 838.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(1000.0, 931.4, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(1100.0, 1024.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06),
        Tuple.Create(1200.0, 1117.2, "PVC-O  Clase 500 PN25", 25.0, 0.003, 0.025, 0.06)
    }


    ''' <summary>
    ''' Twenty-four rows, with the 800 row listed twice and identical in every field. ArrayDN
    ''' therefore puts 800 in vectorDN twice, while Dint stops at the first copy and gets the same
    ''' values. PE100 rows use 0.003, 0.015 and 0.04 as their last three fields, unlike the PVC
    ''' tables.
    ''' </summary>
    Public MatrizPE100_12() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 93.8, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 106.6, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 119.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 136.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 153.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 170.6, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 191.8, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 213.2, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 238.8, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 268.6, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 302.8, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 341.2, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 383.8, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(500.0, 426.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(560.0, 477.6, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(630.0, 537.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(710.0, 605.6, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(800.0, 682.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(800.0, 682.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(900.0, 767.8, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(1000.0, 853.0, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(1200.0, 1023.6, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(1400.0, 1194.4, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04),
        Tuple.Create(1600.0, 1365.0, "PE100 SDR 13.6 PN12.5", 12.5, 0.003, 0.015, 0.04)
    }
    ''' <summary>
    ''' Twenty-six rows reaching 2250, the largest first field in the module, shared with
    ''' MatrizPE100_8. Up to 280 the second fields equal those of MatrizPVCU_10.
    ''' </summary>
    Public MatrizPE100_6() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 101.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 115.4, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 129.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 147.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 166.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 184.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 207.8, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 230.8, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 258.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 291.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 328.0, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 369.8, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 415.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(500.0, 461.8, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(560.0, 517.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(630.0, 581.8, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(710.0, 655.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(800.0, 738.8, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(900.0, 831.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(1000.0, 923.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(1200.0, 1108.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(1400.0, 1293.0, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(1600.0, 1477.6, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(1800.0, 1662.4, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(2000.0, 1847.2, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04),
        Tuple.Create(2250.0, 2078.0, "PE100 SDR 26 PN6", 6.0, 0.003, 0.015, 0.04)
    }
    ''' <summary>
    ''' Selected by "PE100 -- SDR 21 -- PN8". Twenty-six rows, 110 to 2250. Up to 630 the second
    ''' fields equal those of MatrizPVCU_12.
    ''' </summary>
    Public MatrizPE100_8() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 99.4, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 113.0, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 126.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 144.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 162.8, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 180.8, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 203.4, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 226.2, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 253.2, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 285.0, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 321.2, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 361.8, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 407.0, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(500.0, 452.2, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(560.0, 506.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(630.0, 570.0, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(710.0, 642.2, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(800.0, 723.0, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(900.0, 814.2, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(1000.0, 904.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(1200.0, 1085.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(1400.0, 1266.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(1600.0, 1447.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(1800.0, 1628.4, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(2000.0, 1809.4, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04),
        Tuple.Create(2250.0, 2035.6, "PE100 SDR 21 PN8", 8.0, 0.003, 0.015, 0.04)
    }
    ''' <summary>
    ''' Twenty-five rows ending at 2000 instead of 2250, so the 2250 found in the PE100 PN6 and PN8
    ''' tables has no row here.
    ''' </summary>
    Public MatrizPE100_10() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 96.8, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 110.2, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 123.4, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 141.0, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 158.6, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 176.2, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 198.2, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 220.4, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 246.8, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 277.6, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 312.8, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 352.6, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 396.6, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(500.0, 440.6, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(560.0, 493.6, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(630.0, 555.2, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(710.0, 625.8, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(800.0, 705.2, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(900.0, 793.4, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(1000.0, 881.4, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(1200.0, 1057.8, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(1400.0, 1234.0, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(1600.0, 1410.4, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(1800.0, 1586.8, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04),
        Tuple.Create(2000.0, 1763.0, "PE100 SDR 17 PN10", 10.0, 0.003, 0.015, 0.04)
    }
    ''' <summary>
    ''' Sixteen rows, 110 to 630, fourth field 16.0. Its first six rows share their second fields
    ''' with MatrizPVCU_25.
    ''' </summary>
    Public MatrizPE100_16() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 90.0, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 102.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 114.6, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 130.8, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 147.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 163.6, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 184.0, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 204.6, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 229.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 257.8, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 290.4, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 327.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 368.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(500.0, 409.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(560.0, 458.2, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04),
        Tuple.Create(630.0, 515.6, "PE100 SDR 11 PN16", 16.0, 0.003, 0.015, 0.04)
    }
    ''' <summary>
    ''' Fourteen rows, 110 to 500, fourth field 20.0, with the PE100 trailing values.
    ''' </summary>
    Public MatrizPE100_20() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 85.4, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 97.0, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 108.6, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 124.2, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 139.8, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 155.2, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 174.6, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 194.2, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 217.4, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 244.6, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 275.6, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 310.6, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 350.0, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04),
        Tuple.Create(500.0, 388.4, "PE100 SDR 9 PN20", 20.0, 0.003, 0.015, 0.04)
    }
    ''' <summary>
    ''' Thirteen rows, 110 to 450. The second fields run from 79.8 to 327.0, the smallest of the
    ''' PE100 tables for each first field.
    ''' </summary>
    Public MatrizPE100_25() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(110.0, 79.8, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(125.0, 90.8, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(140.0, 101.6, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(160.0, 116.2, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(180.0, 130.8, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(200.0, 145.2, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(225.0, 163.4, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(250.0, 181.6, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(280.0, 203.4, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(315.0, 228.8, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(355.0, 258.0, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(400.0, 290.6, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04),
        Tuple.Create(450.0, 327.0, "PE100 SDR 7.4 PN25", 25.0, 0.003, 0.015, 0.04)
    }

    ''' <summary>
    ''' Twenty-one rows, 300 to 2200: 350 sits between 300 and 400, then the steps are 100. The
    ''' second fields exceed the first up to 500 (310.7 for 300) and fall below it from 600 (592.0),
    ''' yet they still rise row by row. PRFV rows use 0.01, 0.04 and 0.1 as their trailing values.
    ''' </summary>
    Public MatrizPRFV_5_6() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 310.7, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 360.6, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 409.6, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 508.5, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 592.0, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 690.0, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 788.3, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 886.8, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 984.9, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1083.1, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1181.5, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1279.8, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1378.1, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1476.5, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1574.7, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1673.2, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1771.4, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1869.7, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1968.2, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2066.5, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2164.8, "PRFV SN 5000 PN6", 6.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Same 21 first fields as MatrizPRFV_5_6, fourth field 10.0. The second fields are a little
    ''' larger: 312.8 against 310.7 for 300.
    ''' </summary>
    Public MatrizPRFV_5_10() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 312.8, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 363.3, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 412.9, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 512.9, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 597.5, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 696.8, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 796.1, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 895.1, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 994.3, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1093.6, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1192.8, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1292.1, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1391.5, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1490.7, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1589.9, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1689.2, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1788.5, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1887.8, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1987.0, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2086.3, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2185.6, "PRFV SN 5000 PN10", 10.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Twenty-one rows, fourth field 16.0. The second fields run from 313.4 for 300 to 2191.2 for
    ''' 2200.
    ''' </summary>
    Public MatrizPRFV_5_16() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 313.4, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 364.0, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 413.7, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 513.8, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 598.6, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 698.1, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 797.7, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 897.2, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 996.7, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1096.3, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1195.8, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1295.4, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1394.9, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1494.4, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1594.0, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1693.5, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1793.1, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1892.6, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1992.1, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2091.7, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2191.2, "PRFV SN 5000 PN16", 16.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Twenty-one rows, fourth field 20.0. The 300 row has 314.5, the same value as in
    ''' MatrizPRFV_5_25.
    ''' </summary>
    Public MatrizPRFV_5_20() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 314.5, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 365.2, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 414.7, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 515.1, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 599.9, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 699.5, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 799.1, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 898.7, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 998.3, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1097.9, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1197.5, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1297.1, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1396.7, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1496.3, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1595.9, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1695.5, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1795.1, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1894.7, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1994.3, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2093.9, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2193.5, "PRFV SN 5000 PN20", 20.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Twenty-one rows, fourth field 25.0, with second fields from 314.5 to 2194.1.
    ''' </summary>
    Public MatrizPRFV_5_25() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 314.5, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 365.1, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 414.8, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 515.2, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 600.1, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 699.7, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 799.3, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 899.0, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 998.6, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1098.2, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1197.8, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1297.5, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1397.1, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1496.7, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1596.4, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1696.0, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1795.6, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1895.2, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1994.9, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2094.5, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2194.1, "PRFV SN 5000 PN25", 25.0, 0.01, 0.04, 0.1)
    }

    ''' <summary>
    ''' Twenty-four rows starting at 150, three more than each SN 5000 table. From 300 upward its
    ''' second fields are exactly those of MatrizPRFV_5_6.
    ''' </summary>
    Public MatrizPRFV_6() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(150.0, 158.8, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(200.0, 208.9, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(250.0, 258.3, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(300.0, 310.7, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 360.6, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 409.6, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 508.5, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 592.0, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 690.0, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 788.3, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 886.8, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 984.9, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1083.1, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1181.5, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1279.8, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1378.1, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1476.5, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1574.7, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1673.2, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1771.4, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1869.7, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1968.2, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2066.5, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2164.8, "PRFV SN 10000 PN6", 6.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' The second fields are identical to MatrizPRFV_6 on all 24 rows; only the label and the
    ''' fourth field 10.0 differ. Dint therefore gives the same d_dint from either table.
    ''' </summary>
    Public MatrizPRFV_10() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(150.0, 158.8, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(200.0, 208.9, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(250.0, 258.3, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(300.0, 310.7, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 360.6, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 409.6, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 508.5, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 592.0, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 690.0, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 788.3, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 886.8, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 984.9, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1083.1, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1181.5, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1279.8, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1378.1, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1476.5, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1574.7, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1673.2, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1771.4, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1869.7, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1968.2, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2066.5, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2164.8, "PRFV SN 10000 PN10", 10.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Twenty-four rows. The 150, 200 and 250 rows repeat MatrizPRFV_6; from 300 the second fields
    ''' are slightly larger, 311.0 against 310.7.
    ''' </summary>
    Public MatrizPRFV_16() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(150.0, 158.8, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(200.0, 208.9, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(250.0, 258.3, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(300.0, 311.0, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 361.2, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 410.5, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 510.0, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 593.9, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 692.7, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 791.5, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 890.2, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 988.9, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1087.7, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1186.4, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1285.2, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1383.9, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1482.7, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1581.4, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1680.2, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1778.9, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1877.7, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1976.4, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2075.2, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2173.9, "PRFV SN 10000 PN16", 16.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Twenty-one rows starting at 300, so an s_dn of 150, 200 or 250 finds no row here, although
    ''' the lower-PN SN 10000 tables have those rows.
    ''' </summary>
    Public MatrizPRFV_20() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 312.3, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 362.6, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 411.8, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 511.4, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 595.7, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 694.5, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 793.4, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 892.3, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 991.2, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1090.1, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1189.0, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1287.8, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1386.7, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1485.6, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1584.4, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1683.3, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1782.2, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1881.1, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1980.0, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2078.9, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2177.8, "PRFV SN 10000 PN20", 20.0, 0.01, 0.04, 0.1)
    }
    ''' <summary>
    ''' Twenty-one rows, 300 to 2200, fourth field 25.0, with second fields from 312.5 to 2179.6.
    ''' </summary>
    Public MatrizPRFV_25() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(300.0, 312.5, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(350.0, 362.7, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(400.0, 412.1, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(500.0, 511.8, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(600.0, 596.1, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(700.0, 695.1, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(800.0, 794.0, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(900.0, 893.0, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1000.0, 992.0, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1100.0, 1090.9, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1200.0, 1189.9, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1300.0, 1288.9, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1400.0, 1387.8, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1500.0, 1486.8, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1600.0, 1585.8, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1700.0, 1684.7, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1800.0, 1783.7, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(1900.0, 1882.7, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(2000.0, 1981.6, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(2100.0, 2080.6, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1),
        Tuple.Create(2200.0, 2179.6, "PRFV SN 10000 PN25", 25.0, 0.01, 0.04, 0.1)
    }

    ''' <summary>
    ''' Searched by Equivalente and EquivalenteAjustado when Tabla is "acero". The first field
    ''' repeats across rows with different second fields, for example 114.0 four times and 508.0
    ''' eight times. In groups such as 181 to 187, the second field repeats instead, with 175.0 four
    ''' times. The second fields never decrease down the table, which the search depends on. The row
    ''' 323.9 with 317.9 appears twice. Fractional first fields such as 219.1 reach s_dn as text
    ''' with a decimal part.
    ''' </summary>
    Public MatrizAceroHelicosoldado() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(114.0, 97.3, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(114.0, 102.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(114.0, 107.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(114.0, 109.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(141.0, 117.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(141.0, 122.1, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(141.0, 134.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(141.0, 135.5, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(168.0, 156.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(168.0, 158.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(168.0, 160.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(168.0, 162.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(181.0, 175.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(183.0, 175.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(185.0, 175.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(187.0, 175.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(206.0, 200.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(208.0, 200.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(210.0, 200.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(212.0, 200.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(219.1, 207.1, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(219.1, 209.1, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(219.1, 211.1, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(219.1, 213.1, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(231.0, 225.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(233.0, 225.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(235.0, 225.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(237.0, 225.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(256.0, 250.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(258.0, 250.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(260.0, 250.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(262.0, 250.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(273.0, 261.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(273.0, 263.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(273.0, 265.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(273.0, 267.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(323.9, 307.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(323.9, 309.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(323.9, 313.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(323.9, 315.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(323.9, 317.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(323.9, 317.9, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(355.6, 339.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(355.6, 341.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(355.6, 343.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(355.6, 345.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(355.6, 347.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(355.6, 349.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 386.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 390.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 392.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 394.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 396.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 398.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(406.4, 400.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 437.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 441.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 443.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 445.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 447.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 449.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(457.2, 451.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 484.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 488.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 492.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 494.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 496.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 498.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 500.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(508.0, 502.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 534.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 538.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 542.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 544.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 546.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 548.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(558.8, 550.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 585.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 589.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 593.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 595.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 597.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 599.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(609.6, 601.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(660.4, 636.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(660.4, 640.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(660.4, 644.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(660.4, 646.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(660.4, 648.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(660.4, 650.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(711.2, 687.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(711.2, 691.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(711.2, 695.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(711.2, 697.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(711.2, 699.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(711.2, 701.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(762.0, 738.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(762.0, 742.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(762.0, 746.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(762.0, 748.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(762.0, 750.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(762.0, 752.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(812.8, 788.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(812.8, 792.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(812.8, 796.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(812.8, 798.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(812.8, 800.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(812.8, 802.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(863.6, 839.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(863.6, 843.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(863.6, 847.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(863.6, 849.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(863.6, 851.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(863.6, 853.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(914.4, 890.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(914.4, 894.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(914.4, 898.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(914.4, 900.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(914.4, 902.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(914.4, 904.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(965.2, 941.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(965.2, 945.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(965.2, 949.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(965.2, 951.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(965.2, 953.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(965.2, 955.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1016.0, 984.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1016.0, 990.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1016.0, 992.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1016.0, 993.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1016.0, 996.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1016.0, 997.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1067.0, 1032.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1067.0, 1038.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1067.0, 1043.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1067.0, 1046.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1067.0, 1049.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1067.0, 1052.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1118.0, 1083.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1118.0, 1089.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1118.0, 1094.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1118.0, 1097.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1118.0, 1100.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1118.0, 1103.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1168.0, 1133.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1168.0, 1139.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1168.0, 1144.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1168.0, 1147.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1168.0, 1150.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1168.0, 1153.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1219.0, 1184.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1219.0, 1190.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1219.0, 1195.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1219.0, 1198.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1219.0, 1201.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1219.0, 1204.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1270.0, 1235.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1270.0, 1241.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1270.0, 1246.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1270.0, 1249.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1270.0, 1252.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1270.0, 1255.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1321.0, 1286.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1321.0, 1292.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1321.0, 1297.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1321.0, 1300.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1321.0, 1303.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1321.0, 1306.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1422.0, 1387.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1422.0, 1393.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1422.0, 1398.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1422.0, 1401.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1422.0, 1404.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1422.0, 1407.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1524.0, 1489.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1524.0, 1495.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1524.0, 1500.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1524.0, 1503.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1524.0, 1506.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1524.0, 1509.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1626.0, 1591.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1626.0, 1597.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1626.0, 1602.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1626.0, 1605.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1626.0, 1608.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1626.0, 1611.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1727.0, 1692.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1727.0, 1698.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1727.0, 1703.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1727.0, 1706.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1727.0, 1709.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1727.0, 1712.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1829.0, 1794.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1829.0, 1800.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1829.0, 1805.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1829.0, 1808.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1829.0, 1811.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1829.0, 1814.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1930.0, 1895.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1930.0, 1901.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1930.0, 1906.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1930.0, 1909.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1930.0, 1912.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(1930.0, 1915.8, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(2032.0, 1997.0, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(2032.0, 2003.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(2032.0, 2008.2, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(2032.0, 2011.4, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(2032.0, 2014.6, "Acero", 25.0, 0.075, 0.85, 2.0),
        Tuple.Create(2032.0, 2017.8, "Acero", 25.0, 0.075, 0.85, 2.0)
    }

    ''' <summary>
    ''' Searched when Tabla is "fundicion". Twenty-seven rows whose second fields all exceed the
    ''' first (106.0 for 100) and never decrease, with the 1000 row listed twice alike. Unlike the
    ''' other tables, the fourth field changes from row to row (85.0 for 100, 30.0 from 1000 on);
    ''' the equivalence searches do not read it.
    ''' </summary>
    Public MatrizFundicionK9() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(100.0, 106.0, "Fundición dúctil", 85.0, 0.12, 1.075, 2.5),
        Tuple.Create(110.0, 112.8, "Fundición dúctil", 25.0, 0.12, 1.075, 2.5),
        Tuple.Create(125.0, 128.0, "Fundición dúctil", 85.0, 0.12, 1.075, 2.5),
        Tuple.Create(125.0, 132.0, "Fundición dúctil", 85.0, 0.12, 1.075, 2.5),
        Tuple.Create(140.0, 143.1, "Fundición dúctil", 85.0, 0.12, 1.075, 2.5),
        Tuple.Create(150.0, 158.0, "Fundición dúctil", 79.0, 0.12, 1.075, 2.5),
        Tuple.Create(160.0, 163.3, "Fundición dúctil", 85.0, 0.12, 1.075, 2.5),
        Tuple.Create(200.0, 209.4, "Fundición dúctil", 62.0, 0.12, 1.075, 2.5),
        Tuple.Create(250.0, 260.4, "Fundición dúctil", 54.0, 0.12, 1.075, 2.5),
        Tuple.Create(300.0, 311.6, "Fundición dúctil", 49.0, 0.12, 1.075, 2.5),
        Tuple.Create(350.0, 362.6, "Fundición dúctil", 45.0, 0.12, 1.075, 2.5),
        Tuple.Create(400.0, 412.8, "Fundición dúctil", 42.0, 0.12, 1.075, 2.5),
        Tuple.Create(450.0, 462.8, "Fundición dúctil", 40.0, 0.12, 1.075, 2.5),
        Tuple.Create(500.0, 514.0, "Fundición dúctil", 38.0, 0.12, 1.075, 2.5),
        Tuple.Create(600.0, 615.2, "Fundición dúctil", 36.0, 0.12, 1.075, 2.5),
        Tuple.Create(700.0, 716.4, "Fundición dúctil", 34.0, 0.12, 1.075, 2.5),
        Tuple.Create(800.0, 818.6, "Fundición dúctil", 32.0, 0.12, 1.075, 2.5),
        Tuple.Create(900.0, 919.8, "Fundición dúctil", 31.0, 0.12, 1.075, 2.5),
        Tuple.Create(1000.0, 1021.0, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1000.0, 1021.0, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1100.0, 1123.2, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1200.0, 1224.4, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1400.0, 1427.8, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1500.0, 1529.0, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1600.0, 1630.2, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(1800.0, 1833.6, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5),
        Tuple.Create(2000.0, 2037.0, "Fundición dúctil", 30.0, 0.12, 1.075, 2.5)
    }
    ''' <summary>
    ''' Searched when Tabla is "hormigon". Fifteen rows, 500 to 2000, in which both fields are
    ''' equal, so the examples in Equivalente read the same for either field. Since equal rows are
    ''' skipped, Equivalente reports the 500 row for any diPLA up to and including 600.
    ''' EquivalenteAjustado, by contrast, reports 600 for diPLA = 500.
    ''' </summary>
    Public MatrizHormigon() As Tuple(Of Double, Double, String, Double, Double, Double, Double) = {
        Tuple.Create(500.0, 500.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(600.0, 600.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(700.0, 700.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(800.0, 800.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(900.0, 900.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1000.0, 1000.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1100.0, 1100.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1200.0, 1200.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1250.0, 1250.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1300.0, 1300.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1400.0, 1400.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1500.0, 1500.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1600.0, 1600.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(1800.0, 1800.0, "Hormigón", 25.0, 0.25, 1.25, 3.0),
        Tuple.Create(2000.0, 2000.0, "Hormigón", 25.0, 0.25, 1.25, 3.0)
    }

End Module
