' Reads and writes application settings kept as rows of tblGlobalSettings over OLE DB, and reads
' and creates keys and values under HKEY_LOCAL_MACHINE. A setting row is identified by Type
' (Global, Machine or User), TypeName (a machine name, a user name or 'Default') and Label, and
' tSettingType picks which typed value column is used. issGetAppSetting and issSetAppSetting
' handle the connection the same way: they use the one passed in or myApp.myCn, open it only if it
' is closed, and close it in Finally only if they opened it. Exceptions are shown in a message box
' and not rethrown, so callers get Nothing or silently nothing written. issCreateSubKey relies on
' issGetSubKeys to make sure the parent key exists.
Imports System.Management
Imports Microsoft.Win32
Imports System.Data.OleDb

Module basSettings
    ''' <summary>
    ''' Selects which Type value rows must carry; Machine and User rows are further matched on
    ''' TypeName against the current machine or user name.
    ''' </summary>
    Enum tSettingLocale
        vbGlobal = 1
        vbMachine = 2
        vbUser = 3
    End Enum
    ''' <summary>
    ''' Maps to a value column: String to ValueString, Integer to ValueLong, Double to ValueDouble,
    ''' Date to ValueDate, Bit to ValueBoolean and, when reading only, Object to ValueObject.
    ''' </summary>
    Enum tSettingType
        vbString = 1
        vbInteger = 2
        vbDouble = 3
        vbDate = 4
        vbBit = 5
        vbObject = 6
    End Enum

    ''' <summary>
    ''' OLE DB binds "?" placeholders by position, so callers must add parameters in the same order
    ''' the placeholders appear in the SQL text; a Nothing value is sent as an empty string.
    ''' </summary>
    Private Sub AddParameter(ByVal newCommand As OleDbCommand, ByVal vValue As Object)
        If vValue Is Nothing Then
            vValue = ""
        End If
        newCommand.Parameters.AddWithValue("?", vValue)
    End Sub

    ''' <summary>
    ''' Global lookups use ExecuteScalar and yield Nothing when no row matches, while Machine and
    ''' User lookups fall back to the TypeName 'Default' row and throw if that is missing too. The
    ''' value comes back as the raw column value, which may be DBNull for a null column, and the
    ''' caller converts it.
    ''' </summary>
    Public Function issGetAppSetting(ByVal sSettingName As String, ByVal iLocale As tSettingLocale, ByVal iType As tSettingType, Optional ByVal mycn As OleDbConnection = Nothing) As Object
        ' Records whether the connection was already open on entry, so Finally closes only a
        ' connection this call opened and leaves a caller's open connection as it was.
        Dim bLeaveOpen As Boolean = True
        Try
            If mycn Is Nothing Then
                mycn = myApp.myCn
            End If
            Dim sMachine As String
            Dim sUser As String
            ' These become the TypeName filter for User and Machine rows.
            sUser = System.Environment.UserName
            sMachine = System.Environment.MachineName


            Dim newCommand As OleDbCommand
            Dim myReader As OleDbDataReader

            Dim sCommandString As String
            Dim sValueField As String
            Dim oReturn As Object

            If mycn.State = ConnectionState.Open Then
                bLeaveOpen = True
            Else
                mycn.Open()
                bLeaveOpen = False
            End If


            ' Example: ("Port", vbMachine, vbInteger) on machine PC1 selects ValueLong where
            ' Type='Machine', TypeName='PC1' and Label='Port'; with no row it retries with
            ' TypeName='Default'; with neither it throws "Machine Setting [Port] Not Found", which
            ' the Catch shows.
            Select Case iLocale

                Case tSettingLocale.vbGlobal
                    Select Case iType
                        Case tSettingType.vbString
                            sValueField = "ValueString"
                        Case tSettingType.vbInteger
                            sValueField = "ValueLong"
                        Case tSettingType.vbDouble
                            sValueField = "ValueDouble"
                        Case tSettingType.vbDate
                            sValueField = "ValueDate"
                        Case tSettingType.vbBit
                            sValueField = "ValueBoolean"
                        Case tSettingType.vbObject
                            sValueField = "ValueObject"
                    End Select
                    ' The column name cannot be a parameter, so it is concatenated into the text;
                    ' only the label travels as a "?" value. rtrim lets stored values with
                    ' trailing padding still match.
                    sCommandString = "SELECT " & sValueField & " FROM tblGlobalSettings WHERE rtrim(Type)='Global' AND rtrim(Label)=?"
                    newCommand = New OleDbCommand(sCommandString, mycn)
                    AddParameter(newCommand, sSettingName)
                    ' ExecuteScalar returns the first column of the first row, or Nothing when the
                    ' query returns no rows.
                    oReturn = newCommand.ExecuteScalar

                Case tSettingLocale.vbMachine
                    Select Case iType
                        Case tSettingType.vbString
                            sValueField = "ValueString"
                        Case tSettingType.vbInteger
                            sValueField = "ValueLong"
                        Case tSettingType.vbDouble
                            sValueField = "ValueDouble"
                        Case tSettingType.vbDate
                            sValueField = "ValueDate"
                        Case tSettingType.vbBit
                            sValueField = "ValueBoolean"
                        Case tSettingType.vbObject
                            sValueField = "ValueObject"
                    End Select
                    sCommandString = "SELECT " & sValueField & " FROM tblGlobalSettings WHERE rtrim(Type)='Machine' AND TypeName=? AND rtrim(Label)=?"
                    newCommand = New OleDbCommand(sCommandString, mycn)
                    AddParameter(newCommand, sMachine)
                    AddParameter(newCommand, sSettingName)
                    myReader = newCommand.ExecuteReader
                    ' Only the first matching row is read; the reader is closed on each branch
                    ' before the fallback query runs on the same connection.
                    If myReader.Read Then
                        oReturn = myReader.Item(0)
                        myReader.Close()
                    Else
                        'look for default
                        myReader.Close()
                        sCommandString = "SELECT " & sValueField & " FROM tblGlobalSettings WHERE rtrim(Type)='Machine' AND TypeName='Default' AND rtrim(Label)=?"
                        newCommand = New OleDbCommand(sCommandString, mycn)
                        AddParameter(newCommand, sSettingName)
                        myReader = newCommand.ExecuteReader
                        If myReader.Read Then
                            oReturn = myReader.Item(0)
                            myReader.Close()
                        Else
                            myReader.Close()
                            Throw New Exception("Machine Setting [" & sSettingName & "] Not Found")
                        End If
                    End If

                Case tSettingLocale.vbUser
                    Select Case iType
                        Case tSettingType.vbString
                            sValueField = "ValueString"
                        Case tSettingType.vbInteger
                            sValueField = "ValueLong"
                        Case tSettingType.vbDouble
                            sValueField = "ValueDouble"
                        Case tSettingType.vbDate
                            sValueField = "ValueDate"
                        Case tSettingType.vbBit
                            sValueField = "ValueBoolean"
                        Case tSettingType.vbObject
                            sValueField = "ValueObject"
                    End Select
                    sCommandString = "SELECT " & sValueField & " FROM tblGlobalSettings WHERE rtrim(Type)='User' AND TypeName=? AND rtrim(Label)=?"
                    newCommand = New OleDbCommand(sCommandString, mycn)
                    AddParameter(newCommand, sUser)
                    AddParameter(newCommand, sSettingName)
                    myReader = newCommand.ExecuteReader
                    If myReader.Read Then
                        oReturn = myReader.Item(0)
                        myReader.Close()
                    Else
                        'look for default
                        myReader.Close()
                        sCommandString = "SELECT " & sValueField & " FROM tblGlobalSettings WHERE rtrim(Type)='User' AND TypeName='Default' AND rtrim(Label)=?"
                        newCommand = New OleDbCommand(sCommandString, mycn)
                        AddParameter(newCommand, sSettingName)
                        myReader = newCommand.ExecuteReader
                        If myReader.Read Then
                            oReturn = myReader.Item(0)
                            myReader.Close()
                        Else
                            myReader.Close()
                            Throw New Exception("User Setting [" & sSettingName & "] Not Found")
                        End If
                    End If

            End Select


            Return oReturn

        Catch ex As Exception
            ' Shows the message plus the last 10 characters of the stack trace; the function then
            ' ends without a Return and yields Nothing.
            MessageBox.Show(ex.Message & ":" & Microsoft.VisualBasic.Right(ex.StackTrace, 10))
        Finally
            If bLeaveOpen = False AndAlso mycn IsNot Nothing AndAlso mycn.State = ConnectionState.Open Then
                mycn.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes a setting by UPDATE first. For Machine and User, if no row was changed it INSERTs a
    ''' new row for the current machine or user. Global has no insert path and throws when the label
    ''' does not already exist. Default rows are never written here, so once a user or machine has
    ''' its own row, later reads for it find that row instead of the Default one.
    ''' </summary>
    Public Sub issSetAppSetting(ByVal sSettingName As String, ByVal iLocale As tSettingLocale, ByVal iType As tSettingType, ByVal vValue As Object, Optional ByVal mycn As OleDbConnection = Nothing)
        Dim bLeaveOpen As Boolean = True
        Try
            If mycn Is Nothing Then
                mycn = myApp.myCn
            End If
            Dim sMachine As String
            Dim sUser As String
            sUser = System.Environment.UserName
            sMachine = System.Environment.MachineName


            Dim newCommand As OleDbCommand

            Dim sCommandString As String
            Dim sValueField As String

            If mycn.State = ConnectionState.Open Then
                bLeaveOpen = True
            Else
                mycn.Open()
                bLeaveOpen = False
            End If
            Dim sSQL As String
            Dim iRows As Integer

            ' Example: ("Theme", vbUser, vbString, "Dark") for user bob runs UPDATE ... SET
            ' ValueString='Dark' WHERE Type='User' AND TypeName='bob' AND Label='Theme'; if 0 rows
            ' change, it runs INSERT (Label, Type, TypeName, ValueString) VALUES ('Theme', 'User',
            ' 'bob', 'Dark').
            Select Case iLocale

                Case tSettingLocale.vbGlobal
                    Select Case iType
                        Case tSettingType.vbString
                            sValueField = "ValueString"
                        Case tSettingType.vbInteger
                            sValueField = "ValueLong"
                        Case tSettingType.vbDouble
                            sValueField = "ValueDouble"
                        Case tSettingType.vbDate
                            sValueField = "ValueDate"
                        Case tSettingType.vbBit
                            sValueField = "ValueBoolean"
                    End Select

                    sCommandString = "UPDATE tblGlobalSettings SET " & sValueField & "=? WHERE rtrim(Type)='Global' AND rtrim(Label)=?"
                    newCommand = New OleDbCommand(sCommandString, mycn)
                    ' The parameter order follows the placeholders: the new value for SET first,
                    ' then the label in WHERE.
                    AddParameter(newCommand, vValue)
                    AddParameter(newCommand, sSettingName)
                    iRows = newCommand.ExecuteNonQuery

                    ' ExecuteNonQuery returns the number of affected rows, so a count below 1
                    ' means no Global row carries this label.
                    If iRows < 1 Then
                        Throw New Exception("Global Setting [" & sSettingName & "] Not Found")
                    End If

                Case tSettingLocale.vbMachine
                    Select Case iType
                        Case tSettingType.vbString
                            sValueField = "ValueString"
                        Case tSettingType.vbInteger
                            sValueField = "ValueLong"
                        Case tSettingType.vbDouble
                            sValueField = "ValueDouble"
                        Case tSettingType.vbDate
                            sValueField = "ValueDate"
                        Case tSettingType.vbBit
                            sValueField = "ValueBoolean"
                    End Select

                    sCommandString = "UPDATE tblGlobalSettings SET " & sValueField & "=? WHERE rtrim(Type)='Machine' AND rtrim(TypeName)=? AND rtrim(Label)=?"
                    newCommand = New OleDbCommand(sCommandString, mycn)
                    AddParameter(newCommand, vValue)
                    AddParameter(newCommand, sMachine)
                    AddParameter(newCommand, sSettingName)
                    iRows = newCommand.ExecuteNonQuery

                    If iRows < 1 Then
                        'Try an insert
                        sSQL = "INSERT INTO tblGlobalSettings(Label, Type, TypeName," & sValueField & ") VALUES (?, 'Machine', ?, ?)"
                        newCommand = New OleDbCommand(sSQL, mycn)
                        AddParameter(newCommand, sSettingName)
                        AddParameter(newCommand, sMachine)
                        AddParameter(newCommand, vValue)
                        iRows = newCommand.ExecuteNonQuery
                        ' The insert should affect exactly one row; zero is raised as an error,
                        ' which the Catch reports.
                        If iRows < 1 Then
                            Throw New Exception("ERROR Creating new Machine Setting [" & sSettingName & "] for [" & sMachine & "]")
                        End If
                    End If

                Case tSettingLocale.vbUser
                    Select Case iType
                        Case tSettingType.vbString
                            sValueField = "ValueString"
                        Case tSettingType.vbInteger
                            sValueField = "ValueLong"
                        Case tSettingType.vbDouble
                            sValueField = "ValueDouble"
                        Case tSettingType.vbDate
                            sValueField = "ValueDate"
                        Case tSettingType.vbBit
                            sValueField = "ValueBoolean"
                    End Select

                    sCommandString = "UPDATE tblGlobalSettings SET " & sValueField & "=? WHERE rtrim(Type)='User' AND rtrim(TypeName)=? AND rtrim(Label)=?"
                    newCommand = New OleDbCommand(sCommandString, mycn)
                    AddParameter(newCommand, vValue)
                    AddParameter(newCommand, sUser)
                    AddParameter(newCommand, sSettingName)
                    iRows = newCommand.ExecuteNonQuery

                    If iRows < 1 Then
                        'Try an insert
                        sSQL = "INSERT INTO tblGlobalSettings(Label, Type, TypeName," & sValueField & ") VALUES (?, 'User', ?, ?)"
                        newCommand = New OleDbCommand(sSQL, mycn)
                        AddParameter(newCommand, sSettingName)
                        AddParameter(newCommand, sUser)
                        AddParameter(newCommand, vValue)
                        iRows = newCommand.ExecuteNonQuery
                        If iRows < 1 Then
                            Throw New Exception("ERROR Creating new User Setting [" & sSettingName & "] for [" & sUser & "]")
                        End If
                    End If

            End Select


        Catch ex As Exception
            MessageBox.Show(ex.Message & ":" & Microsoft.VisualBasic.Right(ex.StackTrace, 10))
        Finally
            If bLeaveOpen = False AndAlso mycn IsNot Nothing AndAlso mycn.State = ConnectionState.Open Then
                mycn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Works under HKEY_LOCAL_MACHINE. Array.IndexOf is an exact, case-sensitive match, but
    ''' CreateSubKey opens an existing key instead of failing, so a name that differs only by case
    ''' does no harm.
    ''' </summary>
    Public Sub issCreateSubKey(ByVal ParentKey As String, ByVal SubKeyName As String)

        Try
            Dim sSubKeys() As String = issGetSubKeys(ParentKey)
            If Array.IndexOf(sSubKeys, SubKeyName) < 0 Then
                'need to create it
                Dim myRegistryKey As RegistryKey = Registry.LocalMachine.OpenSubKey(ParentKey, True)
                ' The returned handle is closed at once because only the key's existence matters.
                myRegistryKey.CreateSubKey(SubKeyName).Close()
                myRegistryKey.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' Creating the parent first means OpenSubKey finds it instead of returning Nothing. The result
    ''' holds only the immediate child key names. On an error the message is shown and the function
    ''' returns Nothing.
    ''' </summary>
    Public Function issGetSubKeys(ByVal ParentKey As String) As String()

        Try
            Registry.LocalMachine.CreateSubKey(ParentKey).Close()
            Dim myRegistryKey As RegistryKey = Registry.LocalMachine.OpenSubKey(ParentKey, True)
            Dim Result() As String = myRegistryKey.GetSubKeyNames
            myRegistryKey.Close()

            Return Result
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Function

    Public Sub issWriteToRegistry(ByVal SubKey As String, ByVal sName As String, ByVal sValue As String)

        Try
            ' CreateSubKey opens the key, or creates it if absent, so SetValue always has a key;
            ' the value is stored as a string.
            Dim myRegistryKey As RegistryKey = Registry.LocalMachine.CreateSubKey(SubKey)
            myRegistryKey.SetValue(sName, sValue)
            myRegistryKey.Close()
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' Missing keys are created rather than treated as errors, and GetValue returns sDefault when
    ''' sName is absent. On an exception the message is shown and the function returns Nothing.
    ''' </summary>
    Public Function issReadFromRegistry(ByVal subkey As String, ByVal sName As String, Optional ByVal sDefault As String = "") As String

        Try
            Dim myRegistryKey As RegistryKey = Registry.LocalMachine.CreateSubKey(subkey)
            Dim sTemp As String = myRegistryKey.GetValue(sName, sDefault)
            myRegistryKey.Close()
            Return sTemp

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try


    End Function
End Module
