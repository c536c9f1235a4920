''' <summary>
''' Checks the drive dialog against the one pen drive, E:\, that DataFolder sets. Picking the first
''' item must show it as PENDRIVE (E:\), return OK and set mDrive to E:. Pressing OK with nothing
''' chosen must leave mDrive empty.
''' </summary>
Public Class DriveTests
    Inherits DataFolder

    Private ReadOnly dlg As New DialogSelectdrive

    <Fact>
    Public Sub ChosenPenDriveBecomesTheTarget()
        Dim listed As String() = Nothing
        Dim result As DialogResult
        Using Answer(Sub(f)
                         listed = dlg.cmbTargetDrive.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
                         dlg.cmbTargetDrive.SelectedIndex = 0
                         dlg.OK_Button.PerformClick()
                     End Sub)
            result = dlg.ShowDialog()
        End Using
        Assert.Equal({"PENDRIVE (E:\)"}, listed)
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal("E:", dlg.mDrive)
    End Sub

    <Fact>
    Public Sub OkWithNoDriveChosenKeepsTheDialogOpen()
        Dim stillOpen As Boolean
        Using Answer(Sub(f) dlg.OK_Button.PerformClick(), AddressOf Ok,
                     Sub(f)
                         ' Once the form raised by the empty OK is answered, the dialog must be
                         ' the top modal form again.
                         stillOpen = f Is dlg
                         Cancel(f)
                     End Sub)
            dlg.ShowDialog()
        End Using
        Assert.True(stillOpen)
        Assert.Equal("", dlg.mDrive)
    End Sub
End Class
