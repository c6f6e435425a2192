Public Class Loader
    Public DLT As Integer = 0
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        DLT = Drives.SelectedIndex
        Form1.Show()
        Me.Close()

    End Sub

    Private Sub Loader_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each d As Object In My.Computer.FileSystem.Drives
            Drives.Items.Add(d)
        Next
    End Sub

    Private Sub Drives_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Drives.SelectedIndexChanged
        ' Indexes a fresh drive list, so it must keep the order used when filling the combo box.
        ' A drive that is not ready (no card in the reader) has no volume name or size to read.
        If Not My.Computer.FileSystem.Drives.Item(Drives.SelectedIndex).IsReady Then
            Label2.Text = "Volume Name  : "
            ProgressBarX1.Value = 0
            MsgBox("Device Is Not Ready !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Label2.Text = "Volume Name  : " & My.Computer.FileSystem.Drives.Item(Drives.SelectedIndex).VolumeLabel
        ProgressBarX1.Maximum = 100
        ' Percent used: 100 GB total, 25 GB free gives 75.
        ProgressBarX1.Value = ((My.Computer.FileSystem.Drives.Item(Drives.SelectedIndex).TotalSize - My.Computer.FileSystem.Drives.Item(Drives.SelectedIndex).AvailableFreeSpace) / My.Computer.FileSystem.Drives.Item(Drives.SelectedIndex).TotalSize) * 100
    End Sub
End Class
