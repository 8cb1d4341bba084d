''' <summary>
''' Checks capture from the first tab: Button1 saves one snapshot into FileDir, Rec and StpR save
''' numbered frames into a new subfolder on the RecScreen timer, FileNum counts what was saved, and
''' each ComboBox1 index sets both timers. Without a folder, both actions end in one dialog and save
''' nothing.
''' </summary>
Public Class RecordTests

    <Fact>
    Public Sub QuickSnapSavesOneImageNamedByTheTime()
        Dim Folder As String = NewFolder()
        Using Main As New Form1()
            Main.Show()
            Main.FileDir.Text = Folder
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Button1.PerformClick))

            Dim Snap As String = Assert.Single(Directory.GetFiles(Folder))
            Assert.Matches("^\d{14}\.jpg$", Path.GetFileName(Snap))
            ' Opening proves the file is a readable image; disposing it at once releases the file
            ' so the folder can be deleted.
            Using Image.FromFile(Snap)
            End Using
            Assert.Equal("1", Main.FileNum.Text)
        End Using
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub RecordSavesNumberedFramesInANewFolderUntilStopRec()
        Dim Folder As String = NewFolder()
        Using Main As New Form1()
            Main.Show()
            Main.FileDir.Text = Folder
            Main.ComboBox1.SelectedIndex = 1
            Main.Rec.PerformClick()
            ' At the 66 ms rate three frames arrive quickly; FileNum reaching 3 marks them saved.
            Assert.True(WaitFor(Function() Main.FileNum.Text = "3"))
            Main.StpR.PerformClick()

            Dim Frames As String = Assert.Single(Directory.GetDirectories(Folder))
            Assert.Matches("^\d{14}$", Path.GetFileName(Frames))
            ' Half a second is about seven more ticks at 66 ms, so an unchanged count proves StpR
            ' stopped the timer.
            WaitFor(Function() False, 0.5)
            Assert.Equal("3", Main.FileNum.Text)
            ' Sorted because GetFiles promises no order.
            Assert.Equal({"0.jpg", "1.jpg", "2.jpg"}, Directory.GetFiles(Frames).Select(AddressOf Path.GetFileName).OrderBy(Function(f) f))
            Using Image.FromFile(Path.Combine(Frames, "2.jpg"))
            End Using
        End Using
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub QuickSnapWhileRecordingLeavesTheFramesNumberedInTheirFolder()
        Dim Folder As String = NewFolder()
        Using Main As New Form1()
            Main.Show()
            Main.FileDir.Text = Folder
            Main.Rec.PerformClick()
            Assert.True(WaitFor(Function() Main.FileNum.Text = "1"))
            ' A snapshot taken mid-recording must not disturb the frame numbering, which still
            ' runs on to 2.jpg.
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Button1.PerformClick))
            Assert.True(WaitFor(Function() Main.FileNum.Text = "3"))
            Main.StpR.PerformClick()

            ' The snapshot lands in the chosen folder itself, beside the frames folder rather than
            ' inside it.
            Assert.Matches("^\d{14}\.jpg$", Path.GetFileName(Assert.Single(Directory.GetFiles(Folder))))
            Dim Frames As String = Assert.Single(Directory.GetDirectories(Folder))
            Assert.Equal({"0.jpg", "1.jpg", "2.jpg"}, Directory.GetFiles(Frames).Select(AddressOf Path.GetFileName).OrderBy(Function(f) f))
        End Using
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub SnapAndRecordSaveNothingBeforeAFolderIsChosen()
        Using Main As New Form1()
            Main.Show()
            ' FileDir is left empty, so each button is expected to raise one dialog instead of
            ' saving.
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Button1.PerformClick))
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Rec.PerformClick))
            Assert.False(Main.RecScreen.Enabled)
            Assert.Equal("0", Main.FileNum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachFrameRateSetsBothTimers()
        ' Timer intervals in milliseconds expected for ComboBox1 indexes 0 to 5.
        Dim Intervals As Integer() = {33, 66, 1000, 2000, 4000, 60000}
        Using Main As New Form1()
            Main.Show()
            For Choice As Integer = 0 To Intervals.Length - 1
                Main.ComboBox1.SelectedIndex = Choice
                Assert.Equal(Intervals(Choice), Main.RecScreen.Interval)
                Assert.Equal(Intervals(Choice), Main.PlayVideo.Interval)
            Next
        End Using
    End Sub

End Class
