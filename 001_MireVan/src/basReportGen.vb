' Turns stored data into three kinds of report: a user-defined HTML report, per-game score sheets,
' and profit/loss statements. For the user-defined report, csiGenerateHTMLReport loads the
' definition, opens the shared writer, then calls csiBuildHeader, csiBuildSQLStatement and
' csiBuildReportBody in that order; the body runs the composed SELECT and closes the table the
' header opened. Score-sheet routines read frames from clsGameData and either write HTML into a
' caller's writer through the box-score and pin writers, or copy the frames into a journal
' dataset. Profit/loss routines either write and open an HTML page, or fill a dataset for a report
' preview. Every routine shows its own exceptions in a message box instead of passing them on.
Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' Builds HTML reports, score sheets and the profit/loss preview. myHTML below is shared only by
''' csiGenerateHTMLReport and the two builders it calls; other routines shadow it with their own
''' writer.
''' </summary>
Module basReportGen
    ''' <summary>
    ''' Each csiGenerateHTMLReport run assigns a new writer here and closes it. csiBuildHeader and
    ''' csiBuildReportBody write only through this field, so their output lands in the file only
    ''' between that assignment and that close.
    ''' </summary>
    Dim myHTML As StreamWriter
    ''' <summary>
    ''' Loads a report definition by ID into ds, writes the header and body to Report.htm in the temp folder, then
    ''' opens the file in the browser. The path is fixed, so each run overwrites the previous
    ''' report.
    ''' </summary>
    Public Sub csiGenerateHTMLReport(ByVal iReportID As Integer)
        Dim myAdaptor As OleDbDataAdapter
        ' ds is local to this call, so the definition tables exist only for this run and reach the
        ' builders through their parameters.
        Dim ds As New DataSet
        Dim sSql As String

        Try
            ' Each query fills its own named DataTable in ds. csiBuildHeader and
            ' csiBuildSQLStatement read the tables back by these exact names, so renaming one here
            ' means renaming it there too. iReportID is an Integer, so the concatenation always
            ' puts a plain number into the WHERE clause.
            myAdaptor = New OleDbDataAdapter("SELECT ReportName, DisplayName, Description FROM tblReports WHERE ReportID=" & iReportID, myApp.myCn)
            myAdaptor.Fill(ds, "secReports")
            ' The field rows drive both the heading cells and the SELECT list, each in the order
            ' the rows come back, so heading i sits over data column i.
            myAdaptor = New OleDbDataAdapter("SELECT DisplayName, FieldName, OrderNo FROM tblReportFields WHERE ReportID=" & iReportID, myApp.myCn)
            myAdaptor.Fill(ds, "rptReportFields")

            myAdaptor = New OleDbDataAdapter("SELECT FieldName, Operator, FieldValue FROM tblReportSelections WHERE ReportID=" & iReportID, myApp.myCn)
            myAdaptor.Fill(ds, "rptReportSelections")

            myAdaptor = New OleDbDataAdapter("SELECT FieldName, SortType FROM tblReportSorts WHERE ReportID=" & iReportID, myApp.myCn)
            myAdaptor.Fill(ds, "rptReportSorts")

            ' A StreamWriter given only a path creates the file, or truncates an existing one, and
            ' writes UTF-8. It has to be stored in the shared field before the builders run,
            ' because they write through myHTML rather than taking a writer argument.
            myHTML = New StreamWriter(Path.Combine(Path.GetTempPath(), "Report.htm"))

            Call csiBuildHeader(ds)
            ' The statement is built after the heading row is written and before the body, which
            ' runs it. If composing fails, csiBuildSQLStatement shows its own message and returns
            ' Nothing, and that value is then passed on to the body.
            Dim sSQLstatement As String = csiBuildSQLStatement(ds)
            Call csiBuildReportBody(sSQLstatement, ds)

            ' Closing flushes the buffered text to disk. It must come before the browser starts,
            ' or the browser could read a partly written file.
            myHTML.Close()

            Dim myProcess As New Process
            myProcess.StartInfo.FileName = "iexplore"
            ' The path is wrapped in Chr(34) quotes so that a temp folder whose path contains
            ' spaces still reaches the browser as a single argument.
            myProcess.StartInfo.Arguments = Chr(34) & Path.Combine(Path.GetTempPath(), "Report.htm") & Chr(34)
            ' Start returns once the process is launched; this routine does not wait for the
            ' browser.
            myProcess.Start()

        Catch ex As Exception
            ' Shows the message followed by a colon and only the last ten characters of the stack
            ' trace.
            MessageBox.Show(ex.Message & ":" & Right(ex.StackTrace, 10))
        End Try

    End Sub
    ''' <summary>
    ''' Writes the page head, the report's DisplayName as both TITLE and H3 from the first
    ''' secReports row, a run-date line, and the result table's heading row with one TH per
    ''' rptReportFields row. The TABLE it opens stays open; csiBuildReportBody appends the data rows
    ''' and writes the closing tag.
    ''' </summary>
    Public Sub csiBuildHeader(ByRef ds As DataSet)
        Dim dr As DataRow

        Try
            With myHTML
                .WriteLine("<HTML>")
                .WriteLine()
                .WriteLine("<HEAD>")
                .WriteLine()
                .WriteLine("<META content=" & Chr(34) & "text/html; carset=utf-8" & Chr(34) & " http-equiv=Content-Type>")
                .Write("<TITLE>")
                ' Trim is called late-bound on the field value, so DisplayName must hold text. If
                ' the report ID matched no row, Rows(0) throws here, and the catch below stops the
                ' header right after the opening TITLE tag.
                .Write(ds.Tables("secReports").Rows(0)("DisplayName").trim)
                .WriteLine("</TITLE>")
                .WriteLine()
                .WriteLine("</HEAD>")
                .WriteLine()
                .WriteLine("<BODY>")
                .WriteLine()

                .Write("<H3>")
                .Write(ds.Tables("secReports").Rows(0)("DisplayName").trim)
                .WriteLine("</H3>")
                .WriteLine("<HR>")
                .WriteLine()

                ' Now is converted with the current culture's default date and time format, so the
                ' run date reads differently under different regional settings.
                .WriteLine("<PRE><TT>Run Date:" & Now & "</TT></PRE>")

                .WriteLine()
                .WriteLine("<P>")

                .WriteLine("<P><TABLE BORDER=1>")

                .Write("<TR>")
                ' Headings follow the row order of rptReportFields, which is the same order
                ' csiBuildSQLStatement uses for the SELECT list.
                For Each dr In ds.Tables("rptReportFields").Rows
                    .Write("<TH ALIGN=LEFT>")
                    ' GroupBy picks the heading text. With DisplayName " Score " and GroupBy "Sum"
                    ' the cell reads "Sum Of (Score)". "Where" leaves the cell empty, and any
                    ' other value shows the trimmed display name alone.
                    Select Case dr("GroupBy")
                        Case "Sum"
                            .Write("Sum Of (" & dr("DisplayName").trim & ")")
                        Case "Avg"
                            .Write("Avg Of (" & dr("DisplayName").trim & ")")
                        Case "Count"
                            .Write("Count Of (" & dr("DisplayName").trim & ")")
                        Case "Where"
                        Case Else
                            .Write(dr("DisplayName").trim)
                    End Select
                    .Write("</TH>")
                Next
                .WriteLine("</TR>")

            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message & ":" & Right(ex.StackTrace, 10))
        End Try

    End Sub
    ''' <summary>
    ''' Composes a SELECT from three definition tables in ds. Fields and their table prefixes give
    ''' the column list and the FROM/JOIN chain, selections give the WHERE clause, and sorts give
    ''' ORDER BY. On any exception it shows a message box and returns Nothing, the default result of
    ''' a Function that reaches its end without Return.
    ''' </summary>
    Public Function csiBuildSQLStatement(ByRef ds As DataSet) As String
        Dim dr As DataRow
        ' One flag per recognised table prefix, so each table's FROM or JOIN text is added only
        ' once even when several selected fields come from that table.
        Dim bUsed(6) As Boolean

        Dim sJoins As String
        Dim sFields As String
        Dim sSqlString As String
        Dim sCriteria As String
        Dim sSorts As String

        Try

            For i As Integer = 0 To 6
                bUsed(i) = False
            Next

            sSqlString = "SELECT "

            'Build List of Fields to Select
            sFields = ""
            For Each dr In ds.Tables("rptReportFields").Rows
                ' The table is the text before the first dot: "tblLeagues.LeagueName" gives
                ' "tblLeagues". A FieldName without a dot makes IndexOf return -1; Substring then
                ' throws and the whole statement build ends.
                Dim sTable As String = dr("FieldName").ToString.Substring(0, dr("FieldName").ToString.IndexOf("."))
                sFields = sFields & dr("FieldName").ToString.Trim & ", "
                ' Joins are appended in the order their prefixes first appear, each with the ON
                ' clause shown in its case. A prefix not listed here still adds its field to the
                ' SELECT list but adds no join.
                Select Case sTable
                    Case "tblBowlers"
                        If bUsed(0) = False Then
                            ' tblBowlers is prepended rather than appended, so FROM comes first
                            ' even when a joined table's field was listed earlier. Fields
                            ' tblLeagues.LeagueName then tblBowlers.BowlerName give " FROM
                            ' tblBowlers INNER JOIN tblLeagues ON
                            ' tblBowlers.BowlerID=tblLeagues.BowlerID". sJoins starts as Nothing,
                            ' which & treats as an empty string.
                            sJoins = " FROM tblBowlers" & sJoins
                            bUsed(0) = True
                        End If
                    Case "tblPractices"
                        If bUsed(1) = False Then
                            sJoins = sJoins & " INNER JOIN tblPractices ON tblBowlers.BowlerID=tblPractices.BowlerID"
                            bUsed(1) = True
                        End If
                    Case "tblPracticeGames"
                        If bUsed(2) = False Then
                            sJoins = sJoins & " INNER JOIN tblGames ON tblGames.PracticeID=tblPractices.PracticeID"
                            bUsed(2) = True
                        End If
                    Case "tblLeagues"
                        If bUsed(3) = False Then
                            sJoins = sJoins & " INNER JOIN tblLeagues ON tblBowlers.BowlerID=tblLeagues.BowlerID"
                            bUsed(3) = True
                        End If
                    Case "tblLeagueDays"
                        If bUsed(4) = False Then
                            sJoins = sJoins & " INNER JOIN tblLeagueDays ON tblLeagues.LeagueID=tblLeagueDays.LeagueID"
                            bUsed(4) = True
                        End If
                    Case "tblLeagueGames"
                        If bUsed(5) = False Then
                            sJoins = sJoins & " INNER JOIN tblGames ON tblGames.LeagueID=tblLeagueDays.LeagueDayID"
                            bUsed(5) = True
                        End If
                End Select
            Next
            ' Drops the trailing ", " left by the loop. With no field rows sFields is empty,
            ' Substring receives length -2 and throws, so a report needs at least one field.
            sSqlString = sSqlString & sFields.Substring(0, sFields.Length - 2)
            sSqlString = sSqlString & sJoins

            'Build the where clause 
            sCriteria = ""
            For Each dr In ds.Tables("rptReportSelections").Rows
                ' IsNumeric decides the quoting. Numeric values go in bare; anything else goes
                ' inside single quotes with embedded quotes doubled. FieldName
                ' tblLeagues.LeagueName, Operator "=" and value Lane's End produce
                ' "tblLeagues.LeagueName = 'Lane''s End' AND ".
                If IsNumeric(dr("FieldValue").ToString) Then
                    sCriteria = sCriteria & dr("FieldName").trim & " " & dr("Operator").trim & " " & dr("FieldValue").trim & " AND "
                Else
                    sCriteria = sCriteria & dr("FieldName").trim & " " & dr("Operator").trim & " '" & dr("FieldValue").trim.Replace("'", "''") & "' AND "
                End If
            Next
            If sCriteria <> "" Then
                ' Every condition is joined with AND, and the last five characters, the trailing "
                ' AND ", are cut off. Two selections give, for example, " WHERE tblGames.Score >
                ' 200 AND tblLeagues.LeagueName = 'Mon'".
                sSqlString = sSqlString & " WHERE " & sCriteria.Substring(0, sCriteria.Length - 5)
            End If

            sSorts = ""
            For Each dr In ds.Tables("rptReportSorts").Rows
                ' Only the exact trimmed text "Ascending" sorts ascending. Any other SortType,
                ' blank included, adds DESC. Each entry carries a leading space and a trailing
                ' comma.
                If dr("SortType").trim = "Ascending" Then
                    sSorts = sSorts & " " & dr("FieldName").trim & ","
                Else
                    sSorts = sSorts & " " & dr("FieldName").trim & " DESC,"
                End If
            Next

            If sSorts <> "" Then
                ' Removes the final comma. Because each entry already starts with a space, " ORDER
                ' BY" needs none after it, giving for example " ORDER BY tblBowlers.BowlerName,
                ' tblGames.Score DESC".
                sSqlString = sSqlString & " ORDER BY" & sSorts.Substring(0, sSorts.Length - 1)
            End If

            ' Worked case: a league field, then a bowler field, one numeric selection and one
            ' ascending sort produce "SELECT tblLeagues.LeagueName, tblBowlers.BowlerName FROM
            ' tblBowlers INNER JOIN tblLeagues ON tblBowlers.BowlerID=tblLeagues.BowlerID WHERE
            ' tblBowlers.BowlerID = 3 ORDER BY tblLeagues.LeagueName".
            Return sSqlString
        Catch ex As Exception
            MessageBox.Show(ex.Message & ":" & Right(ex.StackTrace, 10))
        End Try

    End Function
    ''' <summary>
    ''' Runs sSql and writes one TR per result row and one TD per column into the table
    ''' csiBuildHeader opened, then closes that table. Summary definitions come from ds's
    ''' rptReportSummarys table. For each definition, a running Count, Sum or Avg is kept while the
    ''' rows are written, and all of them are shown afterwards in a separate summary table.
    ''' </summary>
    Public Sub csiBuildReportBody(ByVal sSql As String, ByVal ds As DataSet)
        Dim myAdaptor As OleDbDataAdapter
        Dim dr As DataRow
        Dim dc As DataColumn
        Dim myTable As DataTable
        Dim iColumn As Integer
        Dim bCurrency As Boolean
        Dim sSumList() As String
        Dim sTypeList() As String
        Dim sValueList() As String
        Dim sNoSumFields As String
        Dim iSumCtr As Integer
        Dim iFields As Integer


        Try

            myAdaptor = New OleDbDataAdapter(sSql, myApp.myCn)
            myTable = New DataTable
            bCurrency = False
            ' Starts at -1 so the first summary definition lands at index 0. The same variable is
            ' reused later to hold each cell's IndexOf match.
            iColumn = -1
            ' Fill opens the connection itself when it is closed and returns it to that state
            ' afterwards.
            myAdaptor.Fill(myTable)

            ' sSumList, sTypeList and sValueList are parallel arrays, grown by one slot per
            ' summary row with ReDim Preserve. Index i holds the field name, its summary kind and
            ' its running total. Totals are stored as strings, so each addition below converts to
            ' a number and back. With no summary rows the arrays stay Nothing, which the summary
            ' section checks before writing.
            For Each dr In ds.Tables("rptReportSummarys").Rows
                iColumn = iColumn + 1
                ReDim Preserve sSumList(iColumn)
                ReDim Preserve sValueList(iColumn)
                ReDim Preserve sTypeList(iColumn)
                sSumList(iColumn) = dr("FieldName").ToString.Trim
                sValueList(iColumn) = 0
                sTypeList(iColumn) = dr("SummaryType").trim
            Next


            With myHTML
                ' OpenMycn and CloseMyCn bracket the whole row loop, in which every cell makes at
                ' least one issDlookup call on myApp.myCn.
                Call myApp.OpenMycn()

                For Each dr In myTable.Rows
                    .Write("<TR>")
                    For Each dc In myTable.Columns
                        ' A column named for an aggregate, such as "Sum of EntryFeeCost", loses
                        ' its "Count of ", "Sum of " or "Avg of " prefix before its FieldType is
                        ' looked up, so it takes the base field's currency setting. The lookup
                        ' runs once per cell, so a 100-row, 5-column result makes 500 lookups.
                        If issDlookup("tblReportFieldSelects", "FieldType", "FieldName='" & dc.ColumnName.Replace("Count of ", "").Replace("Sum of ", "").Replace("Avg of ", "") & "'", myApp.myCn) = "currency" Then
                            bCurrency = True
                            .Write("<TD ALIGN=RIGHT><TT>")
                        Else
                            bCurrency = False
                            .Write("<TD><TT>")
                        End If

                        Select Case dc.ColumnName
                            Case "BowlerID"
                                ' A BowlerID column shows the bowler's name from tblBowlers
                                ' instead of the number, written without the currency format.
                                .Write(issDlookup("tblBowlers", "BowlerName", "BowlerID=" & dr("BowlerID"), myApp.myCn))
                            Case Else
                                If bCurrency = True Then
                                    ' The "0,000.00" pattern pads to four integer digits with a
                                    ' group separator and two decimals: 12.5 prints as 0,012.50
                                    ' and 1234.5 as 1,234.50.
                                    .Write(Format(dr(dc.ColumnName), "0,000.00"))
                                Else
                                    .Write(dr(dc.ColumnName).ToString.Trim)
                                End If
                        End Select
                        ' Strips the same aggregate prefixes from the column name and matches it
                        ' against the summary field names. IndexOf compares whole strings with
                        ' exact case, and -1 means the column has no summary.
                        iColumn = Array.IndexOf(Of String)(sSumList, dc.ColumnName.Replace("Count of ", "").Replace("Sum of ", "").Replace("Avg of ", ""))
                        If iColumn > -1 Then
                            ' Count adds one per row whatever the cell holds. Sum and Avg both add
                            ' the cell value; Avg is divided by the row count only when the
                            ' summary table is written.
                            Select Case sTypeList(iColumn)
                                Case "Count"
                                    sValueList(iColumn) = sValueList(iColumn) + 1
                                Case "Sum"
                                    sValueList(iColumn) = sValueList(iColumn) + dr(dc.ColumnName)
                                Case "Avg"
                                    sValueList(iColumn) = sValueList(iColumn) + dr(dc.ColumnName)
                            End Select
                        End If
                        .Write("</TT></TD>")
                    Next
                    .WriteLine("</TR>")

                Next
                .WriteLine("</TABLE>")

                Call myApp.CloseMyCn()

                ' The summary table appears only when at least one summary definition was loaded.
                If sSumList IsNot Nothing Then
                    .WriteLine("<HR>")
                    .WriteLine("<TABLE BORDER=1>")
                    .WriteLine("<TH>SUMMARY INFORMATION</TH>")

                    ' sSum starts as Nothing, which & treats as an empty string when the first
                    ' value cell is added.
                    Dim sSum As String
                    ' Heading cells are written straight away, while the matching value cells are
                    ' gathered in sSum and written as one row after the loop, so heading i sits
                    ' over value i.
                    For iFields = 0 To sTypeList.GetUpperBound(0)
                        .Write("<TH>")
                        .Write(sTypeList(iFields) & " of " & sSumList(iFields))
                        .Write("</TH>")
                        ' Turns the accumulated Avg total into a mean over all result rows: scores
                        ' adding to 450 over 3 rows give 150. With no rows the division is skipped
                        ' and the total stays 0.
                        If sTypeList(iFields) = "Avg" And myTable.Rows.Count > 0 Then sValueList(iFields) = sValueList(iFields) / myTable.Rows.Count
                        ' The total's format comes from the FieldType stored in
                        ' rptQuoteReportFields for the summary field. A currency total is
                        ' right-aligned in 0,000.00 form; any other total is written as its stored
                        ' string.
                        Dim ov As Object = issDlookup("rptQuoteReportFields", "FieldType", "FieldName='" & sSumList(iFields) & "'", myApp.myCn)
                        If ov = "currency" Then
                            sSum = sSum & "<TT><TD ALIGN=RIGHT>" & Format(CDbl(sValueList(iFields)), "0,000.00") & "</TT></TD>"
                        Else
                            sSum = sSum & "<TT><TD>" & sValueList(iFields) & "</TT></TD>"
                        End If

                    Next
                    .WriteLine("</TR>")

                    ' The value row opens with an empty cell under the SUMMARY INFORMATION
                    ' heading, followed by the gathered cells in summary order.
                    .WriteLine("<TR><TT><TD> </TT></TD>" & sSum & "</TR>")

                    .WriteLine("</TABLE>")
                End If
            End With
        Catch ex As Exception
            ' Shows the message and the last ten characters of the stack trace. It then closes the
            ' connection if the failure came while it was open during the row loop, so an error
            ' does not leave it open.
            MessageBox.Show(ex.Message & vbCrLf & ex.StackTrace.Substring(ex.StackTrace.Length - 10))
            If myApp.myCn.State = ConnectionState.Open Then
                Call myApp.CloseMyCn()
            End If

        End Try

    End Sub



    ''' <summary>
    ''' Copies one game's frames from myGame into dsJournal's tblFrames, as rows numbered 1 to 11.
    ''' Frames 1 to 9 give one row each. The tenth frame always gives rows 10 and 11, and row 11
    ''' repeats the third ball in its Ball2 column except in the open-frame case. Only GameNo comes
    ''' from the tblGames row; every other value comes from myGame.issGetFrameRow. Missed-pin
    ''' bitmasks are rewritten as comma lists of pin numbers.
    ''' </summary>
    Public Sub issPrintGameWithOutHeader2008(dsJournal As sollatraJournal, iGameID As Integer, myGame As clsGameData)
        Dim dr As DataRow
        Dim drFrame As DataRow
        Dim dt As DataTable
        Dim i As Integer

        Dim drI As DataRow
        Dim drI2 As DataRow
        Dim drI3 As DataRow





        Dim sBall1 As String
        Dim sBall2 As String
        Dim sBall3 As String

        Try
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblGames WHERE GameID=" & iGameID, myApp.myCn)

            sBall1 = ""
            sBall2 = ""
            sBall3 = ""


            ' Runs once per tblGames row with this GameID. Each pass adds 11 tblFrames rows, and
            ' nothing here removes rows added earlier.
            For Each dr In dt.Rows
                For i = 1 To 9
                    drFrame = myGame.issGetFrameRow(i)

                    drI = dsJournal.Tables("tblFrames").NewRow
                    drI("GameNo") = dr("GameNo")
                    drI("FrameNo") = i
                    drI("Ball1") = drFrame("Ball1")
                    drI("Ball2") = drFrame("Ball2")
                    drI("Ball3") = drFrame("Ball3")
                    drI("FrameScore") = drFrame("FrameScore")


                    sBall1 = ""
                    sBall2 = ""
                    sBall3 = ""

                    ' Bit z-1 of each mask stands for pin z, and the pin number is appended with a
                    ' trailing comma, so a mask of 5 (binary 101) gives "1,3,". A null mask counts
                    ' as 0 and yields an empty string. The powers of two are Doubles, which And
                    ' converts to integers before testing.
                    For z As Integer = 1 To 10
                        '   Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed
                        If 2 ^ (z - 1) And nz(drFrame("Ball1PinsMissed"), 0) Then
                            sBall1 = sBall1 & z & ","
                        End If
                        If 2 ^ (z - 1) And nz(drFrame("Ball2PinsMissed"), 0) Then
                            sBall2 = sBall2 & z & ","
                        End If
                        If 2 ^ (z - 1) And nz(drFrame("Ball3PinsMissed"), 0) Then
                            sBall3 = sBall3 & z & ","
                        End If
                    Next

                    drI("Ball1PinsMissed") = sBall1
                    drI("Ball2PinsMissed") = sBall2
                    drI("Ball3PinsMissed") = sBall3

                    ' Frames 1 to 9 copy the stored Split flag as is, while the tenth-frame rows
                    ' below compute theirs from the masks with issIsSplit. SplitBall2 and
                    ' SplitBall3 are always False here.
                    drI("Split") = drFrame("Split")
                    drI("SplitBall2") = False
                    drI("SplitBall3") = False
                    drI("TargetArea") = drFrame("TargetArea")
                    drI("TargetBoard") = drFrame("TargetBoard")
                    drI("FeetBoard") = drFrame("FeetBoard")
                    drI("Notes") = drFrame("Notes")

                    drI("LaneNo") = drFrame("LaneNo")
                    drI("PocketHit") = drFrame("PocketHit")
                    drI("UseTargetArea") = drFrame("UseTargetArea")
                    drI("UseFeetStart") = drFrame("UseFeetStart")
                    drI("UseBallSelection") = drFrame("UseBallSelection")

                    dsJournal.Tables("tblFrames").Rows.Add(drI)
                Next

                ' The tenth frame is read once and its three pin lists are built before one of
                ' four layouts is chosen from the first two ball marks: strike then strike, strike
                ' then non-strike, no spare, and spare. A null Ball1 or Ball2 counts as an empty
                ' mark and so takes a non-strike path.
                drFrame = myGame.issGetFrameRow(10)

                sBall1 = ""
                sBall2 = ""
                sBall3 = ""
                For z As Integer = 1 To 10
                    '   Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed
                    If 2 ^ (z - 1) And nz(drFrame("Ball1PinsMissed"), 0) Then
                        sBall1 = sBall1 & z & ","
                    End If
                    If 2 ^ (z - 1) And nz(drFrame("Ball2PinsMissed"), 0) Then
                        sBall2 = sBall2 & z & ","
                    End If
                    If 2 ^ (z - 1) And nz(drFrame("Ball3PinsMissed"), 0) Then
                        sBall3 = sBall3 & z & ","
                    End If
                Next

                If nz(drFrame("Ball1"), "") = "X" Then
                    ' Strike then strike. Row 10 carries all three balls and pin lists. Row 11
                    ' repeats the third ball in its Ball2 column, uses that ball's pins as its
                    ' first-ball list, and judges its split from the Ball3 mask.
                    If nz(drFrame("Ball2"), "") = "X" Then
                        drI = dsJournal.Tables("tblFrames").NewRow
                        drI("GameNo") = dr("GameNo")
                        drI("FrameNo") = 10
                        drI("Ball1") = drFrame("Ball1")
                        drI("Ball2") = drFrame("Ball2")
                        drI("Ball3") = drFrame("Ball3")
                        drI("FrameScore") = drFrame("FrameScore")
                        drI("Ball1PinsMissed") = sBall1
                        drI("Ball2PinsMissed") = sBall2
                        drI("Ball3PinsMissed") = sBall3
                        drI("Split") = issIsSplit(nz(drFrame("Ball1PinsMissed"), "0"))
                        drI("SplitBall2") = False
                        drI("SplitBall3") = False
                        drI("TargetArea") = drFrame("TargetArea")
                        drI("TargetBoard") = drFrame("TargetBoard")
                        drI("FeetBoard") = drFrame("FeetBoard")
                        drI("Notes") = drFrame("Notes")

                        drI("LaneNo") = drFrame("LaneNo")
                        drI("PocketHit") = drFrame("PocketHit")
                        drI("UseTargetArea") = drFrame("UseTargetArea")
                        drI("UseFeetStart") = drFrame("UseFeetStart")
                        drI("UseBallSelection") = drFrame("UseBallSelection")


                        dsJournal.Tables("tblFrames").Rows.Add(drI)


                        drI2 = dsJournal.Tables("tblFrames").NewRow
                        drI2("GameNo") = dr("GameNo")
                        drI2("FrameNo") = 11
                        drI2("Ball1") = ""
                        drI2("Ball2") = drFrame("Ball3")
                        drI2("Ball3") = ""
                        drI2("FrameScore") = drFrame("FrameScore")
                        drI2("Ball1PinsMissed") = sBall3
                        drI2("Ball2PinsMissed") = ""
                        drI2("Ball3PinsMissed") = ""
                        drI2("Split") = issIsSplit(nz(drFrame("Ball3PinsMissed"), "0"))
                        drI2("SplitBall2") = False
                        drI2("SplitBall3") = False
                        drI2("TargetArea") = drFrame("TargetArea")
                        drI2("TargetBoard") = drFrame("TargetBoard")
                        drI2("FeetBoard") = drFrame("FeetBoard")
                        drI2("Notes") = drFrame("Notes")

                        drI2("LaneNo") = drFrame("LaneNo")
                        drI2("PocketHit") = drFrame("PocketHit")
                        drI2("UseTargetArea") = drFrame("UseTargetArea")
                        drI2("UseFeetStart") = drFrame("UseFeetStart")
                        drI2("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI2)
                    Else
                        drI = dsJournal.Tables("tblFrames").NewRow
                        drI("GameNo") = dr("GameNo")
                        drI("FrameNo") = 10
                        drI("Ball1") = drFrame("Ball1")
                        drI("Ball2") = drFrame("Ball2")
                        drI("Ball3") = ""
                        drI("FrameScore") = drFrame("FrameScore")
                        drI("Ball1PinsMissed") = sBall1
                        drI("Ball2PinsMissed") = ""
                        drI("Ball3PinsMissed") = ""
                        drI("Split") = issIsSplit(nz(drFrame("Ball1PinsMissed"), "0"))
                        drI("SplitBall2") = issIsSplit(nz(drFrame("Ball2PinsMissed"), "0"))
                        drI("SplitBall3") = False
                        drI("TargetArea") = drFrame("TargetArea")
                        drI("TargetBoard") = drFrame("TargetBoard")
                        drI("FeetBoard") = drFrame("FeetBoard")
                        drI("Notes") = drFrame("Notes")

                        drI("LaneNo") = drFrame("LaneNo")
                        drI("PocketHit") = drFrame("PocketHit")
                        drI("UseTargetArea") = drFrame("UseTargetArea")
                        drI("UseFeetStart") = drFrame("UseFeetStart")
                        drI("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI)

                        drI2 = dsJournal.Tables("tblFrames").NewRow
                        drI2("GameNo") = dr("GameNo")
                        drI2("FrameNo") = 11
                        drI2("Ball1") = ""
                        drI2("Ball2") = drFrame("Ball3")
                        drI2("Ball3") = ""
                        drI2("FrameScore") = drFrame("FrameScore")
                        drI2("Ball1PinsMissed") = sBall2
                        drI2("Ball2PinsMissed") = sBall3
                        drI2("Ball3PinsMissed") = ""
                        drI2("Split") = issIsSplit(nz(drFrame("Ball1PinsMissed"), "0"))
                        drI2("SplitBall2") = False
                        drI2("SplitBall3") = False
                        drI2("TargetArea") = drFrame("TargetArea")
                        drI2("TargetBoard") = drFrame("TargetBoard")
                        drI2("FeetBoard") = drFrame("FeetBoard")
                        drI2("Notes") = drFrame("Notes")

                        drI2("LaneNo") = drFrame("LaneNo")
                        drI2("PocketHit") = drFrame("PocketHit")
                        drI2("UseTargetArea") = drFrame("UseTargetArea")
                        drI2("UseFeetStart") = drFrame("UseFeetStart")
                        drI2("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI2)

                    End If
                Else
                    ' First ball not a strike and second not a spare. Row 10 copies all three
                    ' balls and pin lists. Row 11 is empty apart from the frame score and frame
                    ' details, which keeps the game at 11 rows.
                    If nz(drFrame("Ball2"), "") <> "/" Then
                        drI = dsJournal.Tables("tblFrames").NewRow
                        drI("GameNo") = dr("GameNo")
                        drI("FrameNo") = 10
                        drI("Ball1") = drFrame("Ball1")
                        drI("Ball2") = drFrame("Ball2")
                        drI("Ball3") = drFrame("Ball3")
                        drI("FrameScore") = drFrame("FrameScore")
                        drI("Ball1PinsMissed") = sBall1
                        drI("Ball2PinsMissed") = sBall2
                        drI("Ball3PinsMissed") = sBall3
                        drI("Split") = issIsSplit(nz(drFrame("Ball1PinsMissed"), "0"))
                        drI("SplitBall2") = False
                        drI("SplitBall3") = False
                        drI("TargetArea") = drFrame("TargetArea")
                        drI("TargetBoard") = drFrame("TargetBoard")
                        drI("FeetBoard") = drFrame("FeetBoard")
                        drI("Notes") = drFrame("Notes")

                        drI("LaneNo") = drFrame("LaneNo")
                        drI("PocketHit") = drFrame("PocketHit")
                        drI("UseTargetArea") = drFrame("UseTargetArea")
                        drI("UseFeetStart") = drFrame("UseFeetStart")
                        drI("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI)

                        drI = dsJournal.Tables("tblFrames").NewRow
                        drI("GameNo") = dr("GameNo")
                        drI("FrameNo") = 11
                        drI("Ball1") = ""
                        drI("Ball2") = ""
                        drI("Ball3") = ""
                        drI("FrameScore") = drFrame("FrameScore")
                        drI("Ball1PinsMissed") = ""
                        drI("Ball2PinsMissed") = ""
                        drI("Ball3PinsMissed") = ""
                        drI("Split") = issIsSplit(nz(drFrame("Ball1PinsMissed"), "0"))
                        drI("SplitBall2") = False
                        drI("SplitBall3") = False
                        drI("TargetArea") = drFrame("TargetArea")
                        drI("TargetBoard") = drFrame("TargetBoard")
                        drI("FeetBoard") = drFrame("FeetBoard")
                        drI("Notes") = drFrame("Notes")

                        drI("LaneNo") = drFrame("LaneNo")
                        drI("PocketHit") = drFrame("PocketHit")
                        drI("UseTargetArea") = drFrame("UseTargetArea")
                        drI("UseFeetStart") = drFrame("UseFeetStart")
                        drI("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI)

                    Else
                        drI = dsJournal.Tables("tblFrames").NewRow
                        drI("GameNo") = dr("GameNo")
                        drI("FrameNo") = 10
                        drI("Ball1") = drFrame("Ball1")
                        drI("Ball2") = drFrame("Ball2")
                        drI("Ball3") = drFrame("Ball3")
                        drI("FrameScore") = drFrame("FrameScore")
                        drI("Ball1PinsMissed") = sBall1
                        drI("Ball2PinsMissed") = sBall2
                        drI("Ball3PinsMissed") = sBall3
                        drI("Split") = issIsSplit(nz(drFrame("Ball1PinsMissed"), "0"))
                        drI("SplitBall2") = issIsSplit(nz(drFrame("Ball2PinsMissed"), "0"))
                        drI("SplitBall3") = False
                        drI("TargetArea") = drFrame("TargetArea")
                        drI("TargetBoard") = drFrame("TargetBoard")
                        drI("FeetBoard") = drFrame("FeetBoard")
                        drI("Notes") = drFrame("Notes")

                        drI("LaneNo") = drFrame("LaneNo")
                        drI("PocketHit") = drFrame("PocketHit")
                        drI("UseTargetArea") = drFrame("UseTargetArea")
                        drI("UseFeetStart") = drFrame("UseFeetStart")
                        drI("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI)

                        drI = dsJournal.Tables("tblFrames").NewRow
                        drI("GameNo") = dr("GameNo")
                        drI("FrameNo") = 11
                        drI("Ball1") = ""
                        drI("Ball2") = drFrame("Ball3")
                        drI("Ball3") = ""
                        drI("FrameScore") = drFrame("FrameScore")
                        drI("Ball1PinsMissed") = sBall3
                        drI("Ball2PinsMissed") = ""
                        drI("Ball3PinsMissed") = ""
                        drI("Split") = issIsSplit(nz(drFrame("Ball3PinsMissed"), "0"))
                        drI("SplitBall2") = False
                        drI("SplitBall3") = False
                        drI("TargetArea") = drFrame("TargetArea")
                        drI("TargetBoard") = drFrame("TargetBoard")
                        drI("FeetBoard") = drFrame("FeetBoard")
                        drI("Notes") = drFrame("Notes")

                        drI("LaneNo") = drFrame("LaneNo")
                        drI("PocketHit") = drFrame("PocketHit")
                        drI("UseTargetArea") = drFrame("UseTargetArea")
                        drI("UseFeetStart") = drFrame("UseFeetStart")
                        drI("UseBallSelection") = drFrame("UseBallSelection")

                        dsJournal.Tables("tblFrames").Rows.Add(drI)

                    End If
                End If
            Next

        Catch ex As Exception
            ' Shows the full exception text. Rows already added to tblFrames before the failure
            ' stay in dsJournal.
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes one game as an HTML score sheet into the caller's writer, which is left open for more
    ''' output. Each tblGames row for iGameID gets a caption with GameNo and Score, then a table of
    ''' three rows: box scores, pin diagrams and per-frame details. Frame data comes from myGame and
    ''' is re-read for each of the three rows.
    ''' </summary>
    Public Sub issPrintGameWithOutHeader2008(ByRef myHTML As StreamWriter, iGameID As Integer, myGame As clsGameData)
        Dim dr As DataRow
        Dim drFrame As DataRow
        Dim dt As DataTable
        Dim i As Integer

        Try
            dt = basDataAccess.csiGetDataTable("SELECT * FROM tblGames WHERE GameID=" & iGameID, myApp.myCn)

            With myHTML
                For Each dr In dt.Rows
                    .WriteLine("<td>")
                    .WriteLine("<CENTER>Game " & dr("GameNo") & ":  " & dr("Score") & "</CENTER>")
                    .WriteLine("<Center><Table border=1>")
                    .WriteLine("<TR>")
                    ' Some headings carry fixed widths matching the 67px frame cells and the 142px
                    ' tenth-frame cell written by the box-score and pin routines.
                    .WriteLine("<TH align=center style=" & Chr(34) & "width: 67px" & Chr(34) & ">1</TH>")
                    .WriteLine("<TH align=center style=" & Chr(34) & "width: 59px" & Chr(34) & ">2</TH>")
                    .WriteLine("<TH align=center>3</TH>")
                    .WriteLine("<TH align=center style=" & Chr(34) & "width: 58px" & Chr(34) & ">4</TH>")
                    .WriteLine("<TH align=center>5</TH>")
                    .WriteLine("<TH align=center>6</TH>")
                    .WriteLine("<TH align=center>7</TH>")
                    .WriteLine("<TH align=center>8</TH>")
                    .WriteLine("<TH align=center>9</TH>")
                    .WriteLine("<TH align=center style=" & Chr(34) & "width: 142px" & Chr(34) & ">10</TH>")
                    .WriteLine("<TR bgcolor=" & Chr(34) & "white" & Chr(34) & ">")

                    For i = 1 To 10
                        drFrame = myGame.issGetFrameRow(i)
                        ' Frame 10 gets the three-box cell and frames 1 to 9 the two-box cell. The
                        ' same split by frame number recurs in the pin row below.
                        If i = 10 Then
                            issPrintHTML10thFrameBoxScore(myHTML, drFrame)
                        Else
                            issPrintHTMLFrameBoxScore(myHTML, drFrame)
                        End If
                    Next
                    .WriteLine("</TR>")

                    .WriteLine("<tr bgcolor=" & Chr(34) & "white" & Chr(34) & ">")
                    For i = 1 To 10
                        drFrame = myGame.issGetFrameRow(i)
                        If i = 10 Then
                            ' The tenth frame's pin cell holds a nested table of two diagrams, and
                            ' passing "X" as the second field makes issPrintHTMLFramePins draw one
                            ' ball alone. After a non-strike first ball it pairs balls 1 and 2,
                            ' then shows ball 3 alone. After a strike it shows ball 1 alone, then
                            ' ball 3 alone if the second ball was also a strike, or balls 2 and 3
                            ' as a pair otherwise.
                            .WriteLine("<td align=center border=0 cellPadding=0")
                            .WriteLine("cellSpacing=0 style=" & Chr(34) & "width: 142px; height: 68px" & Chr(34) & ">")
                            .WriteLine("<table><tr>")
                            If drFrame("Ball1") <> "X" Then
                                issPrintHTMLFramePins(myHTML, drFrame, "Ball1PinsMissed", "Ball2PinsMissed")
                                issPrintHTMLFramePins(myHTML, drFrame, "Ball3PinsMissed", "X")
                            Else
                                issPrintHTMLFramePins(myHTML, drFrame, "Ball1PinsMissed", "X")
                                If drFrame("Ball2") = "X" Then
                                    issPrintHTMLFramePins(myHTML, drFrame, "Ball3PinsMissed", "X")
                                Else
                                    issPrintHTMLFramePins(myHTML, drFrame, "Ball2PinsMissed", "Ball3PinsMissed")
                                End If
                            End If
                            .WriteLine("</tr>")
                            .WriteLine("</table>")
                            .WriteLine("</td>")
                        Else
                            issPrintHTMLFramePins(myHTML, drFrame, "Ball1PinsMissed", "Ball2PinsMissed")
                        End If
                    Next
                    .WriteLine("<TR>")
                    For i = 1 To 10
                        drFrame = myGame.issGetFrameRow(i)
                        .WriteLine("<td width=" & Chr(34) & "67px" & Chr(34) & "><font size=" & Chr(34) & "2" & Chr(34) & "><center>Lane: " & nz(drFrame("LaneNo"), "") & "</center><br>")
                        ' The ball model is looked up in tblBowlerBalls by the frame's BallID. A
                        ' null BallID is sent as 0, and a missing model is shown as ".".
                        .WriteLine("<center>" & nz(issDlookup("tblBowlerBalls", "Model", "BowlerBallID=" & nz(drFrame("BallID"), "0"), myApp.myCn), ".") & "</center><br>")
                        .WriteLine("<center>Feet:&nbsp; " & drFrame("FeetBoard") & "</center><br>")
                        .WriteLine("<center>Trgt: " & drFrame("TargetBoard") & "</center><br>")
                        ' TargetResult 1 reads Pull, 2 reads Hit, and any other value reads Push.
                        .WriteLine("<center>Trgt:&nbsp; " & IIf(drFrame("TargetResult") = 1, "Pull", IIf(drFrame("TargetResult") = 2, "Hit", "Push")) & "</center><br>")
                        ' PocketHit is evaluated as a Boolean, giving Y or N.
                        .WriteLine("<center>Pckt Hit: " & IIf(drFrame("PocketHit"), "Y", "N") & "</font></center></td>")
                    Next
                    .WriteLine("</TR>")

                    .WriteLine("</Table>")

                Next
            End With
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes one frame's pin diagram as a cell of ten 9x26 images in the order pins 7-10, 4-6,
    ''' 2-3, 1, testing mask bits 64-512, 8-32, 2-4 and 1; bit z-1 is pin z, as in the journal
    ''' routine. Later groups get relative top offsets of -15, -28 and -43 px, which draw them
    ''' higher than the text flow would place them. Each pin shows one of three images, chosen from
    ''' the masks named by sField1 and sField2.
    ''' </summary>
    Public Sub issPrintHTMLFramePins(myHTML As StreamWriter, drFrame As DataRow, Optional sField1 As String = "Ball1PinsMissed", Optional sField2 As String = "Ball2PinsMissed")
        Try
            With myHTML
                .WriteLine("<td align=center border=0 cellPadding=0")
                .WriteLine("cellSpacing=0 style=" & Chr(34) & "width: 67px; height: 68px" & Chr(34) & ">")
                ' "X" in sField2 is a marker, not a field name, and it switches to single-ball
                ' mode: a pin set in sField1's mask shows PinMissBall1, and any other pin shows
                ' PinDown3. In two-ball mode a pin set in sField2's mask shows PinMissBall2;
                ' otherwise a pin set in sField1's mask shows PinMissBall1; otherwise it shows
                ' PinDown3. With masks 64 and 0, pin 7 shows PinMissBall1.
                If sField2 = "X" Then
                    ' nz gives "0" for a null field, and And converts the value to an integer. Any
                    ' non-zero result counts as True, so only this pin's bit decides the image.
                    If nz(drFrame(sField1), "0") And 64 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 64 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 64 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        End If
                    End If
                End If
                ' A non-breaking space plus a space separates neighbouring pins, and <br> is
                ' written only after pins 6 and 3.
                .Write("&nbsp; ")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 128 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 128 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 128 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        End If
                    End If
                End If
                .Write("&nbsp; ")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 256 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 256 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 256 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        End If
                    End If
                End If
                .Write("&nbsp; ")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 512 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 512 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 512 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & ">")
                        End If
                    End If
                End If

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 8 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 8 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 8 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                        End If
                    End If
                End If
                .WriteLine("&nbsp; ")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 16 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 16 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 16 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                        End If
                    End If
                End If
                .WriteLine("&nbsp; ")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 32 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 32 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 32 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -15px" & Chr(34) & ">")
                        End If
                    End If
                End If
                .WriteLine("&nbsp; <br>")


                ' Pins 2 and 3 (bits 2 and 4) are lifted 28px; the head pin below is lifted 43px
                ' and moved 2px left.
                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 2 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 2 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 2 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                        End If
                    End If
                End If
                .WriteLine("&nbsp; ")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 4 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 4 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 4 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -28px" & Chr(34) & ">")
                        End If
                    End If
                End If
                .WriteLine("&nbsp; <br>")

                If sField2 = "X" Then
                    If nz(drFrame(sField1), "0") And 1 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -43px; left: -2px" & Chr(34) & ">")
                    Else
                        .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -43px; left: -2px" & Chr(34) & ">")
                    End If
                Else
                    If nz(drFrame(sField2), "0") And 1 Then
                        .Write("<img src=" & Chr(34) & "images\PinMissBall2.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -43px; left: -2px" & Chr(34) & ">")
                    Else
                        If nz(drFrame(sField1), "0") And 1 Then
                            .Write("<img src=" & Chr(34) & "images\PinMissBall1.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -43px; left: -2px" & Chr(34) & ">")
                        Else
                            .Write("<img src=" & Chr(34) & "images\PinDown3.jpg" & Chr(34) & " width=" & Chr(34) & "9" & Chr(34) & " height=" & Chr(34) & "26" & Chr(34) & " style=" & Chr(34) & "position: relative; top: -43px; left: -2px" & Chr(34) & ">")
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes the tenth frame's 142px cell: a nested table of three ball boxes followed by the
    ''' frame score. The first box turns red when issIsSplit reports a split for the first ball's
    ''' mask. The later boxes are tested only when the ball before them cleared the rack.
    ''' </summary>
    Public Sub issPrintHTML10thFrameBoxScore(myHtml As StreamWriter, drFrame As DataRow)

        Try
            With myHtml
                .WriteLine("<TD align=center style=" & Chr(34) & " padding:0px; width: 142px; color=black" & Chr(34) & ">")
                .WriteLine("<table style=" & Chr(34) & "padding: 0px; width: 100%; color=black" & Chr(34) & ">")
                .Write("<tr>")

                .Write("<td align=" & Chr(34) & "center" & Chr(34))
                .Write(" bgcolor=" & Chr(34) & IIf(issIsSplit(drFrame("Ball1PinsMissed")), "red", "white") & Chr(34) & ">")
                .WriteLine(ez(drFrame("Ball1"), ".") & "&nbsp;</td>")


                .Write("<td align=" & Chr(34) & "center" & Chr(34) & " style=" & Chr(34) & "border-bottom-style: solid; border-left-style: solid" & Chr(34))
                ' The second box is tested for a split only after a strike, because only then is
                ' the second ball thrown at a full rack.
                If drFrame("Ball1") = "X" Then
                    If issIsSplit(drFrame("Ball2PinsMissed")) Then
                        .Write(" bgcolor=" & Chr(34) & "red" & Chr(34))
                    End If
                End If
                .WriteLine(">")
                .WriteLine(ez(drFrame("Ball2"), ".") & "</td>")


                .Write("<td align=" & Chr(34) & "center" & Chr(34) & " style=" & Chr(34) & "border-bottom-style: solid; border-left-style: solid" & Chr(34))
                ' The third box is tested only after a strike or spare on the second ball, the two
                ' cases in which the third ball also faces a full rack.
                If drFrame("Ball2") = "X" Or drFrame("Ball2") = "/" Then
                    If issIsSplit(drFrame("Ball3PinsMissed")) Then
                        .Write(" bgcolor=" & Chr(34) & "red" & Chr(34))
                    End If
                End If
                .WriteLine(">")
                .WriteLine(ez(drFrame("Ball3"), ".") & "</td>")

                ' The frame score follows the nested table but stays inside the outer cell, so it
                ' shows below the ball boxes.
                .WriteLine("</tr></table>" & drFrame("FrameScore") & "</TD>")
            End With
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a 67px cell for frames 1 to 9: two ball boxes in a nested table, with the frame score
    ''' below. Only the first box can turn red, from issIsSplit on the first ball's mask. The
    ''' bordered second box is never tinted.
    ''' </summary>
    Public Sub issPrintHTMLFrameBoxScore(myHtml As StreamWriter, drFrame As DataRow)

        Try
            With myHtml
                .WriteLine("<TD align=center style=" & Chr(34) & " padding:0px; width: 67px; color=black" & Chr(34) & ">")
                .WriteLine("<table style=" & Chr(34) & "padding: 0px; width: 100%; color=black" & Chr(34) & ">")
                .WriteLine("<tr><td align=" & Chr(34) & "center" & Chr(34) & " color=black bgcolor=" & Chr(34) & IIf(issIsSplit(drFrame("Ball1PinsMissed")), "red", "white") & Chr(34) & " class=" & Chr(34) & "style2" & Chr(34) & ">" & ez(drFrame("Ball1"), ".") & "&nbsp;</td>")

                .WriteLine("<td align=" & Chr(34) & "center" & Chr(34) & " color=black style=" & Chr(34) & "border-bottom-style: solid; border-left-style: solid" & Chr(34) & "  class=" & Chr(34) & "style2" & Chr(34) & ">")
                .WriteLine(ez(drFrame("Ball2"), ".") & "</td>")

                .WriteLine("</tr></table>" & drFrame("FrameScore") & "</TD>")
            End With
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a plain-text score sheet for the first tblGames row with this GameID: a row of frame
    ''' numbers, a row of ball marks, a row of frame scores and a row of small pin grids. Nothing is
    ''' written when the ID matches no game. As in the other score-sheet routines, frame values come
    ''' from myGame, not from the query.
    ''' </summary>
    Public Sub issPrintGameWithOutHeader(ByRef myHTML As StreamWriter, iGameID As Integer, myGame As clsGameData)
        Dim dr As DataRow
        Dim drFrame As DataRow
        Dim dt As DataTable
        Dim i As Integer

        Try
            Dim myA As New OleDbDataAdapter("SELECT * FROM tbLGames WHERE GameID=" & iGameID, myApp.myCn)
            dt = New DataTable
            myA.Fill(dt)

            ' Only the first matching row is used; any further rows with the same ID are ignored.
            If dt.Rows.Count > 0 Then
                dr = dt.Rows(0)

                With myHTML
                    .WriteLine()
                    .WriteLine("<CENTER>Game " & dr("GameNo") & ":  " & dr("Score") & "</CENTER>")
                    If True Then
                        .WriteLine("<Center><Table border=1>")

                        .WriteLine("<TR>")
                        For i = 1 To 10
                            .WriteLine("<TH align=center>" & i & "</TH>")
                        Next
                        .WriteLine("<TR>")
                        For i = 1 To 10
                            ' Frames are fetched from myGame once per row type, ten calls each for
                            ' the mark, score and pin rows.
                            drFrame = myGame.issGetFrameRow(i)
                            If i = 10 Then
                                ' The tenth frame shows three marks and the others two. A null
                                ' mark becomes a single space, which keeps the cell from
                                ' collapsing.
                                .WriteLine("<TD align=center>" & (nz(drFrame("Ball1"), " ") & " " & nz(drFrame("Ball2"), " ") & " " & nz(drFrame("Ball3"), " ")) & "</TD>")
                            Else
                                .WriteLine("<TD align=center>" & (nz(drFrame("Ball1"), " ") & " " & nz(drFrame("Ball2"), " ")) & "</TD>")
                            End If
                        Next
                        .WriteLine("</TR>")

                        .WriteLine("<TR>")
                        For i = 1 To 10
                            drFrame = myGame.issGetFrameRow(i)
                            .WriteLine("<TD align=center>" & drFrame("FrameScore") & "</TD>")
                        Next
                        .WriteLine("</TR>")

                        If True Then
                            .WriteLine("<tr>")
                            For i = 1 To 10
                                drFrame = myGame.issGetFrameRow(i)
                                .WriteLine("<td align=center border=0 cellPadding=0")
                                .WriteLine("cellSpacing=0>")
                                ' Four small nested tables stack the pin rows 7-10, 4-6, 2-3 and
                                ' 1, which test bits 64-512, 8-32, 2-4 and 1 in turn.
                                .WriteLine("<table cellSpacing=0 cellPadding=0 border=0>")
                                .WriteLine("<tr>")
                                .Write("<td>")
                                ' Each grid cell reads the first two masks. It shows "-" when the
                                ' pin's bit is clear in Ball1PinsMissed, "o" when it is set there
                                ' but clear in Ball2PinsMissed, and "x" when it is set in both.
                                ' With masks 64 and 0, pin 7 shows "o". The third ball's mask is
                                ' never read, even for the tenth frame.
                                If nz(drFrame("Ball1PinsMissed"), "0") And 64 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 64 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 128 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 128 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 256 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 256 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 512 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 512 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .WriteLine("</tr></table>")

                                ' Ball1PinsMissed, Ball2PinsMissed, Ball3PinsMissed
                                .WriteLine("<table cellSpacing=0 cellPadding=0 border=0>")
                                .WriteLine("<TR>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 8 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 8 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 16 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 16 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 32 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 32 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .WriteLine("</TR></table>")

                                .WriteLine("<table cellSpacing=0 cellPadding=0 border=0>")
                                .WriteLine("<tr>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 2 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 2 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 4 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 4 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .WriteLine("</tr></table>")

                                .WriteLine("<table cellSpacing=0 cellPadding=0 border=0>")
                                .WriteLine("<tr>")
                                .Write("<td>")
                                If nz(drFrame("Ball1PinsMissed"), "0") And 1 Then
                                    If nz(drFrame("Ball2PinsMissed"), "0") And 1 Then
                                        .Write("x")
                                    Else
                                        .Write("o")
                                    End If
                                Else
                                    .Write("-")
                                End If
                                .Write("</td>")
                                .WriteLine("</tr></table>")
                                .WriteLine("</td>")
                            Next
                            .WriteLine("</tr>")
                        End If


                    End If
                    .WriteLine("</Table></Center>")
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Writes a profit/loss page and opens it. sType chooses the sections. "a" lists every
    ''' practice, league and tournament of iBowlerID. "p", "l" or "t" followed by a number lists
    ''' only that practice, league or tournament, and iBowlerID is then ignored; "l12" gives league
    ''' 12 only. Each row shows entry, bracket and side-pot costs and winnings, their totals and the
    ''' difference.
    ''' </summary>
    Public Sub issPrintProfitLossReport(iBowlerID As Integer, Optional sType As String = "a")
        Dim dr As DataRow
        Dim da As OleDbDataAdapter
        Dim dt As DataTable
        Dim myHTML As StreamWriter
        Dim drX As DataRow
        Dim daX As OleDbDataAdapter
        Dim dtX As DataTable

        Try
            ' Each run creates or overwrites Report.htm in the application's startup folder, a
            ' different file from the temp-folder report of csiGenerateHTMLReport.
            myHTML = New StreamWriter(Application.StartupPath & "\Report.htm")
            With myHTML
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<meta http-equiv= Content-Type  content= text/html; charset=iso-8859-1 >")
                .WriteLine("<meta name= Author  content= John Sample >")
                .WriteLine("<meta name= GENERATOR  content= Mirevan 2008 [John Sample] Reports >")
                .WriteLine("<title>Mirevan 2008 Profit/Loss Report</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF link=#0000FF vlink=#0000FF alink=#0000FF>")
                .WriteLine("<center><b><font size=+2 color= #000000 >Profit/Loss</font></b></center>")

                ' The first character of sType enables sections; "a" passes all three checks, so
                ' practices, leagues and tournaments are written in that order.
                If sType.Substring(0, 1) = "a" Or sType.Substring(0, 1) = "p" Then
                    If sType = "a" Then
                        da = New OleDbDataAdapter("SELECT * FROM tblPractices WHERe BowlerID=" & iBowlerID & " ORDER BY PracticeDate", myApp.myCn)
                    Else
                        ' Val reads the number after the letter and CInt rounds it, so a bare
                        ' letter, or text that does not start with a number, selects ID 0.
                        da = New OleDbDataAdapter("SELECT * FROM tblPractices WHERE PracticeID=" & CInt(Val(sType.Substring(1))) & " ORDER BY PracticeDate", myApp.myCn)
                    End If
                    dt = New DataTable
                    da.Fill(dt)

                    .WriteLine()
                    ' Practices share one table under a plain "Practice" heading, whereas each
                    ' league and each tournament below gets its own table.
                    .WriteLine("Practice")
                    .WriteLine("<CENTER><Table Border=1>")
                    .WriteLine("<TR>")
                    .WriteLine("<TH>Play Date</TH><TH># Games</TH>" &
                        "<TH>Entry Cost</TH><TH>Entry Won</TH>" &
                        "<TH>Bracket Cost</TH><TH>Bracket Won</TH>" &
                        "<TH>Side Pot Cost</TH><TH>Side Pot Won</TH>" &
                        "<TH>Total Cost</TH><TH>Total Won</TH>" &
                        "<TH>Bottom Line</TH>")
                    .WriteLine("</TR>")

                    For Each dr In dt.Rows
                        .WriteLine("<TR>")
                        ' Practice dates use the default conversion of the stored value; league
                        ' and tournament days below are formatted explicitly.
                        .WriteLine("<TD>" & dr("PracticeDate") & "</TD><TD>" & dr("NumberOfGames") & "</TD>")
                        .WriteLine("<TD>" & Format(CDbl(nz(dr("EntryFeeCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(dr("EntryFeeWon"), "0")), "$0") & "</TD>")
                        .WriteLine("<TD>" & Format(CDbl(nz(dr("BracketsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(dr("BracketsWon"), "0")), "$0") & "</TD>")
                        .WriteLine("<TD>" & Format(CDbl(nz(dr("SidePotsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(dr("SidePotsWon"), "0")), "$0") & "</TD>")
                        ' Total cost adds the entry, bracket and side-pot costs, and total won
                        ' adds the three winnings, with nulls counted as 0. The bottom line is won
                        ' minus cost: costs 20, 10 and 5 with winnings 0, 25 and 0 give $35, $25
                        ' and -$10. "$0" rounds every figure to whole dollars.
                        .WriteLine("<TD>" & Format(CDbl(nz(dr("EntryFeeCost"), "0")) + CDbl(nz(dr("BracketsCost"), "0")) + CDbl(nz(dr("SidePotsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(dr("EntryFeeWon"), "0")) + CDbl(nz(dr("BracketsWon"), "0")) + CDbl(nz(dr("SidePotsWon"), "0")), "$0") & "</TD>")
                        .WriteLine("<TD>" & Format(CDbl(nz(dr("EntryFeeWon"), "0")) + CDbl(nz(dr("BracketsWon"), "0")) + CDbl(nz(dr("SidePotsWon"), "0")) - (CDbl(nz(dr("EntryFeeCost"), "0")) + CDbl(nz(dr("BracketsCost"), "0")) + CDbl(nz(dr("SidePotsCost"), "0"))), "$0") & "</TD>")
                        .WriteLine("</TR>")
                    Next
                    .WriteLine("</Table><Center>")
                End If

                If sType.Substring(0, 1) = "a" Or sType.Substring(0, 1) = "l" Then
                    If sType = "a" Then
                        da = New OleDbDataAdapter("SELECT * FROM tblLeagues  WHERE BowlerID = " & iBowlerID & " ORDER BY LeagueName", myApp.myCn)
                    Else
                        da = New OleDbDataAdapter("SELECT * FROM tblLeagues  WHERE LeagueID= " & CInt(Val(sType.Substring(1))) & " ORDER BY LeagueName", myApp.myCn)
                    End If

                    dt = New DataTable
                    da.Fill(dt)

                    ' Each league gets its own heading and table, with one row per league day
                    ' ordered by PlayDate. The games column shows the league's GamesPerSet, so it
                    ' is the same on every day.
                    For Each dr In dt.Rows
                        .WriteLine("<P></P>")
                        .WriteLine("League:  " & dr("LeagueName"))
                        .WriteLine("<CENTER><Table Border=1>")
                        .WriteLine("<TR>")
                        .WriteLine("<TH>Play Date</TH><TH># Games</TH>" &
                            "<TH>Entry Cost</TH><TH>Entry Won</TH>" &
                            "<TH>Bracket Cost</TH><TH>Bracket Won</TH>" &
                            "<TH>Side Pot Cost</TH><TH>Side Pot Won</TH>" &
                            "<TH>Total Cost</TH><TH>Total Won</TH>" &
                            "<TH>Bottom Line</TH>")
                        .WriteLine("</TR>")
                        ' League days are fetched separately for each league, so there is one
                        ' extra query per league listed.
                        daX = New OleDbDataAdapter("SELECT * FROM tblLeagueDays WHERE LeagueID=" & dr("LeagueID") & " ORDER BY PlayDate", myApp.myCn)
                        dtX = New DataTable
                        daX.Fill(dtX)
                        For Each drX In dtX.Rows
                            .WriteLine("<TR>")
                            ' In the custom format "MM/dd/yyyy", the "/" is replaced by the
                            ' current culture's date separator.
                            .WriteLine("<TD>" & Format(drX("PlayDate"), "MM/dd/yyyy") &
                                       "</TD><TD>" & dr("GamesPerSet") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("EntryFeeCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("EntryFeeWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("BracketsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("BracketsWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("SidePotsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("SidePotsWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("EntryFeeCost"), "0")) + CDbl(nz(drX("BracketsCost"), "0")) + CDbl(nz(drX("SidePotsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("EntryFeeWon"), "0")) + CDbl(nz(drX("BracketsWon"), "0")) + CDbl(nz(drX("SidePotsWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("EntryFeeWon"), "0")) + CDbl(nz(drX("BracketsWon"), "0")) + CDbl(nz(drX("SidePotsWon"), "0")) - (CDbl(nz(drX("EntryFeeCost"), "0")) + CDbl(nz(drX("BracketsCost"), "0")) + CDbl(nz(drX("SidePotsCost"), "0"))), "$0") & "</TD>")
                            .WriteLine("</TR>")
                        Next
                        .WriteLine("</Table><Center>")
                    Next
                End If


                If sType.Substring(0, 1) = "a" Or sType.Substring(0, 1) = "t" Then
                    If sType = "a" Then
                        da = New OleDbDataAdapter("SELECT * FROM tblTournaments WHERE BowlerID = " & iBowlerID, myApp.myCn)
                    Else
                        da = New OleDbDataAdapter("SELECT * FROM tblTournaments  WHERE TournamentID= " & CInt(Val(sType.Substring(1))), myApp.myCn)
                    End If
                    dt = New DataTable
                    da.Fill(dt)

                    ' Tournaments follow the league layout: one table per tournament, rows from
                    ' tblTournamentDays ordered by PlayDate, and GamesPerSet taken from the
                    ' tournament row.
                    For Each dr In dt.Rows
                        .WriteLine("<P></P>")
                        .WriteLine("Tournament:  " & dr("TournamentName"))
                        .WriteLine("<CENTER><Table Border=1>")
                        .WriteLine("<TR>")
                        .WriteLine("<TH>Play Date</TH><TH># Games</TH>" &
                            "<TH>Entry Cost</TH><TH>Entry Won</TH>" &
                            "<TH>Bracket Cost</TH><TH>Bracket Won</TH>" &
                            "<TH>Side Pot Cost</TH><TH>Side Pot Won</TH>" &
                            "<TH>Total Cost</TH><TH>Total Won</TH>" &
                            "<TH>Bottom Line</TH>")
                        .WriteLine("</TR>")

                        daX = New OleDbDataAdapter("SELECT * FROM tblTournamentDays WHERE TournamentID=" & dr("TournamentID") & " ORDER BY PlayDate", myApp.myCn)
                        dtX = New DataTable
                        daX.Fill(dtX)
                        For Each drX In dtX.Rows
                            .WriteLine("<TR>")
                            .WriteLine("<TD>" & Format(drX("PlayDate"), "MM/dd/yyyy") &
                                       "</TD><TD>" & dr("GamesPerSet") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("EntryFeeCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("EntryFeeWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("BracketsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("BracketsWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("SidePotsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("SidePotsWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("EntryFeeCost"), "0")) + CDbl(nz(drX("BracketsCost"), "0")) + CDbl(nz(drX("SidePotsCost"), "0")), "$0") & "</TD><TD>" & Format(CDbl(nz(drX("EntryFeeWon"), "0")) + CDbl(nz(drX("BracketsWon"), "0")) + CDbl(nz(drX("SidePotsWon"), "0")), "$0") & "</TD>")
                            .WriteLine("<TD>" & Format(CDbl(nz(drX("EntryFeeWon"), "0")) + CDbl(nz(drX("BracketsWon"), "0")) + CDbl(nz(drX("SidePotsWon"), "0")) - (CDbl(nz(drX("EntryFeeCost"), "0")) + CDbl(nz(drX("BracketsCost"), "0")) + CDbl(nz(drX("SidePotsCost"), "0"))), "$0") & "</TD>")
                            .WriteLine("</TR>")
                        Next
                        .WriteLine("</Table><Center>")
                    Next
                End If

                .WriteLine("<p></p><br><center><font size=-1>This Report Was Processed by Mirevan 2008 Software. Copyrighted")
                .WriteLine("<br>For More Information Visit <a href= http://www.bowlingscores.example >Mirevan</a></font></center>")
                .WriteLine("</body>")
                .WriteLine("</html>")
                ' Close flushes and releases the file before issLaunchWebPage hands it to the
                ' browser.
                .Close()
            End With

            issLaunchWebPage(Application.StartupPath & "\Report.htm")
        Catch ex As Exception
            ' myHTML is still Nothing if the writer itself failed to open, hence the check.
            ' Otherwise closing releases the file so the next run can overwrite it.
            If myHTML IsNot Nothing Then myHTML.Close()
            MessageBox.Show(ex.ToString)
        End Try


    End Sub
    ''' <summary>
    ''' Fills sollatraProfit's tblHeader with one row per practice, league day or tournament day between
    ''' tFrom and tTo, then shows rptProfitLoss in a modal preview. sStyle is matched
    ''' case-insensitively against all, practice, league and tournament.
    ''' </summary>
    Public Sub issPrintProfitLossReport(iBowlerID As Integer, tFrom As DateTime, tTo As DateTime, sStyle As String, iStyleID As Integer)
        Dim ds As sollatraProfit
        Dim dr As DataRow
        Dim drX As DataRow

        Dim dt As DataTable
        Dim frm As frmPrintPreview

        Try
            ' A new typed dataset is created on each call, so tblHeader holds only this run's
            ' rows.
            ds = New sollatraProfit

            If sStyle.ToLower = "all" Or sStyle.ToLower = "practice" Then
                ' Dates are written as #MM/dd/yyyy HH:mm:ss# literals in the invariant culture, so
                ' the month always comes first whatever the user's regional settings. Both bounds
                ' are inclusive and the time part counts: a tTo at midnight leaves out anything
                ' stamped later that day.
                dt = basDataAccess.csiGetDataTable("SELECT * FROM tblPractices WHERE BowlerID=" & iBowlerID & " AND PracticeDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND PracticeDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#", myApp.myCn)
                ' Select with an empty filter returns every row, sorted ascending by PracticeDate
                ' on the client. Sections are appended in turn, so tblHeader holds all practices,
                ' then all league days, then all tournament days, each group sorted by date but
                ' not interleaved with the others.
                Dim drXX() As DataRow = dt.Select("", "PracticeDate")
                For i As Integer = 0 To drXX.Length - 1
                    dr = drXX(i)
                    drX = ds.Tables("tblHeader").NewRow
                    ' Practice rows are named "Practice"; league and tournament rows carry their
                    ' league or tournament name instead.
                    drX("EventName") = "Practice"
                    drX("EventDate") = dr("PracticeDate")
                    drX("EntrySpent") = dr("EntryFeeCost")
                    drX("EntryWon") = dr("EntryFeeWon")
                    drX("BracketWon") = dr("BracketsWon")
                    drX("BracketSpent") = dr("BracketsCost")
                    drX("PotSpent") = dr("SidePotsCost")
                    drX("PotWon") = dr("SidePotsWon")
                    ' Motel, food, dry-cleaning, gas, equipment and other costs are copied as
                    ' stored, nulls included. No totals are computed here.
                    drX("Motel") = dr("MotelCosts")
                    drX("Food") = dr("FoodCosts")
                    drX("DryCleaning") = dr("DryCleaning")
                    drX("Gas") = dr("Gas")
                    drX("Equipment") = dr("Equipment")
                    drX("Other") = dr("OtherCosts")
                    ' PrintName, PrintFrom and PrintTo are copied onto every row. They carry the
                    ' selection exactly as given, including the original casing of sStyle.
                    drX("PrintName") = sStyle
                    drX("PrintFrom") = tFrom
                    drX("PrintTo") = tTo
                    ds.Tables("tblHeader").Rows.Add(drX)
                Next
            End If

            If sStyle.ToLower = "all" Or sStyle.ToLower = "league" Then
                ' iStyleID 0 selects every league of the bowler; any other value narrows the query
                ' to that LeagueID. The practice section above ignores iStyleID.
                If iStyleID = 0 Then
                    dt = basDataAccess.csiGetDataTable("SELECT LeagueName, tblLeagueDays.* FROM tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID WHERE BowlerID=" & iBowlerID & " AND PlayDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND PlayDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#", myApp.myCn)
                Else
                    dt = basDataAccess.csiGetDataTable("SELECT LeagueName, tblLeagueDays.* FROM tblLeagueDays INNER JOIN tblLeagues ON tblLeagueDays.LeagueID=tblLeagues.LeagueID WHERE BowlerID=" & iBowlerID & " AND tblLeagueDays.LeagueID=" & iStyleID & " AND PlayDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND PlayDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#", myApp.myCn)
                End If
                Dim drXX() As DataRow = dt.Select("", "PlayDate")
                For i As Integer = 0 To drXX.Length - 1
                    dr = drXX(i)
                    drX = ds.Tables("tblHeader").NewRow
                    ' The name is looked up again by LeagueID, and a null result is stored as an
                    ' empty string.
                    drX("EventName") = nz(issDlookup("tblLeagues", "LeagueName", "LeagueID=" & dr("LeagueID"), myApp.myCn), "")
                    drX("EventDate") = dr("PlayDate")
                    drX("EntrySpent") = dr("EntryFeeCost")
                    drX("EntryWon") = dr("EntryFeeWon")
                    drX("BracketWon") = dr("BracketsWon")
                    drX("BracketSpent") = dr("BracketsCost")
                    drX("PotSpent") = dr("SidePotsCost")
                    drX("PotWon") = dr("SidePotsWon")
                    drX("Motel") = dr("MotelCosts")
                    drX("Food") = dr("FoodCosts")
                    drX("DryCleaning") = dr("DryCleaning")
                    drX("Gas") = dr("Gas")
                    drX("Equipment") = dr("Equipment")
                    drX("Other") = dr("OtherCosts")
                    drX("PrintName") = sStyle
                    drX("PrintFrom") = tFrom
                    drX("PrintTo") = tTo
                    ds.Tables("tblHeader").Rows.Add(drX)
                Next
            End If

            If sStyle.ToLower = "all" Or sStyle.ToLower = "tournament" Then
                ' The same iStyleID rule as for leagues, applied to TournamentID.
                If iStyleID = 0 Then
                    dt = basDataAccess.csiGetDataTable("SELECT TournamentName, tblTournamentDays.* FROM tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID WHERE BowlerID=" & iBowlerID & " AND PlayDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND PlayDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#", myApp.myCn)
                Else
                    dt = basDataAccess.csiGetDataTable("SELECT TournamentName, tblTournamentDays.* FROM tblTournamentDays INNER JOIN tblTournaments ON tblTournamentDays.TournamentID=tblTournaments.TournamentID WHERE BowlerID=" & iBowlerID & " AND tblTournamentDays.TournamentID=" & iStyleID & " AND PlayDate>=#" & tFrom.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "# AND PlayDate<=#" & tTo.ToString("MM/dd/yyyy HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#", myApp.myCn)
                End If
                Dim drXX() As DataRow = dt.Select("", "PlayDate")
                For i As Integer = 0 To drXX.Length - 1
                    dr = drXX(i)
                    drX = ds.Tables("tblHeader").NewRow
                    drX("EventName") = dr("TournamentName")
                    drX("EventDate") = dr("PlayDate")
                    drX("EntrySpent") = dr("EntryFeeCost")
                    drX("EntryWon") = dr("EntryFeeWon")
                    drX("BracketWon") = dr("BracketsWon")
                    drX("BracketSpent") = dr("BracketsCost")
                    drX("PotSpent") = dr("SidePotsCost")
                    drX("PotWon") = dr("SidePotsWon")
                    drX("Motel") = dr("MotelCosts")
                    drX("Food") = dr("FoodCosts")
                    drX("DryCleaning") = dr("DryCleaning")
                    drX("Gas") = dr("Gas")
                    drX("Equipment") = dr("Equipment")
                    drX("Other") = dr("OtherCosts")
                    drX("PrintName") = sStyle
                    drX("PrintFrom") = tFrom
                    drX("PrintTo") = tTo
                    ds.Tables("tblHeader").Rows.Add(drX)
                Next
            End If


            ' The filled dataset becomes rptProfitLoss's data source, and the report is shown in
            ' frmPrintPreview's CrystalReportViewer1. ShowDialog blocks until the preview is
            ' closed.
            Dim myRpt As New rptProfitLoss
            myRpt.SetDataSource(ds)
            frm = New frmPrintPreview
            frm.CrystalReportViewer1.ReportSource = myRpt
            frm.ShowDialog()


        Catch ex As Exception
            ' Shows the full exception text; if filling failed, no preview is opened.
            MessageBox.Show(ex.ToString)
        End Try


    End Sub


End Module
