Partial Class DataSet1
End Class

Namespace DataSet1TableAdapters

    ''' <summary>
    ''' Reads tblASIFrame of the working data file for this survey year.
    ''' </summary>
    Partial Public Class tblASIFrameTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Fills a new tblASIFrame table with the rows for one fixed return year from a fixed
        ''' Access file and returns it.
        ''' </summary>
        Public Function GetDataByYr() As DataSet1.tblASIFrameDataTable
            Dim dt As New DataSet1.tblASIFrameDataTable
            Dim con As New Global.System.Data.OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=c:\galtador\asiData2122.accdb;Persist Security Info=False;")
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = con.CreateCommand
            cmd.CommandText = "SELECT * FROM tblASIFrame WHERE YearOfReturn = ?"
            ' OleDb binds parameters by position, so this value fills the single ? placeholder.
            cmd.Parameters.AddWithValue("YearOfReturn", "2021-22")
            Try
                Dim da As New Global.System.Data.OleDb.OleDbDataAdapter(cmd)
                ' Fill opens and closes the connection itself.
                da.Fill(dt)
                da.Dispose()
            Finally
                ' The cleanup runs even if Fill throws, and the exception still reaches the
                ' caller.
                cmd.Dispose()
                con.Dispose()
            End Try
            Return dt
        End Function
    End Class
End Namespace
