Imports System.Data.OleDb

''' <summary>
''' Shared data access: a query into a DataTable, and a table's data adapter with its commands.
''' </summary>
Module basDataAccess

    Public Function csiGetDataTable(ByVal sSQL As String, ByVal cn As OleDbConnection) As DataTable
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(sSQL, cn)
        da.Fill(dt)
        Return dt
    End Function

    ''' <summary>
    ''' Selects every column of sTable filtered by sWhere and ordered by sOrder. With fBuildCommands
    ''' the adapter also gets INSERT (without the AutoNumber key sKeyField), UPDATE and DELETE
    ''' commands over all the columns, and each inserted row gets its new key back.
    ''' </summary>
    Public Function csiGetDataAdapter(ByVal sTable As String, ByVal cn As OleDbConnection, ByVal sKeyField As String, ByVal sWhere As String, Optional ByVal sOrder As String = "", Optional ByVal fBuildCommands As Boolean = False) As OleDbDataAdapter
        Dim sSQL As String = "SELECT * FROM " & sTable
        If sWhere <> "" Then sSQL &= " WHERE " & sWhere
        If sOrder <> "" Then sSQL &= " ORDER BY " & sOrder
        Dim da As New OleDbDataAdapter(sSQL, cn)

        If fBuildCommands Then
            Dim sColumns As String = ""
            Dim sValues As String = ""
            Dim sSets As String = ""
            da.InsertCommand = New OleDbCommand("", cn)
            da.UpdateCommand = New OleDbCommand("", cn)
            da.DeleteCommand = New OleDbCommand("DELETE FROM " & sTable & " WHERE [" & sKeyField & "]=?", cn)

            ' The parameters follow the column order, as the ? marks bind by position.
            For Each dc As DataColumn In csiGetDataTable("SELECT * FROM " & sTable & " WHERE 1=0", cn).Columns
                If String.Compare(dc.ColumnName, sKeyField, True) <> 0 Then
                    sColumns &= IIf(sColumns = "", "", ", ") & "[" & dc.ColumnName & "]"
                    sValues &= IIf(sValues = "", "?", ", ?")
                    sSets &= IIf(sSets = "", "", ", ") & "[" & dc.ColumnName & "]=?"
                    da.InsertCommand.Parameters.Add(New OleDbParameter("@" & dc.ColumnName, TypeToOleDbType(dc.DataType), 0, dc.ColumnName))
                    da.UpdateCommand.Parameters.Add(New OleDbParameter("@" & dc.ColumnName, TypeToOleDbType(dc.DataType), 0, dc.ColumnName))
                End If
            Next
            da.InsertCommand.CommandText = "INSERT INTO " & sTable & " (" & sColumns & ") VALUES (" & sValues & ")"
            da.UpdateCommand.CommandText = "UPDATE " & sTable & " SET " & sSets & " WHERE [" & sKeyField & "]=?"
            da.UpdateCommand.Parameters.Add(New OleDbParameter("@" & sKeyField, OleDbType.Integer, 4, sKeyField)).SourceVersion = DataRowVersion.Original
            da.DeleteCommand.Parameters.Add(New OleDbParameter("@" & sKeyField, OleDbType.Integer, 4, sKeyField)).SourceVersion = DataRowVersion.Original

            ' @@IDENTITY is read on the same connection right after each insert.
            AddHandler da.RowUpdated, Sub(sender As Object, e As OleDbRowUpdatedEventArgs)
                                          If e.StatementType = StatementType.Insert Then
                                              e.Row(sKeyField) = New OleDbCommand("SELECT @@IDENTITY", cn).ExecuteScalar()
                                          End If
                                      End Sub
        End If

        Return da
    End Function

    ''' <summary>The OLE DB type of a DataTable column's type.</summary>
    Public Function TypeToOleDbType(ByVal t As Type) As OleDbType
        Select Case Type.GetTypeCode(t)
            Case TypeCode.Boolean
                Return OleDbType.Boolean
            Case TypeCode.DateTime
                Return OleDbType.Date
            Case TypeCode.Double, TypeCode.Single, TypeCode.Decimal
                Return OleDbType.Double
            Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                Return OleDbType.Integer
            Case Else
                Return OleDbType.VarChar
        End Select
    End Function

End Module
