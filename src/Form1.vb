''' <summary>
''' Captures the whole virtual desktop as JPEG frames on a timer and replays a folder of such frames
''' by loading them one by one into the VideoScreen form. Both timers take the next file name from
''' the FileNum text box, which Rec and Ply reset to "0" and each tick advances, giving 0.jpg,
''' 1.jpg, 2.jpg and so on. The combo box sets one shared interval for both timers. FileDir and
''' TextBox1 are filled by the folder pickers and checked against their placeholder text before
''' anything starts.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set by Rec_Click to a new timestamped subfolder before RecScreen is enabled; every RecScreen
    ''' tick writes its frame into it.
    ''' </summary>
    Dim RecordingDirectory As String
    Private Sub RecScreen_Tick(sender As System.Object, e As System.EventArgs) Handles RecScreen.Tick
        Dim Height As Integer = SystemInformation.VirtualScreen.Height
        Dim Width As Integer = SystemInformation.VirtualScreen.Width
        ' The bitmap spans all monitors, and VirtualScreen.Left and Top can be negative when a
        ' monitor sits left of or above the primary one, so they are used as the copy origin
        ' instead of 0,0.
        Dim ScreenBit As New Bitmap(Width, Height)
        Dim ScreenView As Graphics
        ScreenView = Graphics.FromImage(ScreenBit)

        ScreenView.CopyFromScreen(SystemInformation.VirtualScreen.Left, SystemInformation.VirtualScreen.Top, 0, 0, ScreenBit.Size)

        ' The name is read before the counter advances, so the first tick after Rec writes 0.jpg;
        ' adding 1 to the text relies on VB's implicit numeric conversion.
        Dim FileName As String = FileNum.Text
        Dim FileType As String = ".jpg"

        FileNum.Text = FileNum.Text + 1
        ScreenBit.Save(RecordingDirectory & FileName & FileType, Imaging.ImageFormat.Jpeg)
        ' Both objects are released every tick, which matters at a 33 ms interval where about 30
        ' bitmaps are made each second.
        ScreenView.Dispose()
        ScreenBit.Dispose()

    End Sub

    Private Sub PlayVideo_Tick(sender As System.Object, e As System.EventArgs) Handles PlayVideo.Tick
        Dim PlayPath As String = TextBox1.Text
        ' Playback shares the FileNum counter with recording, which is why Ply and Rec each refuse
        ' to start while the other timer is enabled.
        Dim PlayFile As String = FileNum.Text
        Dim PlayType As String = ".jpg"

        ' The counter advances before the load, so it also moves past the frame that fails.
        FileNum.Text = FileNum.Text + 1

        Try
            ' Any failure, a missing or unreadable file, is taken as the end of the video; with
            ' frames 0 to 9 and 5.jpg missing, playback shows 0 to 4 and stops.
            VideoScreen.VideoScreenRec.Load(PlayPath & PlayFile & PlayType)
        Catch ex As Exception
            PlayVideo.Enabled = False
            MessageBox.Show("Video Over!")
        End Try

    End Sub

    Private Sub Rec_Click(sender As System.Object, e As System.EventArgs) Handles Rec.Click

        If PlayVideo.Enabled = True Then
            MessageBox.Show("Stop Video And Try Again")
            Exit Sub
        End If

        If FileDir.Text = "Select Folder to Save" Then
            MessageBox.Show("Please Choose a Location to Save the Files!")
        Else
            ' The trailing separator is required because frame names are appended directly.
            ' Example: /home/me/Rec/20240101120000/0.jpg.
            RecordingDirectory = FileDir.Text + DateTime.Now.ToString("yyyyMMddHHmmss") + System.IO.Path.DirectorySeparatorChar
            ' The folder name has one-second resolution, so two Rec clicks in the same second
            ' reuse it and the new frames overwrite from 0.jpg.
            If System.IO.Directory.Exists(RecordingDirectory) = False Then
                System.IO.Directory.CreateDirectory(RecordingDirectory)
            End If

            RecScreen.Enabled = True
            FileNum.Text = "0"
        End If


    End Sub

    Private Sub Ply_Click(sender As System.Object, e As System.EventArgs) Handles Ply.Click

        If RecScreen.Enabled = True Then
            MessageBox.Show("Stop Rec And Try Again")
            Exit Sub
        End If

        If TextBox1.Text = "Select Folder of Images" Then
            MessageBox.Show("Please Choose a Directory First!")
        Else
            VideoScreen.Show()
            PlayVideo.Enabled = True
            FileNum.Text = "0"
        End If

    End Sub

    Private Sub StpV_Click(sender As System.Object, e As System.EventArgs) Handles StpV.Click

        VideoScreen.Hide()
        ' FileNum is not reset here; the next Ply click starts again from 0.
        PlayVideo.Enabled = False


    End Sub

    Private Sub FileLocation_Click(sender As System.Object, e As System.EventArgs) Handles FileLocation.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then FileDir.Text = FolderBrowserDialog1.SelectedPath + System.IO.Path.DirectorySeparatorChar
    End Sub

    Private Sub StpR_Click(sender As System.Object, e As System.EventArgs) Handles StpR.Click
        ' Only the timer stops; RecordingDirectory and FileNum keep their values until the next
        ' Rec click.
        RecScreen.Enabled = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        ' Intervals are milliseconds per frame, so 30 per second becomes 33 ms and 30 per minute
        ' 2000 ms; text matching no branch leaves both intervals unchanged.
        If ComboBox1.Text = "30 Frames Per Second" Then
            RecScreen.Interval = 33
            PlayVideo.Interval = 33
        ElseIf ComboBox1.Text = "15 Frames Per Second" Then
            RecScreen.Interval = 66
            PlayVideo.Interval = 66
        ElseIf ComboBox1.Text = "1 Frame Per Second" Then
            RecScreen.Interval = 1000
            PlayVideo.Interval = 1000
        ElseIf ComboBox1.Text = "30 Frames Per Minute" Then
            RecScreen.Interval = 2000
            PlayVideo.Interval = 2000
        ElseIf ComboBox1.Text = "15 Frames Per Minute" Then
            RecScreen.Interval = 4000
            PlayVideo.Interval = 4000
        ElseIf ComboBox1.Text = "1 Frame Per Mintue" Then
            RecScreen.Interval = 60000
            PlayVideo.Interval = 60000
        End If
    End Sub


    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting the index raises SelectedIndexChanged, so the intervals are set before either
        ' timer can start.
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 2
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If FolderBrowserDialog2.ShowDialog() = DialogResult.OK Then TextBox1.Text = FolderBrowserDialog2.SelectedPath + System.IO.Path.DirectorySeparatorChar
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim Height As Integer = SystemInformation.VirtualScreen.Height
        Dim Width As Integer = SystemInformation.VirtualScreen.Width
        Dim ScreenBit As New Bitmap(Width, Height)
        Dim ScreenView As Graphics
        ScreenView = Graphics.FromImage(ScreenBit)

        ' The screen is copied before the folder check, so a snapshot with no folder chosen is
        ' captured and then discarded.
        ScreenView.CopyFromScreen(SystemInformation.VirtualScreen.Left, SystemInformation.VirtualScreen.Top, 0, 0, ScreenBit.Size)

        If FileDir.Text = "Select Folder to Save" Then
            MessageBox.Show("Please Choose a Location to Save the Files!")
        Else
            Dim SnapDirectory As String = FileDir.Text
            ' Snapshots are named to the second, so two taken within one second write the same
            ' file.
            Dim FileName As String = DateTime.Now.ToString("yyyyMMddHHmmss")
            Dim FileType As String = ".jpg"

            ' Recording and playback number their frames with FileNum; a snapshot counts only while neither runs.
            If RecScreen.Enabled = False And PlayVideo.Enabled = False Then FileNum.Text = FileNum.Text + 1
            ScreenBit.Save(SnapDirectory & FileName & FileType, Imaging.ImageFormat.Jpeg)
            MessageBox.Show("Captured Image!")


        End If
        ScreenView.Dispose()
        ScreenBit.Dispose()


    End Sub

End Class
