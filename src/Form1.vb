' Edits and saves a list of tasks for each of sixteen buttons on a device drive, keeping them in
' the MRCFG dataset. Each task is a media playback or a delay, linked to its button by BID and
' ordered by TORDER. On load, the form lists the audio files at the drive's root and then reads
' the MRCFG text file into TASKS. The add handlers append tasks to the current button. Button3
' writes everything back in the format that LoadConfigFromSD parses, and both routines rely on
' WorkDrive having been set during load.
Imports System.IO


Public Class Form1
    ''' <summary>
    ''' Index into My.Computer.FileSystem.Drives; every file read and write goes through it.
    ''' </summary>
    Dim WorkDrive As Integer = 0
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' Builds "MSG 01" to "MSG 16" with BINDEX 0 to 15, so the fifth button is saved as "@B-04"
        ' while its tasks carry BID "MSG 05".
        For i = 1 To 16
            Dim NRow As MRCFG.ButtonsRow = MRCFG.Buttons.NewRow
            NRow.ButtonID = "MSG " + i.ToString("D2")
            NRow.BINDEX = (i - 1)
            MRCFG.Buttons.Rows.Add(NRow)
        Next
        ' Makes the tasks list follow the first button now that the rows are there.
        ButtonsBindingSource.ResetBindings(True)
        If Loader.DLT = -1 Then 'No Device selected show message and exit
            MsgBox("Please Select the drive that to be used in MR1301", MsgBoxStyle.Exclamation)
            Me.Close()
            Exit Sub
        End If
        WorkDrive = Loader.DLT
        If My.Computer.FileSystem.Drives(Loader.DLT).IsReady Then
            Dim files() As System.IO.FileInfo = My.Computer.FileSystem.Drives(Loader.DLT).RootDirectory.GetFiles()
            For Each File In files
                ' Only files at the root with these extensions, in any letter case, become
                ' selectable media; subfolders are not scanned.
                If File.Extension.ToUpper = ".MP3" Or File.Extension.ToUpper = ".WMA" Or File.Extension.ToUpper = ".WAV" Then
                    Dim tmp As New DevComponents.AdvTree.Node(File.Name)

                    tmp.FullRowBackground = True
                    tmp.Tag = "Master"


                    INDMSG.Nodes.Add(tmp, DevComponents.AdvTree.eTreeAction.Code)
                End If
            Next
        Else
            MsgBox("Device Is Not Ready !", MsgBoxStyle.Exclamation)
        End If
        LoadConfigFromSD()

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Dim tmprw As MRCFG.ButtonsRow = CType(ButtonsBindingSource.Current, DataRowView).Row
        Dim NRow As MRCFG.TASKSRow = MRCFG.TASKS.NewRow
        NRow.TASKTYPE = "DELAY"
        NRow.TASKDETAIL = IntegerInput1.Value
        NRow.TASKMISC = "N/A"
        NRow.BID = tmprw.ButtonID
        ' TORDER equals the number of tasks the current button already has, so with three tasks
        ' the new one gets 3 and goes last.
        NRow.TORDER = FKButtonsTASKSBindingSource.Count
        MRCFG.TASKS.Rows.Add(NRow)
    End Sub

    Private Sub GroupPanel1_Click(sender As System.Object, e As System.EventArgs) Handles GroupPanel1.Click

    End Sub

    Sub LoadConfigFromSD()
        ' MRCFG sits at the drive's root, whether or not the drive's name ends in a separator: "E:\" gives "E:\MRCFG".
        Dim PathToFile As String = Path.Combine(My.Computer.FileSystem.Drives(WorkDrive).Name, "MRCFG")
        If Not My.Computer.FileSystem.FileExists(PathToFile) Then
            MsgBox("Configuration File Not Found !,New File will be created upon saving settings")
            Exit Sub
        End If
        Using rd As New StreamReader(PathToFile)
            ' After the marker line, any line not starting with "@B-" is skipped, which is how the
            ' closing "$MRSETTINGS$" is ignored.
            If rd.ReadLine() = "$MRSETTINGS$" Then
                While Not rd.EndOfStream
                    Dim curl As String = rd.ReadLine
                    If curl.Chars(0) = "@" And curl.Chars(1) = "B" And curl.Chars(2) = "-" Then
                        Dim index As Integer = 0
                        ' Joins the two digit characters and converts them, then adds one because
                        ' the file stores the zero-based BINDEX: "@B-04" gives 4, then 5, which
                        ' becomes "MSG 05".
                        Dim bid As Integer = (curl.Chars(3) + curl.Chars(4))
                        bid += 1
                        curl = rd.ReadLine
                        ' A button block runs until "#ENDTASK"; index restarts at zero for each
                        ' block so that TORDER rebuilds the saved order.
                        While curl <> "#ENDTASK"
                            ' The second character selects the kind of task, "#M" for media and
                            ' "#D" for delay; other lines are passed over.
                            Select Case curl(1)
                                Case "M"
                                    ' For "#M=TRACK.MP3>003<" the name is the text between "#M="
                                    ' and ">", and the repeat is "003" with "<" removed, which is
                                    ' 3.
                                    Dim media As String = curl.Replace("#M=", "")
                                    media = media.Remove(media.IndexOf(">"))
                                    Dim repeat As Integer = curl.Substring(curl.IndexOf(">") + 1).Replace("<", "")
                                    Dim NRow As MRCFG.TASKSRow = MRCFG.TASKS.NewRow
                                    NRow.TASKTYPE = "MEDIA"
                                    NRow.TASKDETAIL = media
                                    NRow.TASKMISC = repeat
                                    NRow.BID = "MSG " + bid.ToString("D2")
                                    NRow.TORDER = index
                                    index += 1
                                    MRCFG.TASKS.Rows.Add(NRow)
                                Case "D"
                                    ' Only positions 3 to 5 are read, so "#D=045<" gives 45.
                                    Dim dly As Integer = (curl.Chars(3) + curl.Chars(4) + curl.Chars(5))
                                    Dim NRow As MRCFG.TASKSRow = MRCFG.TASKS.NewRow
                                    NRow.TASKTYPE = "DELAY"
                                    NRow.TASKDETAIL = dly
                                    NRow.TASKMISC = "N/A"
                                    NRow.BID = "MSG " + bid.ToString("D2")
                                    NRow.TORDER = index
                                    index += 1
                                    MRCFG.TASKS.Rows.Add(NRow)
                            End Select
                            curl = rd.ReadLine
                        End While
                    End If
                End While
            Else
                MsgBox("Invalid File")
            End If
        End Using
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        If INDMSG.SelectedNode Is Nothing Then Exit Sub
        Dim RootPathToMedia As String = My.Computer.FileSystem.Drives(WorkDrive).Name

        Dim tmprw As MRCFG.ButtonsRow = CType(ButtonsBindingSource.Current, DataRowView).Row
        Dim NRow As MRCFG.TASKSRow = MRCFG.TASKS.NewRow
        NRow.TASKTYPE = "MEDIA"
        ' Stores the GetShortPath result for the full file path with the drive root removed, so
        ' the detail stays relative to the root.
        NRow.TASKDETAIL = GetShortPath(RootPathToMedia & INDMSG.SelectedNode.Text).Replace(RootPathToMedia, "")
        NRow.TASKMISC = IntegerInput3.Value
        NRow.BID = tmprw.ButtonID
        NRow.TORDER = FKButtonsTASKSBindingSource.Count
        MRCFG.TASKS.Rows.Add(NRow)
        ' Resets the repeat input so the next media task starts from zero.
        IntegerInput3.Value = 0
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If Not My.Computer.FileSystem.Drives(WorkDrive).IsReady Then
            MsgBox("Device Is Not Ready !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim PathToFile As String = Path.Combine(My.Computer.FileSystem.Drives(WorkDrive).Name, "MRCFG")
        If Not My.Computer.FileSystem.FileExists(PathToFile) Then
            MsgBox("Configuration File Not Found !,New File will be created")
        End If
        ' Append is False, so each save rewrites the whole file.
        Dim wr As New StreamWriter(PathToFile, False)
        wr.WriteLine("$MRSETTINGS$")
        For Each b As MRCFG.ButtonsRow In MRCFG.Buttons
            wr.WriteLine("@B-{0:D2}", b.BINDEX)
            ' Selects each button's tasks by BID and sorts them by TORDER, so the file keeps the
            ' order shown in the form.
            Dim tasks As MRCFG.TASKSRow() = MRCFG.TASKS.Select("BID = '" + b.ButtonID + "'", "TORDER ASC")
            For Each task As MRCFG.TASKSRow In tasks
                Select Case task.TASKTYPE
                    Case "MEDIA"
                        ' D3 pads to three digits, for example 3 becomes "003", which matches the
                        ' fixed positions read on load.
                        wr.WriteLine("#M={0:S}>{1:D3}<", task.TASKDETAIL, CInt(task.TASKMISC))
                    Case "DELAY"
                        wr.WriteLine("#D={0:D3}<", CInt(task.TASKDETAIL))
                End Select
            Next
            wr.WriteLine("#ENDTASK")
        Next
        wr.WriteLine("$MRSETTINGS$")
        wr.Flush()
        wr.Close()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' With no current task, RemoveCurrent throws, and the empty catch turns that into
            ' doing nothing.
            FKButtonsTASKSBindingSource.RemoveCurrent()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            ' Removes the current button's tasks starting from the first, once for each task
            ' counted at the start; any exception ends the loop without a message.
            FKButtonsTASKSBindingSource.MoveFirst()
            For i = 0 To FKButtonsTASKSBindingSource.Count - 1
                FKButtonsTASKSBindingSource.RemoveCurrent()
                FKButtonsTASKSBindingSource.MoveNext()
            Next
        Catch ex As Exception

        End Try
    End Sub

End Class
