' Rebuilds the Ustaking table in the settings database under dblink. getallprofiles collects each
' distinct profile name, dropsystemtable removes the table, and addallprofilesback passes every
' saved name to addstakingdefaultrows. Profiles must be read before the drop, because querying a
' missing table raises an SQLiteException that is shown as an error and leaves the list empty.
Imports System.Data.SQLite
Module databaseresets
    Public Sub dropsystemtable()
        Dim dropstatement As String
        Dim MyConnection As SQLiteConnection
        MyConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' IF EXISTS lets a repeated reset run without error once the table is already gone.
        dropstatement = " DROP TABLE IF EXISTS Ustaking;"
        Dim MyCommand = New SQLiteCommand(dropstatement, MyConnection)
        Try
            MyConnection.Open()
            MyCommand.ExecuteNonQuery()
            MyConnection.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            MyConnection.Close()
        End Try
    End Sub

    Public Sub addallprofilesback(profiles As ArrayList)
        ' An empty list gives 0 To -1, so nothing is added.
        For c = 0 To profiles.Count - 1
            addstakingdefaultrows(profiles(c))
        Next
    End Sub


    Public Function getallprofiles() As ArrayList
        Dim allprofiles As New ArrayList
        Dim Sqlstatement As String
        Dim MyConnection As SQLiteConnection
        MyConnection = New SQLiteConnection("Data Source=" & dblink & "\settings\ustaking.db3;Version=3;")
        ' A profile with several rows still comes back once.
        Sqlstatement = "SELECT DISTINCT profile FROM Ustaking"
        Sqlstatement = Sqlstatement & ";"
        Dim MyCommand = New SQLiteCommand(Sqlstatement, MyConnection)

        Try
            MyConnection.Open()
            Dim userrdr As SQLiteDataReader
            userrdr = MyCommand.ExecuteReader()
            While userrdr.Read()
                allprofiles.Add(userrdr("profile"))
            End While
            userrdr.Close()
        Catch ex As SQLiteException
            MessageBox.Show(ex.Message, "SQL Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            MyConnection.Close()
        End Try
        ' After an SQL error the list holds only the rows read before it.
        Return allprofiles
    End Function

End Module
