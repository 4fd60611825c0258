''' <summary>
''' Print Score Sheet: writes a blank sheet of the chosen type, to be filled in by hand at the
''' lanes, to Report.htm and opens it in the browser like the other reports.
''' </summary>
Public Class frmScoreSheetType

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            Dim sFile As String = Application.StartupPath & "\Report.htm"
            Dim iGame, i As Integer
            ' A rack with every pin standing (mask 1023), drawn by the reports' own pin writer.
            Dim dt As New DataTable
            dt.Columns.Add("Ball1PinsMissed", GetType(Integer))
            Dim drRack As DataRow = dt.NewRow
            drRack("Ball1PinsMissed") = 1023

            Dim outStream As New IO.StreamWriter(sFile)
            With outStream
                .WriteLine("<html>")
                .WriteLine("<head>")
                .WriteLine("<title>Score Sheet</title>")
                .WriteLine("</head>")
                .WriteLine("<body text=#000000 bgcolor=#FFFFFF>")
                .WriteLine("<center><b><font size=+2 color= #000000 >Score Sheet</font></b></center>")
                .WriteLine("<p>Bowler: ____________________ &nbsp; Date: ____________ &nbsp; Center: ____________________ &nbsp; Lanes: ________</p>")
                For iGame = 1 To CInt(nudGames.Value)
                    .WriteLine("<CENTER>Game " & iGame & "</CENTER>")
                    .WriteLine("<Center><Table border=1>")
                    .WriteLine("<TR>")
                    For i = 1 To 10
                        .WriteLine("<TH align=center>" & i & "</TH>")
                    Next
                    .WriteLine("<TH align=center>Total</TH>")
                    .WriteLine("</TR>")
                    .WriteLine("<TR>")
                    ' One box per ball: two in frames 1-9, three in the tenth, over the space for
                    ' the running score.
                    For i = 1 To 10
                        .Write("<TD style=" & Chr(34) & "padding:0px; width: " & IIf(i = 10, "142px", "67px") & "; height: 48px" & Chr(34) & " valign=top>")
                        .Write("<table border=1 cellspacing=0 align=right><tr><td>&nbsp;&nbsp;&nbsp;</td><td>&nbsp;&nbsp;&nbsp;</td>")
                        If i = 10 Then .Write("<td>&nbsp;&nbsp;&nbsp;</td>")
                        .WriteLine("</tr></table></TD>")
                    Next
                    .WriteLine("<TD style=" & Chr(34) & "width: 67px" & Chr(34) & ">&nbsp;</TD>")
                    .WriteLine("</TR>")
                    If rbPins.Checked Then
                        .WriteLine("<TR>")
                        For i = 1 To 10
                            basReportGen.issPrintHTMLFramePins(outStream, drRack, "Ball1PinsMissed", "X")
                            .WriteLine("</td>")
                        Next
                        .WriteLine("<TD>&nbsp;</TD>")
                        .WriteLine("</TR>")
                    End If
                    .WriteLine("</Table></Center><br>")
                Next
                .WriteLine("</body>")
                .WriteLine("</html>")
                ' Closed before the browser opens it, so the whole page is on disk.
                .Close()
            End With
            Me.Close()
            clsUtilities.issLaunchWebPage(sFile)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
