''' <summary>
''' Exercises playback from TabPage2: Ply shows the program's VideoScreen and steps the PlayVideo
''' timer through numbered frames, StpV hides it, and playback and recording each refuse to start
''' while the other runs. FramesIn writes solid-colour frames so one pixel identifies each shown
''' image, and Playing readies a form at the 66 ms rate of combo index 1.
''' </summary>
Public Class PlaybackTests

    ' The program's own VideoScreen, the default instance that Form1 shows.
    Private Shared ReadOnly Property Screen As VideoScreen
        Get
            Return Global.CalsaRa.My.MyProject.Forms.VideoScreen
        End Get
    End Property

    ' A folder of frames 0.jpg, 1.jpg, ... in the given colours, kept exact as PNG data.
    Private Shared Function FramesIn(ParamArray Colours As Color()) As String
        Dim Folder As String = NewFolder()
        For Frame As Integer = 0 To Colours.Length - 1
            Using Picture As New Bitmap(4, 4)
                Using Paint As Graphics = Graphics.FromImage(Picture)
                    Paint.Clear(Colours(Frame))
                End Using
                Picture.Save(Folder & Frame & ".jpg")
            End Using
        Next
        Return Folder
    End Function

    Private Shared Function Playing(Main As Form1) As Form1
        Main.Show()
        ' Index 1 sets both timers to 66 ms, per the table in RecordTests, so three frames play
        ' within about a fifth of a second.
        Main.ComboBox1.SelectedIndex = 1
        Main.TabControl1.SelectedTab = Main.TabPage2
        Return Main
    End Function

    <Fact>
    Public Sub PlayVideoShowsEachFrameInTurnThenStops()
        Dim Folder As String = FramesIn(Color.Red, Color.Lime, Color.Blue)
        Dim Shown As New List(Of Integer)
        Using Main As Form1 = Playing(New Form1())
            Main.TextBox1.Text = Folder
            Dim Seen As Image = Nothing
            ' Exactly one modal dialog must appear while the frames play; the helper closes it
            ' with OK.
            Assert.Equal(1, DialogsClosedDuring(
                Sub()
                    Main.Ply.PerformClick()
                    Assert.True(Screen.Visible)
                    WaitFor(Function()
                                ' Seen is compared by reference, so each new image object adds one
                                ' colour while repeated polls of the same frame add nothing;
                                ' polling ends once PlayVideo disables itself.
                                If Screen.VideoScreenRec.Image IsNot Nothing AndAlso Screen.VideoScreenRec.Image IsNot Seen Then
                                    Seen = Screen.VideoScreenRec.Image
                                    Shown.Add(CType(Seen, Bitmap).GetPixel(0, 0).ToArgb())
                                End If
                                Return Not Main.PlayVideo.Enabled
                            End Function)
                End Sub))
            Main.StpV.PerformClick()
        End Using
        ' Red, lime, blue in that order proves no frame was skipped, repeated or shown out of
        ' turn.
        Assert.Equal({Color.Red.ToArgb(), Color.Lime.ToArgb(), Color.Blue.ToArgb()}, Shown)
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub PlayVideoAndRecordEachRefuseToStartWhileTheOtherRuns()
        Dim Folder As String = FramesIn(Color.Red, Color.Lime, Color.Blue)
        Using Main As New Form1()
            Main.Show()
            Main.FileDir.Text = Folder
            Main.TextBox1.Text = Folder
            Main.Rec.PerformClick()
            Main.TabControl1.SelectedTab = Main.TabPage2
            ' With recording running, Ply raises one dialog and neither starts the timer nor shows
            ' the screen.
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Ply.PerformClick))
            Assert.False(Main.PlayVideo.Enabled)
            Assert.False(Screen.Visible)

            Main.TabControl1.SelectedTab = Main.TabPage1
            Main.StpR.PerformClick()
            Main.TabControl1.SelectedTab = Main.TabPage2
            ' Then the reverse: with playback running, Rec must raise one dialog and leave
            ' RecScreen off.
            Main.Ply.PerformClick()
            Main.TabControl1.SelectedTab = Main.TabPage1
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Rec.PerformClick))
            Assert.False(Main.RecScreen.Enabled)
            Main.TabControl1.SelectedTab = Main.TabPage2
            Main.StpV.PerformClick()
        End Using
        Directory.Delete(Folder, True)
    End Sub

    <Fact>
    Public Sub StopVideoHidesTheScreenAndStopsPlayback()
        Dim Folder As String = FramesIn(Color.Red, Color.Lime, Color.Blue)
        Using Main As Form1 = Playing(New Form1())
            Main.TextBox1.Text = Folder
            Main.Ply.PerformClick()
            Assert.True(WaitFor(Function() Main.FileNum.Text = "1"))
            Main.StpV.PerformClick()
            Assert.False(Screen.Visible)
            Assert.False(Main.PlayVideo.Enabled)
            ' Pumps messages for 0.3 s, about four ticks at 66 ms, so a timer still running would
            ' have advanced FileNum.
            WaitFor(Function() False, 0.3)
            Assert.Equal("1", Main.FileNum.Text)
        End Using
        Directory.Delete(Folder, True)
    End Sub

End Class
