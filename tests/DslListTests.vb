''' <summary>
''' Checks that the DSL dialog, once shown, lists only tblASIFrame rows whose YearOfReturn is
''' 2021-22, each as DSLNO, PSLNO and NAME in that order. Row 103, of 2020-21, is left out, and
''' 102's missing PSLNO shows as an empty column.
''' </summary>
Public Class DslListTests
    Inherits DataFolder

    <Fact>
    Public Sub ListsTheYearsDsls()
        Sql(DataFile, "INSERT INTO tblASIFrame (DSLNO, PSLNO, NAME, YearOfReturn, WORKERS) VALUES ('101', 'P1', 'Alpha Mills', '2021-22', 12);" &
            "INSERT INTO tblASIFrame (DSLNO, NAME, YearOfReturn) VALUES ('102', 'Beta Works', '2021-22');" &
            "INSERT INTO tblASIFrame (DSLNO, PSLNO, NAME, YearOfReturn) VALUES ('103', 'P3', 'Gamma', '2020-21');")
        Dim dlg As New DialogSelectDSL
        dlg.Show()
        Dim listed = dlg.lvDSL.Items.Cast(Of ListViewItem)().Select(Function(item) String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
        Assert.Equal({"101|P1|Alpha Mills", "102||Beta Works"}, listed.ToArray())
        dlg.Close()
    End Sub
End Class
