' Brings a SQLite database up to date in two ways. DBUp hands the scripts embedded in the
' executing assembly to DbUp, logs which have already run and which are pending, and applies them
' in one transaction. DBMatch compares the stored DB version with the DBVersion setting. When the
' setting is higher, UpdateDatabase backs up the database file and runs, in one transaction, every
' resource script whose name without underscores is a number above the DB version. When the
' database is higher, or a run fails, it logs the error, shows a message box and calls
' Application.Exit.
Imports System.Reflection
Imports System.IO
Imports System.Resources
Imports DbUp
Imports DbUp.Engine
Imports log4net
Imports System.Data.SQLite
Imports System.Globalization
Public Class DBMigrate

    Public Shared logger As ILog = LogManager.GetLogger("Log4Net")

    Public Shared Sub DBUp()
        ' SharedConnection wraps one SQLiteConnection for the whole DbUp run, and WithTransaction
        ' makes all pending scripts commit or roll back together.
        Dim upgrader =
                DeployChanges.To.SQLiteDatabase(New DbUp.Sqlite.Helpers.SharedConnection(New SQLiteConnection(dbActions.Get_Connection_String()))).WithScriptsEmbeddedInAssembly(System.Reflection.Assembly.GetExecutingAssembly()).LogToConsole().LogScriptOutput().WithTransaction().Build()

        Dim ScriptsToRun As List(Of SqlScript) = upgrader.GetScriptsToExecute()
        Dim ScriptsRunString As String = ""
        ' DbUp reads these names from its journal of scripts already applied to this database.
        Dim ScriptsRun As List(Of String) = upgrader.GetExecutedScripts()

        For Each script As String In ScriptsRun
            ' Each name gets a trailing comma, so "a,b," is logged, and an empty journal logs
            ' nothing after the colon.
            ScriptsRunString = ScriptsRunString & script & ","
        Next
        logger.Info("The following scripts have already been executed: " & ScriptsRunString)

        If ScriptsToRun.Count > 0 Then
            logger.Info("The following DB Scripts will be executed:")

            For Each script As SqlScript In ScriptsToRun
                logger.Info("Script Name - " & script.Name)
            Next

        End If

        Dim result = upgrader.PerformUpgrade()

        ' Display the result
        If (Not result.Successful) Then
            logger.Error("Database NOT upgraded!")
            logger.Error(result.[Error].ToString())
            MessageBox.Show("Database NOT upgraded" & Environment.NewLine & "Application will now exit.")
            Application.Exit()
        End If

    End Sub

    Public Shared Sub DBMatch()
        'Check Database verion vs App verion
        logger.Info("Checking DB Version to App Version")
        Dim AppVersion As String = My.Settings.DBVersion
        Dim DBVersion = DBMigrate.GetDBVersion
        ' Migration happens only when the setting is strictly higher; equal versions fall through
        ' and nothing runs.
        If AppVersion > DBVersion Then
            logger.Info("DB Version mismatch - Will migrate " & DBVersion & " to " & AppVersion)
            ' UpdateDatabase is an instance method, so a throwaway instance is made; the local
            ' variable shares the class's name.
            Dim DBMigrate As New DBMigrate()
            DBMigrate.UpdateDatabase()
        ElseIf AppVersion < DBVersion Then
            logger.Error("Database is a newer version than application!")
            MessageBox.Show("Database is a newer version than application!" & Environment.NewLine & "Please update application." & Environment.NewLine & "Application will now exit")
            Application.Exit()
        End If
    End Sub

    Public Shared Function GetDBVersion()
        Return dbActions.Get_DB_Version

    End Function

    Private Sub UpdateDatabase()

        ' The backup is taken before any script runs, so a failed upgrade still leaves a copy of
        ' the old file.
        BackupDatabase()
        Dim AppVersion As String = My.Settings.DBVersion
        Dim DBVersion = DBMigrate.GetDBVersion
        Dim listToRun As List(Of String) = BuildUpgradeList(AppVersion, DBVersion)
        ' Run order is name order, not numeric order, so names must have equal width for the two
        ' to agree; for example "10" sorts before "9".
        listToRun.Sort()


        ExecuteSQL(listToRun)

    End Sub

    Private Sub BackupDatabase()

        Dim CurrentTime As DateTime = DateTime.Now
        Dim DBpath As String = My.Settings.BribeRaConnectionStringSQLite
        ' The setting's value is used as the file path, and a timestamp such as yyyyMMddHHmmss is
        ' appended after ".bak"; File.Copy does not overwrite, so a second backup within the same
        ' second throws.
        Dim DBBACKUPpath As String = DBpath & ".bak" & CurrentTime.ToString("yyyyMMddHHmmss")
        File.Copy(DBpath, DBBACKUPpath)

    End Sub

    Private Sub ExecuteSQL(Name As List(Of String))
        Dim AppVersion As String = My.Settings.DBVersion
        Dim DBVersion = DBMigrate.GetDBVersion

        Using connection As New SQLiteConnection(dbActions.Get_Connection_String())
            connection.Open()

            ' All listed scripts share this one transaction, so either every script applies or
            ' none does.
            Dim transaction As SQLiteTransaction = connection.BeginTransaction()
            Try

                For Each Item As String In Name
                    ' Each resource is expected to hold the SQL text of one script, fetched by the
                    ' resource's name.
                    Dim SQL As String = My.Resources.ResourceManager.GetObject(Item)
                    Using insertCommand As New SQLiteCommand(SQL, connection, transaction)
                        insertCommand.ExecuteNonQuery()
                    End Using
                Next
                transaction.Commit()
            Catch ex As Exception
                ' Rolls back everything run so far in this call before reporting both versions and
                ' exiting.
                transaction.Rollback()
                logger.Error("Database NOT upgraded!")
                logger.Error(ex.Message)
                MessageBox.Show("Database NOT upgraded! " & Environment.NewLine & "Database Version= " & DBVersion & Environment.NewLine & "Application Version= " & AppVersion & Environment.NewLine & Environment.NewLine & "Application will now exit.")
                Application.Exit()
            Finally
                connection.Close()
            End Try

        End Using

    End Sub

    Private Function BuildUpgradeList(AppVersion As Int32, DBVersion As Int32) As List(Of String)

        Dim ToUpgrade As New List(Of String)
        Dim ResourcesDictionary As Dictionary(Of String, Object) = GetMyResourcesDictionary()
        For Each scriptname As KeyValuePair(Of String, Object) In ResourcesDictionary
            Dim Name As String = scriptname.Key
            ' Names become numbers by dropping underscores, so "2_1" gives 21; a resource name
            ' that is not numeric after this makes the conversion throw.
            Dim DBV As Int32 = scriptname.Key.Replace("_", "")
            If DBV > DBVersion Then
                ToUpgrade.Add(Name)
            End If
        Next

        Return ToUpgrade
    End Function

    Function GetMyResourcesDictionary() As Dictionary(Of String, Object)
        Dim dict As Dictionary(Of String, Object) = New Dictionary(Of String, Object)()
        Dim enumerator As IDictionaryEnumerator
        ' Passing True, True loads the set if needed and falls back to parent cultures, so the
        ' neutral resources are read.
        Dim resourceSet As ResourceSet = My.Resources.ResourceManager.GetResourceSet(New CultureInfo("en"), True, True)
        enumerator = resourceSet.GetEnumerator()

        Dim lList As New List(Of String)
        ' Only the keys are collected here; each value is fetched again by name through GetItem.
        While enumerator.MoveNext()
            lList.Add(enumerator.Key.ToString)
        End While

        For Each sScript As String In lList
            dict.Add(sScript, GetItem(sScript))
        Next
        Return dict

    End Function

    Function GetItem(resourceName As String) As Object
        Return My.Resources.ResourceManager.GetObject(resourceName)
    End Function

End Class
