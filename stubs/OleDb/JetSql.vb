' Part of the System.Data.OleDb stand-in over SQLite (see OleDbConnection.vb): turns the Jet SQL
' that MireVan sends into SQLite statements, and converts values between the two. Jet keeps
' Yes/No as -1/0; dates are stored as 'yyyy-MM-dd HH:mm:ss' text, which sorts and compares.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Friend Class JetSql
        Friend Const DateFormat As String = "yyyy-MM-dd HH:mm:ss"

        ' A string literal, optionally after LIKE; a #date# literal; @@IDENTITY; True or False.
        Private Shared ReadOnly _rxToken As New Regex("(?<like>\bLIKE\s+)?(?<str>'(?:[^']|'')*')|#(?<date>[^#'\r\n]+)#|(?<id>@@IDENTITY)|\b(?<bool>TRUE|FALSE)\b", RegexOptions.IgnoreCase)
        Private Shared ReadOnly _rxFormat As New Regex("\bFormat\s*\(\s*([\w\.\[\]]+)\s*,\s*'([^']*)'\s*\)", RegexOptions.IgnoreCase)
        Private Shared ReadOnly _rxAlter As New Regex("^\s*ALTER\s+TABLE\s+(\S+)\s+(ADD|ALTER)\s+(?:COLUMN\s+)?(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)

        ''' <summary>One Jet statement becomes one SQLite statement, or several for ALTER TABLE.</summary>
        Friend Shared Function Translate(ByVal sSQL As String, ByVal cn As SqliteConnection) As List(Of String)
            Dim s As String = Regex.Replace(sSQL, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            s = _rxFormat.Replace(s, Function(f) "strftime('" & DateFormatToSqlite(f.Groups(2).Value) & "', " & f.Groups(1).Value & ")")
            s = _rxToken.Replace(s, AddressOf TranslateToken)
            If Regex.IsMatch(s, "^\s*(CREATE|ALTER)\s+TABLE\b", RegexOptions.IgnoreCase) Then
                s = Regex.Replace(s, "\bINTEGER\s+IDENTITY\s*\(\s*1\s*,\s*1\s*\)\s+PRIMARY\s+KEY", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                s = Regex.Replace(s, "\b(TEXT|VARCHAR|CHAR)\b(\s*\(\s*\d+\s*\))?", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase)
            End If
            Dim lst As New List(Of String)
            Dim m As Match = _rxAlter.Match(s)
            If Not m.Success Then
                lst.Add(s)
            ElseIf m.Groups(2).Value.ToUpper = "ADD" Then
                ' SQLite adds one column per statement.
                For Each sColumn As String In SplitTopLevel(m.Groups(3).Value)
                    lst.Add("ALTER TABLE " & m.Groups(1).Value & " ADD COLUMN " & sColumn)
                Next
            Else
                lst.AddRange(AlterColumn(m.Groups(1).Value, m.Groups(3).Value, cn))
            End If
            Return lst
        End Function

        Private Shared Function TranslateToken(ByVal m As Match) As String
            If m.Groups("str").Success Then
                If Not m.Groups("like").Success Then Return m.Value
                Return m.Groups("like").Value & m.Groups("str").Value.Replace("*"c, "%"c).Replace("?"c, "_"c)
            ElseIf m.Groups("date").Success Then
                Return "'" & ParseDate(m.Groups("date").Value.Trim).ToString(DateFormat, CultureInfo.InvariantCulture) & "'"
            ElseIf m.Groups("id").Success Then
                Return "last_insert_rowid()"
            End If
            Return If(m.Value.ToUpper = "TRUE", "-1", "0")
        End Function

        Private Shared Function ParseDate(ByVal s As String) As Date
            Dim d As Date
            If Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Return Date.Parse(s, CultureInfo.CurrentCulture)
        End Function

        Private Shared Function DateFormatToSqlite(ByVal s As String) As String
            Return s.Replace("yyyy", "%Y").Replace("mm", "%m").Replace("dd", "%d").Replace("hh", "%H").Replace("nn", "%M").Replace("ss", "%S")
        End Function

        ''' <summary>Splits at the commas that are not inside parentheses.</summary>
        Private Shared Function SplitTopLevel(ByVal s As String) As List(Of String)
            Dim lst As New List(Of String)
            Dim iDepth, iStart As Integer
            For i As Integer = 0 To s.Length
                If i = s.Length OrElse (s(i) = ","c AndAlso iDepth = 0) Then
                    If s.Substring(iStart, i - iStart).Trim <> "" Then lst.Add(s.Substring(iStart, i - iStart).Trim)
                    iStart = i + 1
                ElseIf s(i) = "("c Then
                    iDepth += 1
                ElseIf s(i) = ")"c Then
                    iDepth -= 1
                End If
            Next
            Return lst
        End Function

        ''' <summary>
        ''' SQLite cannot change a column's type, so the table is rebuilt with the new type and its
        ''' rows copied over.
        ''' </summary>
        Private Shared Function AlterColumn(ByVal sTable As String, ByVal sColumnDef As String, ByVal cn As SqliteConnection) As List(Of String)
            Dim sTableName As String = sTable.Trim("["c, "]"c)
            Dim sField As String = sColumnDef.Trim.Split(" "c)(0).Trim("["c, "]"c)
            Dim sCreate As String = CStr(New SqliteCommand("SELECT sql FROM sqlite_master WHERE type='table' AND name='" & sTableName.Replace("'", "''") & "' COLLATE NOCASE", cn).ExecuteScalar)
            Dim iOpen As Integer = sCreate.IndexOf("("c)
            Dim lstColumns As List(Of String) = SplitTopLevel(sCreate.Substring(iOpen + 1, sCreate.LastIndexOf(")"c) - iOpen - 1))
            For i As Integer = 0 To lstColumns.Count - 1
                If String.Compare(lstColumns(i).Split(" "c)(0).Trim("["c, "]"c), sField, True) = 0 Then lstColumns(i) = sColumnDef
            Next
            Dim sTemp As String = "[" & sTableName & "_alter]"
            Dim lst As New List(Of String)
            lst.Add("CREATE TABLE " & sTemp & " (" & String.Join(", ", lstColumns.ToArray) & ")")
            lst.Add("INSERT INTO " & sTemp & " SELECT * FROM [" & sTableName & "]")
            lst.Add("DROP TABLE [" & sTableName & "]")
            lst.Add("ALTER TABLE " & sTemp & " RENAME TO [" & sTableName & "]")
            ' The AutoNumber goes on from where it was.
            Dim oSeq As Object = New SqliteCommand("SELECT seq FROM sqlite_sequence WHERE name='" & sTableName.Replace("'", "''") & "' COLLATE NOCASE", cn).ExecuteScalar
            If oSeq IsNot Nothing Then lst.Add("UPDATE sqlite_sequence SET seq=" & CLng(oSeq) & " WHERE name='" & sTableName.Replace("'", "''") & "'")
            Return lst
        End Function

        ''' <summary>A value on its way to SQLite, typed as the parameter says (or as it is).</summary>
        Friend Shared Function ToSqlite(ByVal oValue As Object, ByVal fTyped As Boolean, ByVal iType As OleDbType) As Object
            If Not fTyped Then
                If TypeOf oValue Is Boolean Then
                    iType = OleDbType.Boolean
                ElseIf TypeOf oValue Is Date Then
                    iType = OleDbType.Date
                ElseIf TypeOf oValue Is Decimal Then
                    iType = OleDbType.Double
                Else
                    Return If(oValue, DBNull.Value)
                End If
            End If
            ' A Yes/No field holds no Null in Jet.
            If oValue Is Nothing OrElse IsDBNull(oValue) Then Return If(iType = OleDbType.Boolean, CObj(0), DBNull.Value)
            Select Case iType
                Case OleDbType.Boolean : Return If(Convert.ToBoolean(oValue), -1, 0)
                Case OleDbType.Date : Return Convert.ToDateTime(oValue).ToString(DateFormat, CultureInfo.InvariantCulture)
                Case OleDbType.Integer : Return Convert.ToInt32(oValue)
                Case OleDbType.Double : Return Convert.ToDouble(oValue)
            End Select
            Return Convert.ToString(oValue)
        End Function

        ''' <summary>
        ''' A value read from SQLite, as Jet gives it: Long Integer is Int32, and a computed column
        ''' (no declared type) holding a stored date gives a Date.
        ''' </summary>
        Friend Shared Function FromSqlite(ByVal oValue As Object, ByVal sDeclType As String) As Object
            If TypeOf oValue Is Long AndAlso (sDeclType = "" OrElse sDeclType.ToUpper.Contains("INT")) Then
                Dim l As Long = CLng(oValue)
                If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return CInt(l)
            ElseIf sDeclType = "" AndAlso TypeOf oValue Is String Then
                Dim d As Date
                If Date.TryParseExact(CStr(oValue), DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            End If
            Return oValue
        End Function

        ''' <summary>Reads the current row of r, each value as FromSqlite gives it.</summary>
        Friend Shared Function ReadRow(ByVal r As SqliteDataReader) As Object()
            Dim oValues(r.FieldCount - 1) As Object
            For i As Integer = 0 To r.FieldCount - 1
                oValues(i) = FromSqlite(r.GetValue(i), r.GetDataTypeName(i))
            Next
            Return oValues
        End Function
    End Class

End Namespace
