''' <summary>
''' Checks InitDB, which asks twice before emptying the working data file. Two Oks empty every table
''' in Tables and report success. A Cancel at the first or second prompt returns False and leaves
''' each table's single row 101 in place. With the data file deleted, three Oks answer whatever
''' modal forms come up, and InitDB returns False with Operation Failed in the text box.
''' </summary>
Public Class InitializeTests
    Inherits DataFolder

    <Fact>
    Public Sub TwoOksEmptyEveryTable()
        AddDsls("101", "102")
        Dim f As New FormASIMasterModule
        Dim done As Boolean
        Using Answer(AddressOf Ok, AddressOf Ok)
            done = f.InitDB(f.TextBox1)
        End Using
        Assert.True(done)
        Assert.Contains("Databse Initialisation done Successfully", f.TextBox1.Text)
        For Each table As String In Tables
            Assert.Empty(Dsls(DataFile, table))
        Next
    End Sub

    <Fact>
    Public Sub CancelAtEitherPromptDeletesNothing()
        AddDsls("101")
        Dim f As New FormASIMasterModule
        Using Answer(AddressOf Cancel)
            Assert.False(f.InitDB(f.TextBox1))
        End Using
        Using Answer(AddressOf Ok, AddressOf Cancel)
            Assert.False(f.InitDB(f.TextBox1))
        End Using
        For Each table As String In Tables
            Assert.Equal({"101"}, Dsls(DataFile, table))
        Next
    End Sub

    <Fact>
    Public Sub MissingDataFileFails()
        File.Delete(DataFile)
        Dim f As New FormASIMasterModule
        Using Answer(AddressOf Ok, AddressOf Ok, AddressOf Ok)
            Assert.False(f.InitDB(f.TextBox1))
        End Using
        Assert.Contains("Operation Failed", f.TextBox1.Text)
    End Sub
End Class
