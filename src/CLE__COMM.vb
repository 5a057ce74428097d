Imports Npgsql

''' <summary>
''' The database of the program, shared by the menu and the entities: queries, saving of the changes
''' of a DataTable, the counters and the lookup tables.
''' </summary>
Public Class CLE__COMM

    ''' <summary>
    ''' The lookup tables: number, zoom name, table, code column, description column,
    ''' the column that CLE__PATB.strTipo filters on, and S for a text code or N for a number.
    ''' </summary>
    Private Shared ReadOnly Tabelle() As String = {
        "1|ZOOMANAGRA|ANAGRA|an_conto|an_descr1||N",
        "2|ZOOMDESTDIV|DESTDIV|dd_coddest|dd_nomdest||N",
        "3|ZOOMTABZONE|TABZONE|tb_codzone|tb_deszone||N",
        "4|ZOOMTABCATE|TABCATE|tb_codcate|tb_descate||N",
        "5|ZOOMTABCAGE|TABCAGE|tb_codcage|tb_descage||N",
        "6|ZOOMTABCANA|TABCANA|tb_codcana|tb_descana||N",
        "7|ZOOMTABCPTR|TABCPTR|tb_codcptr|tb_descptr||N",
        "8|ZOOMTABPART|TABPART|tb_codpart|tb_despart||N",
        "9|ZOOMTABPERV|TABPERV|tb_codperv|tb_desperv||N",
        "10|ZOOMTABLING|TABLING|tb_codling|tb_desling||N",
        "11|ZOOMTABLIST|TABLIST|tb_codlist|tb_deslist||N",
        "12|ZOOMTABCSCL|TABCSCL|tb_codcscl|tb_descscl||N",
        "13|ZOOMTABCAMP|TABCAMP|tb_codcamp|tb_descamp||N",
        "14|ZOOMLEADS|LEADS|le_codlead|le_descr1||N",
        "15|ZOOMTABSTCO|TABSTCO|tb_codstco|tb_desstco|tb_tipo|N",
        "16|ZOOMTABPAGA|TABPAGA|tb_codpaga|tb_despaga||N",
        "17|ZOOMTABPORT|TABPORT|tb_codport|tb_desport||S",
        "18|ZOOMCOMUNI|COMUNI|co_codcomu|co_denom||S",
        "19|ZOOMOPERAT|OPERAT|op_nome|op_descr||S",
        "124|ZOOMTABCONT|TABCONT|tb_codcont|tb_descont||N",
        "249|ZOOMTABRUAZ|TABRUAZ|tb_codruaz|tb_desruaz||S",
        "264|ZOOMTABSTAT|TABSTAT|tb_codstat|tb_desstat||S"}

    Public ReadOnly strConnessione As String

    Public Sub New(ByVal strConnessione As String)
        Me.strConnessione = strConnessione
    End Sub

    ''' <summary>The lookup table named by its number, its zoom or its own name: number, zoom, table, code, description, type column, S or N.</summary>
    Public Shared Function InfoTabella(ByVal strChiave As String) As String()
        For Each s As String In Tabelle
            Dim a() As String = s.Split("|"c)
            If a(0) = strChiave OrElse String.Equals(a(1), strChiave, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(a(2), strChiave, StringComparison.OrdinalIgnoreCase) Then Return a
        Next
        Return Nothing
    End Function

    Private Function Comando(ByVal cn As NpgsqlConnection, ByVal strSQL As String, ByVal valori() As Object) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand(strSQL, cn)
        For i As Integer = 0 To valori.Length - 1
            cmd.Parameters.AddWithValue("p" & i, If(valori(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>The rows of a query whose values are the parameters @p0, @p1, ...</summary>
    Public Overridable Function Leggi(ByVal strSQL As String, ByVal ParamArray valori() As Object) As DataTable
        Dim dt As New DataTable
        Using cn As New NpgsqlConnection(strConnessione)
            cn.Open()
            Using da As New NpgsqlDataAdapter(Comando(cn, strSQL, valori))
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Public Overridable Function Esegui(ByVal strSQL As String, ByVal ParamArray valori() As Object) As Integer
        Using cn As New NpgsqlConnection(strConnessione)
            cn.Open()
            Return Comando(cn, strSQL, valori).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Writes the added, changed and deleted rows of dt to the table strTabella, keyed by the columns
    ''' chiavi, in one transaction, and accepts them. Columns xx_ are descriptions, not stored.
    ''' </summary>
    Public Overridable Sub SalvaTabella(ByVal dt As DataTable, ByVal strTabella As String, ByVal ParamArray chiavi() As String)
        Dim colonne As New List(Of String)
        For Each c As DataColumn In dt.Columns
            If Not c.ColumnName.StartsWith("xx_") Then colonne.Add(c.ColumnName)
        Next
        Using cn As New NpgsqlConnection(strConnessione)
            cn.Open()
            Using tr As NpgsqlTransaction = cn.BeginTransaction()
                For Each dr As DataRow In dt.Rows
                    Dim valori As New List(Of Object)
                    Dim strSQL As String
                    Select Case dr.RowState
                        Case DataRowState.Added
                            For Each c As String In colonne
                                valori.Add(dr(c))
                            Next
                            strSQL = "INSERT INTO " & strTabella & " (" & String.Join(", ", colonne) & ") VALUES (" & String.Join(", ", colonne.Select(Function(c, i) "@p" & i)) & ")"
                        Case DataRowState.Modified
                            For Each c As String In colonne
                                valori.Add(dr(c))
                            Next
                            strSQL = "UPDATE " & strTabella & " SET " & String.Join(", ", colonne.Select(Function(c, i) c & " = @p" & i)) & Dove(dr, chiavi, valori)
                        Case DataRowState.Deleted
                            strSQL = "DELETE FROM " & strTabella & Dove(dr, chiavi, valori)
                        Case Else
                            Continue For
                    End Select
                    Dim cmd As NpgsqlCommand = Comando(cn, strSQL, valori.ToArray)
                    cmd.Transaction = tr
                    cmd.ExecuteNonQuery()
                Next
                tr.Commit()
            End Using
        End Using
        dt.AcceptChanges()
    End Sub

    ''' <summary>The WHERE clause on the original key values of a row, appending them to valori.</summary>
    Private Function Dove(ByVal dr As DataRow, ByVal chiavi() As String, ByVal valori As List(Of Object)) As String
        Dim parti As New List(Of String)
        For Each k As String In chiavi
            parti.Add(k & " = @p" & valori.Count)
            valori.Add(dr(k, DataRowVersion.Original))
        Next
        Return " WHERE " & String.Join(" AND ", parti)
    End Function

    ''' <summary>A new row of dt with empty values: "" for text, 0 for numbers, 01/01/1900 for dates.</summary>
    Public Shared Function NuovaRiga(ByVal dr As DataRow) As DataRow
        For Each c As DataColumn In dr.Table.Columns
            If c.DataType Is GetType(String) Then
                dr(c) = ""
            ElseIf c.DataType Is GetType(Date) Then
                dr(c) = NTSCDate("")
            Else
                dr(c) = 0
            End If
        Next
        Return dr
    End Function

    ''' <summary>The next number of the counter strTipo, not yet taken.</summary>
    Public Overridable Function LegNuma(ByVal strDitta As String, ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer) As Integer
        Dim dt As DataTable = Leggi("SELECT nu_valore FROM numeraz WHERE codditt = @p0 AND nu_tipo = @p1 AND nu_serie = @p2 AND nu_anno = @p3", strDitta, strTipo, strSerie, nAnno)
        Return If(dt.Rows.Count = 0, 1, NTSCInt(dt.Rows(0)(0)) + 1)
    End Function

    ''' <summary>Takes the number lNum of the counter strTipo, or its next number when lNum is 0, and returns the number taken.</summary>
    Public Overridable Function AggNuma(ByVal strDitta As String, ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer, Optional ByVal lNum As Integer = 0) As Integer
        Dim dt As DataTable = Leggi("INSERT INTO numeraz (codditt, nu_tipo, nu_serie, nu_anno, nu_valore) VALUES (@p0, @p1, @p2, @p3, GREATEST(@p4, 1)) " &
                                    "ON CONFLICT (codditt, nu_tipo, nu_serie, nu_anno) DO UPDATE SET nu_valore = GREATEST(numeraz.nu_valore + 1, @p4) RETURNING nu_valore",
                                    strDitta, strTipo, strSerie, nAnno, lNum)
        Return NTSCInt(dt.Rows(0)(0))
    End Function

    ''' <summary>
    ''' Looks up the code strCodice of the lookup table strTabella: its row in dtRet and its
    ''' description in strDescr. A code that is 0 or empty, or not in the table, gives False.
    ''' strFiltro, when given, is the account that the destinations belong to.
    ''' </summary>
    Public Overridable Function Decodifica(ByVal strDitta As String, ByVal strTabella As String, ByVal oCodice As Object, ByRef strDescr As String, ByRef dtRet As DataTable, Optional ByVal strFiltro As String = "") As Boolean
        Dim info() As String = InfoTabella(strTabella)
        Dim oValore As Object = If(info(6) = "N", CObj(NTSCInt(oCodice)), CObj(NTSCStr(oCodice).Trim))
        strDescr = ""
        dtRet = Nothing
        If NTSCStr(oValore) = "" OrElse NTSCStr(oValore) = "0" Then Return False
        Dim strSQL As String = "SELECT * FROM " & info(2) & " WHERE codditt = @p0 AND " & info(3) & " = @p1"
        If strFiltro <> "" AndAlso info(2) = "DESTDIV" Then
            dtRet = Leggi(strSQL & " AND dd_conto = @p2", strDitta, oValore, NTSCInt(strFiltro))
        Else
            dtRet = Leggi(strSQL, strDitta, oValore)
        End If
        If dtRet.Rows.Count = 0 Then Return False
        strDescr = NTSCStr(dtRet.Rows(0)(info(4)))
        Return True
    End Function

End Class
