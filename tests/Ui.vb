' Drives the forms as the program's message loop would, and answers the modal dialogs they open.
Friend Module Ui

    ' Runs the message loop until Done is true or Seconds have passed; returns Done.
    Friend Function WaitFor(Done As Func(Of Boolean), Optional Seconds As Double = 10) As Boolean
        Dim Deadline As Date = Date.Now.AddSeconds(Seconds)
        Do Until Done() OrElse Date.Now > Deadline
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
        Return Done()
    End Function

    ' Runs Work and answers OK to every modal dialog that opens meanwhile; returns how many were answered.
    Friend Function DialogsClosedDuring(Work As Action) As Integer
        Dim Closed As Integer = 0
        Using Closer As New Timer With {.Interval = 100}
            AddHandler Closer.Tick, Sub()
                                        For Each Dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            Dialog.DialogResult = DialogResult.OK
                                            Dialog.Close()
                                            Closed += 1
                                        Next
                                    End Sub
            Closer.Start()
            Work()
            WaitFor(Function() False, 0.3)
        End Using
        Return Closed
    End Function

    ' A new empty folder, named as the program names a chosen folder: with a separator at its end.
    Friend Function NewFolder() As String
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function

End Module
