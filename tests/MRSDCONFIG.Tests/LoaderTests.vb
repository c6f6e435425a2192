Imports System.Linq

Public Class LoaderTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseForms()
    End Sub

    <Fact>
    Public Sub ListsTheDrivesWithTheCard()
        Dim names = OpenLoader().Drives.Items.Cast(Of Object).Select(Function(d) d.ToString()).ToList()
        ' The drive list matches DriveInfo.GetDrives by Name, in the same order.
        Assert.Equal(DriveInfo.GetDrives().Select(Function(d) d.Name), names)
        Assert.Contains(Root, names)
    End Sub

    <Fact>
    Public Sub ChoosingTheCardShowsItsNameAndPercentUsed()
        ' Prepare(Nothing) empties the card, so the percent used comes from the 16 MiB of BIG.BIN.
        Prepare(Nothing)
        File.WriteAllBytes(Path.Combine(Root, "BIG.BIN"), New Byte(16 * 1024 * 1024 - 1) {})
        Dim form = OpenLoader()
        form.Drives.SelectedIndex = CardIndex(form)
        Assert.Equal("Volume Name  : " & Root, form.Label2.Text)
        Assert.Equal(25, form.ProgressBarX1.Value)
    End Sub

    <Fact>
    Public Sub ADriveThatIsNotReadyIsToldOfAndNotWrittenTo()
        Dim form = OpenLoader()
        form.Drives.SelectedIndex = CardIndex(form)
        ' The card is chosen first so that Label2 and the bar hold values. Choosing the not-ready
        ' reader must then clear them, not merely leave their defaults.
        Assert.Equal({"Device Is Not Ready !"}, Answering(Sub() form.Drives.SelectedIndex = CardIndex(form, Reader)))
        Assert.Equal("Volume Name  : ", form.Label2.Text)
        Assert.Equal(0, form.ProgressBarX1.Value)
        ' Load still opens Form1 on the not-ready drive. SAVE there must warn instead of writing.
        Dim configurator = Load(CardIndex(form, Reader))
        Assert.Equal({"Device Is Not Ready !"}, Answering(AddressOf configurator.Button3.PerformClick))
    End Sub

    <Fact>
    Public Sub LoadOnTheCardOpensForm1WithButtonsAndMedia()
        Prepare(Nothing, "ONE.MP3", "two.wav", "three.WMA", "notes.txt", "song.mp4")
        Dim form = Load()
        Assert.True(form.Visible)
        Assert.Equal(Enumerable.Range(1, 16).Select(Function(i) "MSG " & i.ToString("D2")),
                     form.MRCFG.Buttons.Select(Function(b) b.ButtonID))
        Dim tree = Find(Of TreeView)(form, "INDMSG")
        ' Only the .MP3, .wav and .WMA files appear, so the extension match ignores case and skips
        ' .txt and .mp4. The names are sorted because the tree's order is not asserted.
        Assert.Equal({"ONE.MP3", "three.WMA", "two.wav"},
                     tree.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub LoadWithNoDriveChosenShowsItsWarning()
        ' Index -1 leaves no drive selected before LOAD is clicked.
        Load(-1)
        Assert.Equal({"Please Select the drive that to be used in MR1301"}, Shown)
    End Sub
End Class
