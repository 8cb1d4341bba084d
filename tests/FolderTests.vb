''' <summary>
''' Checks that both folder buttons, FileLocation on the first tab and Button2 on TabPage2, raise
''' one modal dialog, which the helper answers OK, and copy the dialog's path into their box.
''' </summary>
Public Class FolderTests

    <Fact>
    Public Sub FolderButtonsPutTheChosenFolderAndASeparatorInTheirBoxes()
        ' Trimmed so the assertions prove that exactly one separator is appended.
        Dim Folder As String = Path.GetTempPath().TrimEnd(Path.DirectorySeparatorChar)
        Using Main As New Form1()
            Main.Show()
            Main.FolderBrowserDialog1.SelectedPath = Folder
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.FileLocation.PerformClick))
            Assert.Equal(Folder & Path.DirectorySeparatorChar, Main.FileDir.Text)

            Main.TabControl1.SelectedTab = Main.TabPage2
            Main.FolderBrowserDialog2.SelectedPath = Folder
            Assert.Equal(1, DialogsClosedDuring(AddressOf Main.Button2.PerformClick))
            Assert.Equal(Folder & Path.DirectorySeparatorChar, Main.TextBox1.Text)
        End Using
    End Sub

End Class
