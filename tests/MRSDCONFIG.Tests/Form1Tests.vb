Imports System.Linq

''' <summary>
''' Each test drives Form1 through the Card helpers on a freshly prepared card. Dispose sets the
''' default form instances to Nothing, so the next Load builds new forms.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    Private Shared Sub SelectButton(form As Form1, row As Integer)
        form.DataGridViewX1.CurrentCell = form.DataGridViewX1.Rows(row).Cells(0)
    End Sub

    <Fact>
    Public Sub GridsShowTheButtonsAndTheSelectedButtonsTasks()
        Prepare(Sample())
        Dim form = Load()
        Assert.Equal(Enumerable.Range(1, 16).Select(Function(i) "MSG " & i.ToString("D2")), Cells(form.DataGridViewX1))
        ' Each task shows as TORDER, TASKTYPE, TASKDETAIL, TASKMISC for MSG 01, the current button
        ' after Load. For example, Sample's #M=ONE.MP3>002< becomes MEDIA ONE.MP3 2, and #D=010<
        ' becomes DELAY 10 with N/A.
        Assert.Equal({"0 MEDIA ONE.MP3 2", "1 DELAY 10 N/A"}, Cells(form.DataGridViewX2))
        SelectButton(form, 2)
        Assert.Equal({"0 DELAY 5 N/A", "1 MEDIA two.wav 1"}, Cells(form.DataGridViewX2))
    End Sub

    <Fact>
    Public Sub LoadReadsMrcfgOntoTheButtons()
        Prepare(Sample())
        Dim form = Load()
        Assert.Empty(Shown)
        ' TORDER counts from 0 within each button in file order, and BID holds the button's ID, so
        ' @B-02 maps to MSG 03.
        Assert.Equal({"MSG 01 0 MEDIA ONE.MP3 2", "MSG 01 1 DELAY 10 N/A", "MSG 03 0 DELAY 5 N/A", "MSG 03 1 MEDIA two.wav 1"},
                     form.MRCFG.TASKS.Select(Function(t) String.Join(" ", t.BID, t.TORDER, t.TASKTYPE, t.TASKDETAIL, t.TASKMISC)))
    End Sub

    <Fact>
    Public Sub LoadTellsOfAMissingOrInvalidMrcfg()
        Prepare(Nothing)
        Load()
        Assert.Equal({"Configuration File Not Found !,New File will be created upon saving settings"}, Shown)
        CloseForms()
        ' A file without the $MRSETTINGS$ markers is refused and leaves no tasks at all.
        Prepare({"@B-00", "#ENDTASK"})
        Assert.Empty(Load().MRCFG.TASKS)
        Assert.Equal({"Invalid File"}, Shown)
    End Sub

    <Fact>
    Public Sub AddDelayPutsTheTypedValueLastOnTheSelectedButton()
        Prepare(Sample())
        Dim form = Load()
        SelectButton(form, 2)
        ' Setting Text leaves the number uncommitted, as typing does. The expected row shows the
        ' typed 7 is still taken.
        Find(Of NumericUpDown)(form, "IntegerInput1").Text = "7"
        form.Button4.PerformClick()
        Assert.Equal({"0 DELAY 5 N/A", "1 MEDIA two.wav 1", "2 DELAY 7 N/A"}, Cells(form.DataGridViewX2))
    End Sub

    <Fact>
    Public Sub AddMediaPutsTheChosenFileWithItsRepeatOnTheSelectedButton()
        Prepare(Sample(), "ONE.MP3", "two.wav", "three.WMA")
        Dim form = Load()
        ' No media node is chosen yet, so this click must add nothing.
        form.Button5.PerformClick()
        Assert.Equal({"0 MEDIA ONE.MP3 2", "1 DELAY 10 N/A"}, Cells(form.DataGridViewX2))
        Dim tree = Find(Of TreeView)(form, "INDMSG")
        tree.SelectedNode = tree.Nodes.Cast(Of TreeNode).Single(Function(n) n.Text = "three.WMA")
        Dim repeat = Find(Of NumericUpDown)(form, "IntegerInput3")
        repeat.Text = "4"
        form.Button5.PerformClick()
        Assert.Equal({"0 MEDIA ONE.MP3 2", "1 DELAY 10 N/A", "2 MEDIA three.WMA 4"}, Cells(form.DataGridViewX2))
        ' After a media task is added, the repeat box goes back to 0.
        Assert.Equal(0D, repeat.Value)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedTaskAndClearAllTheButtonsTasks()
        Prepare(Sample())
        Dim form = Load()
        ' Button1 removes only the current task, here MSG 01's DELAY. Button2 clears every task of
        ' the current button, MSG 03. Reselecting MSG 01 checks that the clear left it alone.
        form.DataGridViewX2.CurrentCell = form.DataGridViewX2.Rows(1).Cells(0)
        form.Button1.PerformClick()
        Assert.Equal({"0 MEDIA ONE.MP3 2"}, Cells(form.DataGridViewX2))
        SelectButton(form, 2)
        form.Button2.PerformClick()
        Assert.Empty(Cells(form.DataGridViewX2))
        SelectButton(form, 0)
        Assert.Equal({"0 MEDIA ONE.MP3 2"}, Cells(form.DataGridViewX2))
    End Sub

    <Fact>
    Public Sub SaveWritesMrcfgAtTheRootAndLoadReadsItBack()
        Prepare(Sample())
        Dim form = Load()
        ' Deleting MRCFG sends SAVE down its new-file path. The written file must equal Sample
        ' line for line, so the format round-trips.
        File.Delete(Path.Combine(Root, "MRCFG"))
        Assert.Equal({"Configuration File Not Found !,New File will be created"}, Answering(AddressOf form.Button3.PerformClick))
        Assert.Equal(Sample(), File.ReadAllLines(Path.Combine(Root, "MRCFG")))
        CloseForms()
        form = Load()
        SelectButton(form, 2)
        Assert.Equal({"0 DELAY 5 N/A", "1 MEDIA two.wav 1"}, Cells(form.DataGridViewX2))
    End Sub
End Class
