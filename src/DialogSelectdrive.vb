' Lists removable drives in a combo box when the dialog loads, then on OK maps the chosen entry
' back to a drive by rebuilding each drive's display text the same way and comparing it with the
' selected text. A match on a ready drive yields its root in upper case without the trailing
' backslash, which is stored in mDrive before the dialog closes with OK. Any failure shows a
' message and keeps the dialog open.
Imports System.IO

Public Class DialogSelectdrive

    ''' <summary>
    ''' Stays empty until OK succeeds, so callers should read it only after a DialogResult of OK.
    ''' </summary>
    Public mDrive As String = ""

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim drive As String = CheckTargetDrive()
        ' An empty result means CheckTargetDrive has already shown a message, so the dialog stays
        ' open for another choice.
        If drive = "" Then
            Exit Sub
        End If
        mDrive = drive
        DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub SetDrives()
        For Each usbDrive As System.IO.DriveInfo In My.Computer.FileSystem.Drives
            If usbDrive.DriveType = IO.DriveType.Removable Then
                If usbDrive.IsReady = True Then
                    ' These two label formats must match the ones rebuilt in CheckTargetDrive, or
                    ' no selection will ever match.
                    cmbTargetDrive.Items.Add(usbDrive.VolumeLabel & " (" & usbDrive.Name & ")")
                Else
                    cmbTargetDrive.Items.Add(usbDrive.DriveType.ToString & " (" & usbDrive.Name & ")")
                End If
            End If
        Next
    End Sub

    Private Function CheckTargetDrive() As String
        Dim target As String = ""
        For Each usbDrive As System.IO.DriveInfo In My.Computer.FileSystem.Drives
            Dim drv As String
            If usbDrive.IsReady = True Then
                drv = usbDrive.VolumeLabel & " (" & usbDrive.Name & ")"
            Else
                drv = usbDrive.DriveType.ToString & " (" & usbDrive.Name & ")"
            End If
            If usbDrive.DriveType = IO.DriveType.Removable Then
                If drv = cmbTargetDrive.Text Then
                    If usbDrive.IsReady = True Then
                        target = usbDrive.Name
                    Else
                        MsgBox("Can not merge on " & drv)
                        Return ""
                    End If
                    Exit For
                End If
            End If
        Next

        ' Reached when no removable drive's text matches, including when the combo text is empty.
        If target = "" Then
            MsgBox("Select a USB Pen Drive for Merging")
            Return target
        End If

        ' For example, "E:\" becomes "E:".
        target = target.Substring(0, target.LastIndexOf("\")) 'drive without trailing "\"
        target = UCase(Trim(target))

        Return target
    End Function


    Private Sub DialogSelectdrive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Select Drive for Merging"
        SetDrives()
    End Sub
End Class
