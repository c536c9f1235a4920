''' <summary>
''' What DespatchFSU does when today's despatch file already exists.
''' </summary>
Public Enum CONVERTDB
    CancelConvert
    AppendConvert
    ReplaceConvert
End Enum

''' <summary>
''' Asks whether the checked DSLs are added to an existing despatch file or the file is built
''' afresh from the template. Closing it other than by Append or Replace leaves CancelConvert.
''' </summary>
Public Class FormDBoption

    Public dbAction As CONVERTDB = CONVERTDB.CancelConvert

    Public Sub SetText(ByVal dbName As String)
        Label1.Text = dbName & " already exists." & vbCrLf & _
            "Append the selected DSLs to it, or Replace it with a new database?"
    End Sub

    Private Sub Append_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Append_Button.Click
        dbAction = CONVERTDB.AppendConvert
        Me.Close()
    End Sub

    Private Sub Replace_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Replace_Button.Click
        dbAction = CONVERTDB.ReplaceConvert
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        dbAction = CONVERTDB.CancelConvert
        Me.Close()
    End Sub

End Class
