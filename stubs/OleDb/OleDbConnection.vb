' Stand-in for System.Data.OleDb with the Jet provider, which Mono does not implement. These types
' are compiled into MireVan (its own sources win over the framework's types of the same name) and
' hand the work on to SQLite through Mono.Data.Sqlite: the Jet database file (Data.mdb) is a
' SQLite file, and JetSql translates the Jet SQL the program sends. Only the members it calls.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        [Char] = 129
        VarChar = 200
    End Enum

    Public Class OleDbConnection
        Private _sDataSource As String
        Friend Sqlite As SqliteConnection

        ''' <summary>Only the Data Source part of the Jet connection string is used.</summary>
        Public Sub New(ByVal sConnectionString As String)
            For Each sPart As String In sConnectionString.Split(";"c)
                Dim i As Integer = sPart.IndexOf("="c)
                If i > 0 AndAlso String.Compare(sPart.Substring(0, i).Trim, "Data Source", True) = 0 Then
                    _sDataSource = sPart.Substring(i + 1).Trim
                End If
            Next
        End Sub

        Public ReadOnly Property State() As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            If Sqlite IsNot Nothing Then Throw New InvalidOperationException("The connection is already open.")
            ' Like Jet, a missing file is an error rather than a new empty database.
            Dim cn As New SqliteConnection("Data Source=" & RealPath(_sDataSource) & ";FailIfMissing=True")
            cn.Open()
            Sqlite = cn
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then
                Sqlite.Close()
                Sqlite = Nothing
            End If
        End Sub

        ''' <summary>
        ''' Native SQLite sees neither Windows separators nor MONO_IOMAP, so each part of the path
        ''' takes the name that exists on disk, matched without regard to case (data.mdb and
        ''' Data.mdb are one file, as on Windows).
        ''' </summary>
        Private Shared Function RealPath(ByVal sPath As String) As String
            Dim sParts() As String = sPath.Replace("\"c, "/"c).Split("/"c)
            Dim sResult As String = If(sPath.StartsWith("/") OrElse sPath.StartsWith("\"), "/", "")
            For Each sPart As String In sParts
                If sPart = "" Then Continue For
                Dim sDir As String = If(sResult = "", ".", sResult)
                Dim sName As String = sPart
                If Directory.Exists(sDir) Then
                    For Each sEntry As String In Directory.GetFileSystemEntries(sDir)
                        Dim sEntryName As String = Path.GetFileName(sEntry)
                        If sEntryName = sPart Then
                            sName = sEntryName
                            Exit For
                        ElseIf String.Compare(sEntryName, sPart, True) = 0 Then
                            sName = sEntryName
                        End If
                    Next
                End If
                sResult = If(sResult = "" OrElse sResult.EndsWith("/"), sResult, sResult & "/") & sName
            Next
            Return sResult
        End Function
    End Class

End Namespace
