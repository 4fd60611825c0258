' Holds the program's shared OleDb connection and a one-column table of split values. Refresh
' first builds the connection to Data.mdb beside the executable, or shows frmDatabaseSelect if
' that file is absent, then reloads the splits from splits.txt. OpenMycn and CloseMyCn check the
' connection state before changing it.
Imports System.Data.OleDb
Imports System.IO
Public Class clsApplication
   Private _mycn As OleDbConnection
   Private dtSplits As DataTable
   Public Property myCn() As OleDbConnection
      Get
         Return _mycn
      End Get
      Set(ByVal Value As OleDbConnection)
         _mycn = Value
      End Set
   End Property
   Public Property mySplits() As DataTable
      Get
         Return dtSplits
      End Get
      Set(ByVal Value As DataTable)
         dtSplits = Value
      End Set
   End Property
   Public Sub csiGetConnection()
      Try

         Dim sDBPath As String = Application.StartupPath & "\Data.mdb"
         If System.IO.File.Exists(sDBPath) Then
            myCn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & sDBPath)
         Else
            Dim frmdb As New frmDatabaseSelect
            frmdb.ShowDialog()
         End If

      Catch ex As Exception
         MessageBox.Show(ex.ToString)
      End Try
   End Sub
   Public Sub Refresh()
      csiGetConnection()
      csiLoadSplits()
   End Sub
   Public Sub csiLoadSplits()
      Try

         ' The table is rebuilt empty on each call, so a missing splits.txt leaves no splits
         ' rather than stale ones.
         dtSplits = New DataTable
         dtSplits.Columns.Add("Split", GetType(Integer))

         If IO.File.Exists(Application.StartupPath & "\splits.txt") Then
            Using strmReader As New StreamReader(Application.StartupPath & "\splits.txt")
            Dim drNew As DataRow

            While strmReader.Peek >= 0
               drNew = dtSplits.NewRow
               ' The Integer column converts each line; a non-numeric line throws, and the rows
               ' added before it stay.
               drNew("Split") = strmReader.ReadLine
               dtSplits.Rows.Add(drNew)
            End While

            strmReader.Close()
            End Using

         End If

      Catch ex As Exception
         MessageBox.Show(ex.ToString)
      End Try
   End Sub
   Public Sub OpenMycn()
      ' Open on an already open connection throws, so the state is checked first.
      If Not myCn.State = ConnectionState.Open Then
         myCn.Open()
      End If
   End Sub
   Public Sub CloseMyCn()
      If Not myCn.State = ConnectionState.Closed Then
         myCn.Close()
      End If
   End Sub

End Class
