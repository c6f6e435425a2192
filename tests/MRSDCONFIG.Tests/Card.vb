Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Opens the program's forms as a user does, on the SD card stand-in that stubs/card.sh mounts.
Public Module Card
    Public Const Root As String = "/mnt/mrcard"
    ' The card reader with no card in it, which stubs/card.sh also mounts: listed, but not ready.
    Public Const Reader As String = "/mnt/reader/slot"

    ' The texts of the message boxes shown by the last Load.
    Public Shown As List(Of String)

    ' An MRCFG as SAVE writes it, with tasks for MSG 01 ("@B-00") and MSG 03 ("@B-02").
    Public Function Sample() As String()
        Dim lines As New List(Of String) From {"$MRSETTINGS$"}
        For i = 0 To 15
            lines.Add("@B-" & i.ToString("D2"))
            If i = 0 Then lines.AddRange({"#M=ONE.MP3>002<", "#D=010<"})
            If i = 2 Then lines.AddRange({"#D=005<", "#M=two.wav>001<"})
            lines.Add("#ENDTASK")
        Next
        lines.Add("$MRSETTINGS$")
        Return lines.ToArray()
    End Function

    ' Empties the card, then writes the media files and, unless config is Nothing, MRCFG with its lines.
    Public Sub Prepare(config As String(), ParamArray media As String())
        For Each f In Directory.GetFiles(Root)
            File.Delete(f)
        Next
        For Each m In media
            File.WriteAllText(Path.Combine(Root, m), "media")
        Next
        If config IsNot Nothing Then File.WriteAllLines(Path.Combine(Root, "MRCFG"), config)
    End Sub

    Public Function OpenLoader() As Global.MRSDCONFIG.Loader
        Dim form = Global.MRSDCONFIG.My.MyProject.Forms.Loader
        form.Show()
        Return form
    End Function

    Public Function CardIndex(form As Global.MRSDCONFIG.Loader, Optional drive As String = Root) As Integer
        For i = 0 To form.Drives.Items.Count - 1
            If form.Drives.Items(i).ToString() = drive Then Return i
        Next
        Throw New InvalidOperationException("The card stand-in is not mounted at " & drive)
    End Function

    ' Chooses the drive at index in the Loader and clicks LOAD; returns the Form1 that it opens.
    Public Function Load(Optional index As Integer = -2) As Form1
        Dim form = OpenLoader()
        form.Drives.SelectedIndex = If(index = -2, CardIndex(form), index)
        Shown = Answering(AddressOf form.Button1.PerformClick)
        Return Global.MRSDCONFIG.My.MyProject.Forms.Form1
    End Function

    ' Runs action, closing each message box that it shows; returns their texts.
    Public Function Answering(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.GetType().Name = "MessageBoxForm" Then
                            texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    Public Function Find(Of T As Control)(form As Form, name As String) As T
        Return form.Controls.Find(name, True).Single()
    End Function

    ' The rows that a grid shows, each as its cells' text joined by spaces.
    Public Function Cells(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(
            Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.FormattedValue))).ToArray()
    End Function

    Public Sub CloseForms()
        Global.MRSDCONFIG.My.MyProject.Forms.Form1 = Nothing
        Global.MRSDCONFIG.My.MyProject.Forms.Loader = Nothing
    End Sub
End Module
