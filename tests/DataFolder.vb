''' <summary>
''' Runs a test in a new temporary working folder that holds, as the start command lays them out,
''' the working data file made from src/asiData2122.sql and the empty despatch template, with the
''' pen drive E:\ plugged in.
''' </summary>
Public MustInherit Class DataFolder
    Implements IDisposable

    Protected Const DataFile As String = "c:\galtador\asiData2122.accdb"
    Protected Shared ReadOnly Tables As String() = ("tblASIFrame tblJoint tblKey tblScrutiny tblScrutinyPart1 BLOCK_C BLOCK_CFINAL BLOCK_D BLOCK_DFINAL " &
        "BLOCK_E BLOCK_EFINAL BLOCK_EFGH BLOCK_EFGHFINAL BLOCK_H BLOCK_HFINAL BLOCK_I BLOCK_IFINAL BLOCK_J BLOCK_JFINAL BLOCK_KL tdkl").Split(" "c)
    Private ReadOnly home As String = Environment.CurrentDirectory
    Private ReadOnly penDrives As String = Environment.GetEnvironmentVariable("GALTADOR_PENDRIVES")
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "galtador-" & Guid.NewGuid().ToString("N"))

    Protected Sub New()
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Environment.SetEnvironmentVariable("GALTADOR_PENDRIVES", "E:\")
        File.WriteAllBytes("c:\galtador\asi.accdb", New Byte() {})
        Sql(DataFile, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "asiData2122.sql")))
    End Sub

    ''' <summary>Runs statements on a database file, with @p0, @p1 ... bound to the values.</summary>
    Protected Shared Sub Sql(ByVal db As String, ByVal statements As String, ParamArray values() As Object)
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & db), cmd As Mono.Data.Sqlite.SqliteCommand = con.CreateCommand()
            con.Open()
            cmd.CommandText = statements
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Puts a row of each DSL in every table of the working data file.</summary>
    Protected Shared Sub AddDsls(ParamArray dsls() As String)
        For Each dsl As String In dsls
            For Each table As String In Tables
                Sql(DataFile, "INSERT INTO " & table & " (DSLNO) VALUES (@p0)", dsl)
            Next
        Next
    End Sub

    ''' <summary>The DSLNO of every row of a table, sorted.</summary>
    Protected Shared Function Dsls(ByVal db As String, ByVal table As String) As String()
        Dim found As New List(Of String)
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & db), cmd As Mono.Data.Sqlite.SqliteCommand = con.CreateCommand()
            con.Open()
            cmd.CommandText = "SELECT DSLNO FROM " & table & " ORDER BY DSLNO"
            Using reader As Mono.Data.Sqlite.SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    found.Add(reader.GetString(0))
                End While
            End Using
        End Using
        Return found.ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Close()
        Next
        Environment.CurrentDirectory = home
        Environment.SetEnvironmentVariable("GALTADOR_PENDRIVES", penDrives)
        Directory.Delete(folder, True)
    End Sub
End Class
