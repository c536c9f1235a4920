' Runs the despatch and reset steps of an Access-based data program from a single form. The
' Despatch button asks for a destination drive and a set of DSL numbers, stores them in DestDrive
' and sDsl, and then calls DespatchFSU. DespatchFSU prepares a dated .accdb file on that drive and
' calls CreateDSLTable, which copies the selected rows of a fixed list of tables from the source
' database through OLE DB. DeleteDSLTable walks the same table list to remove rows, either the
' selected DSLs before an append or every row when InitDB resets the source database.
Imports System.IO
Imports System.Data.OleDb

Public Class FormASIMasterModule
    ''' <summary>
    ''' Holds the destination folder root chosen in DialogSelectdrive; DespatchFSU joins it with "\"
    ''' and the file name to build the target path.
    ''' </summary>
    Dim DestDrive As String = ""
    ''' <summary>
    ''' Holds the checked DSL numbers, which CreateDSLTable reads when it builds its IN list. It
    ''' stays Nothing until Button2_Click fills it and is reset to Nothing when either selection
    ''' dialog is cancelled.
    ''' </summary>
    Dim sDsl As List(Of String) = Nothing

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FSUproc As Process

        ' The form stays minimized while the launched program runs and is restored once that
        ' program exits.
        Me.WindowState = FormWindowState.Minimized
        Try
            ' Process.Start opens the .accdb file through its shell file association. It can
            ' return Nothing if an existing process handles the file, and the following calls
            ' would then throw; the empty Catch absorbs that so the form is still restored.
            FSUproc = Process.Start("C:\galtador\asiProgram2122.accdb")
            FSUproc.WaitForInputIdle()
            FSUproc.WaitForExit()
        Catch ex As Exception
        End Try
        Me.WindowState = FormWindowState.Normal

    End Sub

    ''' <summary>
    ''' Clears every row from all despatch tables in the source database after two confirmations. It
    ''' returns 0 or 1, which convert to False or True.
    ''' </summary>
    Function InitDB(ByRef tbox As TextBox) As Boolean

        Dim Ok As Boolean
        Dim sdb As String

        If MsgBox("All Data will be deleted. ARE YOU SURE?", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return 0
        End If
        If MsgBox("All Data entered will be lost. PLEASE RECONFIRM DATABASE INITIALIZATION", MsgBoxStyle.OkCancel) <> MsgBoxResult.Ok Then
            Return 0
        End If

        tbox.AppendText(vbCrLf & "Deleting data from Database  ..... Please wait" & vbCrLf)
        tbox.Refresh()

        sdb = "c:\galtador\asiData2122.accdb"

        If Not File.Exists(sdb) Then
            MsgBox("ASI Source Database not found")
            tbox.AppendText(" Operation Failed" & vbCrLf)
            tbox.Refresh()
            Return 0
        End If

        ' An empty filter makes GetDelCommand build unfiltered DELETE statements, so every table
        ' in the list is emptied.
        Ok = DeleteDSLTable(sdb, "")

        If Not Ok Then
            tbox.AppendText(" Operation Failed" & vbCrLf)
            tbox.Refresh()
            Return 0
        End If
        tbox.AppendText(" Databse Initialisation done Successfully" & vbCrLf)
        tbox.Refresh()
        Return 1
    End Function

    ''' <summary>
    ''' Builds the day's despatch file and fills it with the DSLs in sDsl. It returns False on a
    ''' missing source, a user cancel, a copy failure or a failed data step.
    ''' </summary>
    Public Function DespatchFSU(ByRef tbox As TextBox) As Boolean
        Dim sdbloc, ddbloc, destdbloc, ddbName As String
        Dim ok, alreadyExists, dbAppend As Boolean
        Dim DbOpt As FormDBoption
        Dim E As Exception

        tbox.AppendText(vbCrLf & "Creating database for DSL  ..... Please wait" & vbCrLf)
        tbox.Refresh()

        ddbloc = "c:\galtador"

        ' set paths
        destdbloc = DestDrive
        sdbloc = "c:\galtador\asiData2122.accdb"
        dbAppend = False
        alreadyExists = False

        If Not File.Exists(sdbloc) Then
            MsgBox("ASI Source Database not found")
            tbox.AppendText(" ERROR" & vbCrLf)
            tbox.Refresh()
            Return 0
        End If

        'if file of current day already exists then ask if append is desired
        ddbName = "GALTADOR_" & DateAndTime.Today.Day & MonthName(Today.Month, True) & Today.Year

        MsgBox("Please note: Selected DSLs will be Copied to " & destdbloc & "\" & ddbName & ".accdb")

        If File.Exists(destdbloc & "\" & ddbName & ".accdb") Then
            DbOpt = New FormDBoption
            DbOpt.SetText(destdbloc & "\" & ddbName & ".accdb")
            DbOpt.ShowDialog()

            If DbOpt.dbAction = CONVERTDB.CancelConvert Then
                tbox.AppendText(" Aborted by User" & vbCrLf)
                tbox.Refresh()
                Return 0
            End If
            ' On append, the existing file is kept and only the data step runs.
            If DbOpt.dbAction = CONVERTDB.AppendConvert Then
                dbAppend = True
                ' alreadyExists here means "build a fresh copy from the template", not whether the
                ' file is on disk.
                alreadyExists = False
            End If
            If DbOpt.dbAction = CONVERTDB.ReplaceConvert Then
                dbAppend = False
                alreadyExists = True
            End If
        Else
            dbAppend = False
            alreadyExists = True
        End If

        If alreadyExists Then
            'must copy database here. Append only data
            Try
                ' A failed delete is ignored; if the file is still there, the File.Copy below
                ' throws because it does not overwrite, and the despatch aborts.
                File.Delete(destdbloc & "\" & ddbName & ".accdb")
            Catch E

            End Try
            Try
                ' asi.accdb in c:\galtador is the template for every new despatch file.
                File.Copy(ddbloc & "\asi.accdb", destdbloc & "\" & ddbName & ".accdb")
                tbox.AppendText("Database " & destdbloc & "\" & ddbName & ".accdb created Successfully" & vbCrLf)
                tbox.Refresh()
            Catch E

                MsgBox("Error Creating " & destdbloc & "\" & ddbName & ".accdb; Despatch Aborted")
                tbox.AppendText("Database " & destdbloc & "\" & ddbName & ".accdb creation FAILED" & vbCrLf)
                tbox.Refresh()
                Return 0
            End Try

        End If

        tbox.AppendText("Copying data to " & destdbloc & "\" & ddbName & ".accdb. Please wait .... ")
        tbox.Refresh()

        ' Append mode inserts rows into the existing tables, while the fresh-copy mode creates the
        ' tables with SELECT INTO. The template must therefore not already contain those tables.
        If dbAppend Then
            ok = CreateDSLTable(destdbloc & "\" & ddbName & ".accdb", sdbloc, True)
            If Not ok Then
                tbox.AppendText(" ERROR" & vbCrLf)
                tbox.Refresh()
                Return 0
            End If
        ElseIf alreadyExists Then
            ok = CreateDSLTable(destdbloc & "\" & ddbName & ".accdb", sdbloc, False)
            If Not ok Then
                tbox.AppendText(" ERROR" & vbCrLf)
                tbox.Refresh()
                Return 0
            End If
        End If


        tbox.AppendText(" SUCCESS" & vbCrLf)
        tbox.Refresh()

        Return 1

    End Function

    ''' <summary>
    ''' Copies the rows whose dslno is in sDsl for each table into destdb, in a fixed order on a
    ''' single connection. If any statement throws, the remaining tables are skipped and the rows
    ''' already copied stay, since no transaction is used.
    ''' </summary>
    Public Function CreateDSLTable(ByVal destdb As String, ByVal sourcedb As String, ByVal toAppend As Boolean) As Boolean
        Dim con As OleDbConnection = Nothing
        Dim cmd As OleDbCommand
        Dim i As Integer
        Dim strw As String
        Dim Ok As Boolean

        Ok = False
        ' create string :
        strw = " ("

        ' Builds a quoted IN list. For example, {"12", " 7"} becomes ` ("12" , "7" )`: each item
        ' is trimmed, and any embedded quote is doubled, so a"b becomes "a""b".
        For i = 0 To sDsl.Count - 1
            strw &= """" & Replace(Trim(sDsl(i)), """", """""") & """"
            If i < sDsl.Count - 1 Then
                strw &= " , "
            End If
        Next
        strw &= " )"

        ' Before appending, rows for the same DSLs are removed so that re-despatching them
        ' replaces rather than duplicates them. The return value of the delete is not checked.
        If toAppend Then
            DeleteDSLTable(destdb, strw)
        End If

        Try
            ' The ACE 12.0 OLE DB provider must be installed for either database to open.
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & destdb & ";Persist Security Info=False;")
            con.Open()

            cmd = con.CreateCommand

            cmd.CommandText = GetCommand("tblASIFrame", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("tblJoint", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("tblKey", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("tblScrutiny", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("tblScrutinyPart1", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_C", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_CFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_D", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_DFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_E", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_EFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_EFGH", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_EFGHFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_H", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_HFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_I", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_IFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetCommand("BLOCK_J", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_JFINAL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetCommand("BLOCK_KL", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            ' tdkl is the last of the 21 tables; DeleteDSLTable uses the same list and order, so a
            ' new table must be added to both.
            cmd.CommandText = GetCommand("tdkl", sourcedb, strw, toAppend)
            cmd.ExecuteNonQuery()

            cmd.Dispose()
            cmd = Nothing

            con.Close()
            con.Dispose()
            con = Nothing
            Ok = True

        Catch ex As Exception
            If con IsNot Nothing Then con.Dispose()
            MsgBox("Could not create database table. " & ex.Message, , "Database Creation Error")
        End Try

        Return Ok
    End Function

    ''' <summary>
    ''' Builds one cross-database statement in Access SQL, where the [MS
    ''' Access;DATABASE=path;].[table] prefix reads from another file. For toAppend False and
    ''' tblKey, it produces "SELECT * INTO tblKey FROM [MS Access;DATABASE=...;].[tblKey] where
    ''' dslno IN (...)", which creates the table in the connected file.
    ''' </summary>
    Function GetCommand(ByVal tblName As String, ByVal sourcedb As String, ByVal strWhere As String, ByVal toAppend As Boolean) As String
        Dim ss As String = ""
        If Not toAppend Then
            ss = "SELECT * INTO " & tblName & " FROM [MS Access;DATABASE=" & sourcedb & ";].[" & tblName & "] where dslno IN " & strWhere
        Else
            ss = "INSERT INTO " & tblName & " SELECT * FROM [MS Access;DATABASE=" & sourcedb & ";].[" & tblName & "] where dslno IN " & strWhere
        End If
        Return ss
    End Function


    ''' <summary>
    ''' Runs a DELETE on each of the 21 tables in destdb and returns True only if all of them
    ''' succeed. A failure stops at that table and leaves the earlier deletes in place.
    ''' </summary>
    Function DeleteDSLTable(ByVal destdb As String, ByVal strWhere As String) As Boolean
        Dim con As OleDbConnection = Nothing
        Dim cmd As OleDbCommand
        Dim Ok As Boolean

        Ok = False

        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & destdb & ";Persist Security Info=False;")
            con.Open()

            cmd = con.CreateCommand

            cmd.CommandText = GetDelCommand("tblASIFrame", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("tblJoint", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("tblKey", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("tblScrutiny", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("tblScrutinyPart1", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_C", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_CFINAL", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_D", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_DFINAL", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_E", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_EFINAL", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_EFGH", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_EFGHFINAL", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_H", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_HFINAL", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_I", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_IFINAL", strWhere)
            cmd.ExecuteNonQuery()


            cmd.CommandText = GetDelCommand("BLOCK_J", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_JFINAL", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("BLOCK_KL", strWhere)
            cmd.ExecuteNonQuery()

            cmd.CommandText = GetDelCommand("tdkl", strWhere)
            cmd.ExecuteNonQuery()

            cmd.Dispose()
            cmd = Nothing

            con.Close()
            con.Dispose()
            con = Nothing
            Ok = True
        Catch ex As Exception
            If con IsNot Nothing Then con.Dispose()
            MsgBox("Could not create database table. " & ex.Message, , "Database Creation Error")
        End Try

        Return Ok
    End Function

    Function GetDelCommand(ByVal tblName As String, ByVal strWhere As String) As String
        Dim ss As String = ""
        ' An empty filter produces an unfiltered "DELETE * FROM table;", which is the form InitDB
        ' relies on.
        If strWhere = "" Then
            ss = "DELETE * FROM " & tblName & ";"
        Else
            ss = "DELETE * FROM " & tblName & " where dslno IN " & strWhere & ";"
        End If

        Return ss
    End Function

    Private Sub CopyData()


    End Sub

    ''' <summary>
    ''' Runs the two selection dialogs and then the despatch. Cancelling either dialog clears
    ''' DestDrive and sDsl so that no earlier choice is reused.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dSelect As DialogSelectdrive
        Dim dsel As DialogSelectDSL
        Dim dslItem As ListViewItem
        Dim ok As Boolean
        dSelect = New DialogSelectdrive
        dsel = New DialogSelectDSL


        If dSelect.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
            Me.DestDrive = ""
            Me.sDsl = Nothing
            Return
        End If
        DestDrive = dSelect.mDrive
        dSelect.Dispose()


        If dsel.ShowDialog <> System.Windows.Forms.DialogResult.OK Then
            Me.DestDrive = ""
            Me.sDsl = Nothing
            Return
        End If

        sDsl = New List(Of String)

        ' Only checked list items count. The Text of each one is taken as a DSL number and is
        ' quoted later in CreateDSLTable.
        For Each dslItem In dsel.lvDSL.Items
            If dslItem.Checked = True Then
                sDsl.Add(dslItem.Text)
            End If
        Next
        dsel.Dispose()

        ' Progress and errors are shown in TextBox1; the Boolean result is not used here.
        ok = DespatchFSU(TextBox1)
        Return

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
        Return
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim Ok As Boolean
        ' InitDB asks for confirmation itself, so this button needs no prompt of its own.
        Ok = InitDB(TextBox1)

    End Sub
End Class
