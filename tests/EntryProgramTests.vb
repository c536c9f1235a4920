''' <summary>
''' Checks that Button1 runs the entry program at /galtador/asiProgram2122.accdb and leaves the
''' master module in its normal window state, whether or not the program exists. The script written
''' there sleeps a second and then touches a marker file, so a marker present right after the click
''' shows the click waited for the program to end. Any file already at that path is moved aside to
''' .saved and put back in Finally.
''' </summary>
Public Class EntryProgramTests

    Private Const EntryProgram As String = "/galtador/asiProgram2122.accdb"

    <Fact>
    Public Sub MasterModuleComesBackWhenTheEntryProgramEnds()
        Dim saved As String = EntryProgram & ".saved"
        Dim ran As String = Path.Combine(Path.GetTempPath(), "galtador-entry-" & Guid.NewGuid().ToString("N"))
        If File.Exists(EntryProgram) Then File.Move(EntryProgram, saved)
        Dim f As New FormASIMasterModule
        f.Show()
        Try
            Directory.CreateDirectory("/galtador")
            File.WriteAllText(EntryProgram, "#!/bin/sh" & vbLf & "sleep 1" & vbLf & "touch " & ran & vbLf)
            Process.Start("chmod", "+x " & EntryProgram).WaitForExit()
            f.Button1.PerformClick()
            Assert.True(File.Exists(ran))
            Assert.Equal(FormWindowState.Normal, f.WindowState)

            File.Delete(EntryProgram)
            f.Button1.PerformClick()
            Assert.Equal(FormWindowState.Normal, f.WindowState)
        Finally
            f.Close()
            File.Delete(ran)
            File.Delete(EntryProgram)
            If File.Exists(saved) Then File.Move(saved, EntryProgram)
        End Try
    End Sub
End Class
