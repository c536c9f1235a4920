Imports System.Reflection

Public Class DespatchTests
    Inherits DataFolder

    ''' <summary>
    ''' The file DespatchFSU writes: the day without a leading zero, the abbreviated month name and
    ''' the four-digit year.
    ''' </summary>
    Private ReadOnly despatchFile As String = "E:\GALTADOR_" & Today.Day & MonthName(Today.Month, True) & Today.Year & ".accdb"
    Private ReadOnly form As New FormASIMasterModule

    ' Sets the drive and the DSL list as Button2_Click does, then despatches.
    Private Function Despatch(ByVal answers As Action(Of Form)(), ParamArray chosen() As String) As Boolean
        ' DestDrive gets E: with no slash, the value DriveTests expect the drive dialog's mDrive
        ' to hold.
        GetType(FormASIMasterModule).GetField("DestDrive", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, "E:")
        GetType(FormASIMasterModule).GetField("sDsl", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, chosen.ToList())
        ' Each modal form the call brings up takes the next answer; any form beyond them is
        ' cancelled.
        Using Answer(answers)
            Return form.DespatchFSU(form.TextBox1)
        End Using
    End Function

    ''' <summary>
    ''' Dsls sorts its result, so expected must be sorted too: 10"2 comes before 101 because the
    ''' quote character sorts before the digit 1.
    ''' </summary>
    Private Sub AssertDespatched(ParamArray expected() As String)
        For Each table As String In Tables
            Assert.Equal(expected, Dsls(despatchFile, table))
        Next
    End Sub

    <Fact>
    Public Sub BuildsTodaysFileWithTheChosenDsls()
        ' 103 is never chosen and must not reach the despatch file; the quote in 10"2 must come
        ' through intact.
        AddDsls("101", "10""2", "103")
        Assert.True(Despatch({AddressOf Ok}, "101", "10""2"))
        AssertDespatched("10""2", "101")
        Assert.Contains("SUCCESS", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub DespatchButtonWritesTheCheckedDsl()
        AddDsls("101", "102")
        ' The DSL dialog lists only rows of year 2021-22, as DslListTests shows.
        Sql(DataFile, "UPDATE tblASIFrame SET YearOfReturn = '2021-22'")
        Dim pickDrive = Sub(f As Form)
                            CType(f, DialogSelectdrive).cmbTargetDrive.SelectedIndex = 0
                            CType(f, DialogSelectdrive).OK_Button.PerformClick()
                        End Sub
        Dim checkOne = Sub(f As Form)
                           CType(f, DialogSelectDSL).lvDSL.FindItemWithText("102").Checked = True
                           CType(f, DialogSelectDSL).OK_Button.PerformClick()
                       End Sub
        form.Show()
        ' The answers follow the forms in turn: the drive, OK on the DSL list with nothing
        ' checked, an Ok, the list again with 102 checked, then a last Ok.
        Using Answer(pickDrive, Sub(f) CType(f, DialogSelectDSL).OK_Button.PerformClick(), AddressOf Ok, checkOne, AddressOf Ok)
            form.Button2.PerformClick()
        End Using
        AssertDespatched("102")
        Assert.Contains("SUCCESS", form.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub ExistingFileIsAppendedToReplacedOrKept()
        AddDsls("101", "102", "103")
        Assert.True(Despatch({AddressOf Ok}, "101", "103"))

        ' Today's file now exists, so FormDBoption follows the first Ok; appending 101 again must
        ' still leave it only once.
        Assert.True(Despatch({AddressOf Ok, Sub(f) CType(f, FormDBoption).Append_Button.PerformClick()}, "101", "102"))
        AssertDespatched("101", "102", "103")

        ' Cancel must leave the file byte for byte as it was.
        Dim before As Byte() = File.ReadAllBytes(despatchFile)
        Assert.False(Despatch({AddressOf Ok, Sub(f) CType(f, FormDBoption).Cancel_Button.PerformClick()}, "102"))
        Assert.Contains("Aborted by User", form.TextBox1.Text)
        Assert.Equal(before, File.ReadAllBytes(despatchFile))

        ' Replace builds the file afresh, so 101 and 103 are gone.
        Assert.True(Despatch({AddressOf Ok, Sub(f) CType(f, FormDBoption).Replace_Button.PerformClick()}, "102"))
        AssertDespatched("102")
    End Sub

    <Fact>
    Public Sub MissingDataFileFails()
        ' Without the data file, the despatch fails and no despatch file is made.
        File.Delete(DataFile)
        Assert.False(Despatch({AddressOf Ok}, "101"))
        Assert.False(File.Exists(despatchFile))
    End Sub
End Class
