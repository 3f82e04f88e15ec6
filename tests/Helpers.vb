<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Drives MainFrm as a user would, without modal dialogs, on MP3 files made in a temporary folder
Module Helpers

    Function NewFolder() As String
        Dim Folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Folder)
        Return Folder
    End Function

    'A few MPEG frames, tagged with TagLib#
    Function MakeMp3(Folder As String, Name As String, Optional Title As String = Nothing, Optional Artist As String = Nothing) As String
        Dim File = Path.Combine(Folder, Name & ".mp3")
        Dim Frame(416) As Byte
        Frame(0) = &HFF : Frame(1) = &HFB : Frame(2) = &H90
        Using Stream = IO.File.Create(File)
            For i = 1 To 8
                Stream.Write(Frame, 0, Frame.Length)
            Next
        End Using
        Using Mp3 = TagLib.File.Create(File)
            Mp3.Tag.Title = Title
            Mp3.Tag.Performers = If(Artist Is Nothing, {}, {Artist})
            Mp3.Save()
        End Using
        Return File
    End Function

    Function NewForm(ParamArray Folders As String()) As MainFrm
        Dim Form As New MainFrm()
        Form.Show()
        Form.lst_Folders.Items.AddRange(Folders)
        Return Form
    End Function

    Sub WaitFor(Worker As ComponentModel.BackgroundWorker)
        Dim Until = DateTime.Now.AddSeconds(30)
        Do While Worker.IsBusy AndAlso DateTime.Now < Until
            Application.DoEvents()
        Loop
    End Sub

    Function Search(Form As MainFrm) As String()
        Form.t_Search.PerformClick()
        WaitFor(Form.BackgroundWorker1)
        Return Rows(Form)
    End Function

    'Group and file of each listed row
    Function Rows(Form As MainFrm) As String()
        Return (From Row As DataGridViewRow In Form.ResultList.Rows Select CStr(Row.Cells("Group").Value & " " & Path.GetFileName(Row.Cells("File").Value))).ToArray()
    End Function

    'Raises a control's protected event method, as a click on it would
    Sub Raise(Control As Object, Method As String, Args As EventArgs)
        Control.GetType().GetMethod(Method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Control, {Args})
    End Sub

    'Asserts the lines, in any order, that the explorer.exe stand-in logs while Action runs
    Sub AssertExplorerLog(Expected As String(), Action As Action)
        Dim Log = Path.Combine(NewFolder(), "explorer.log")
        Environment.SetEnvironmentVariable("EXPLORER_LOG", Log)
        Action()
        Dim Until = DateTime.Now.AddSeconds(10)
        Do Until (File.Exists(Log) AndAlso File.ReadAllLines(Log).Length >= Expected.Length) OrElse DateTime.Now > Until
            Threading.Thread.Sleep(50)
        Loop
        Assert.Equal(Expected.OrderBy(Function(Line) Line), File.ReadAllLines(Log).OrderBy(Function(Line) Line))
    End Sub

    'A form that has searched by title a folder of two pairs: a1 and a2, b1 and b2
    Function Searched(Folder As String) As MainFrm
        MakeMp3(Folder, "a1", "One")
        MakeMp3(Folder, "a2", "One")
        MakeMp3(Folder, "b1", "Two")
        MakeMp3(Folder, "b2", "Two")
        Dim Form = NewForm(Folder)
        Form.chk_Title.Checked = True
        Search(Form)
        Return Form
    End Function

End Module
