''' <summary>
''' Checks the marking menus and the file actions on a form from Searched, whose rows are a1 and a2
''' in group 1, then b1 and b2 in group 2. Actions run on BackgroundWorker2, so each test waits for
''' it before checking the files, the rows and the status line.
''' </summary>
Public Class FileActionTests

    ''' <summary>
    ''' One character per row in row order: 1 for marked, 0 for not.
    ''' </summary>
    Private Function Marks(Form As MainFrm) As String
        Return String.Concat(From Row As DataGridViewRow In Form.ResultList.Rows Select If(CBool(Row.Cells("Mark").Value), "1", "0"))
    End Function

    <Fact>
    Sub EasyMarkActsOnAllOrOnTheSelectedRows()
        Using Form = Searched(NewFolder())
            Form.ResultList.ClearSelection()
            Form.ResultList.Rows(1).Selected = True
            Form.ResultList.Rows(2).Selected = True
            Form.mnu_MarkAll.PerformClick()
            Assert.Equal("1111", Marks(Form))
            Form.mnu_UnmarkSel.PerformClick()
            Assert.Equal("1001", Marks(Form))
            Form.mnu_Invert.PerformClick()
            Assert.Equal("0110", Marks(Form))
            Form.mnu_None.PerformClick()
            Assert.Equal("0000", Marks(Form))
            Form.mnu_MarkSel.PerformClick()
            Assert.Equal("0110", Marks(Form))
        End Using
    End Sub

    ''' <summary>
    ''' a2.mp3 already exists in the target, so of the two marked files a1 goes through and a2 fails
    ''' without being overwritten; after a move only a1's row leaves, after a copy all four rows
    ''' stay.
    ''' </summary>
    <Theory, InlineData(False), InlineData(True)>
    Sub CopyOrMoveToTheLastPathLeavesANameClashAlone(Move As Boolean)
        Dim Folder = NewFolder()
        Dim Target = NewFolder()
        File.WriteAllText(Path.Combine(Target, "a2.mp3"), "kept")
        Using Form = Searched(Folder)
            Form.ResultList.Rows(0).Cells("Mark").Value = True
            Form.ResultList.Rows(1).Cells("Mark").Value = True
            Dim LastPath = If(Move, Form.mnu_mLastPath, Form.mnu_cLastPath)
            ' With a text set, mnu_LastPath_Click runs the action at once, with no folder dialog.
            LastPath.Text = Target
            LastPath.PerformClick()
            WaitFor(Form.BackgroundWorker2)
            Assert.True(File.Exists(Path.Combine(Target, "a1.mp3")))
            Assert.Equal(Not Move, File.Exists(Path.Combine(Folder, "a1.mp3")))
            Assert.Equal("kept", File.ReadAllText(Path.Combine(Target, "a2.mp3")))
            Assert.True(File.Exists(Path.Combine(Folder, "a2.mp3")))
            Assert.Equal(If(Move, {"1 a2.mp3", "2 b1.mp3", "2 b2.mp3"}, {"1 a1.mp3", "1 a2.mp3", "2 b1.mp3", "2 b2.mp3"}), Rows(Form))
            Assert.Equal("1 files done, 1 failed", Form.lblStatus.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Recycling a1 removes its row, so row 2 is then b2, which is deleted next; the status line
    ''' reports only the second run.
    ''' </summary>
    <Fact>
    Sub RecycleAndDeleteRemoveTheMarkedFiles()
        Dim Folder = NewFolder()
        Using Form = Searched(Folder)
            Form.ResultList.Rows(0).Cells("Mark").Value = True
            Form.mnu_Recycle.PerformClick()
            WaitFor(Form.BackgroundWorker2)
            Form.ResultList.Rows(2).Cells("Mark").Value = True
            Form.mnu_Deletefiles.PerformClick()
            WaitFor(Form.BackgroundWorker2)
            Assert.Equal({"a2.mp3", "b1.mp3"}, Directory.GetFiles(Folder).Select(Function(F) Path.GetFileName(F)).OrderBy(Function(F) F))
            Assert.Equal({"1 a2.mp3", "2 b1.mp3"}, Rows(Form))
            Assert.Equal("1 files done, 0 failed", Form.lblStatus.Text)
        End Using
    End Sub

    ''' <summary>
    ''' CurrentCell makes a2 the current row for the three menu items, while the click on the play
    ''' column of row 2 opens b1; log lines are compared in any order.
    ''' </summary>
    <Fact>
    Sub PlayOpenAndOpenFolderGoThroughTheShell()
        Dim Folder = NewFolder()
        Using Form = Searched(Folder)
            Form.ResultList.CurrentCell = Form.ResultList.Rows(1).Cells("File")
            Dim A2 = "explorer.exe " & Path.Combine(Folder, "a2.mp3")
            AssertExplorerLog({"explorer.exe " & Path.Combine(Folder, "b1.mp3"), A2, A2, "explorer.exe /select," & Path.Combine(Folder, "a2.mp3")},
                              Sub()
                                  Raise(Form.ResultList, "OnCellClick", New DataGridViewCellEventArgs(Form.cPlay.Index, 2))
                                  Form.m_Play.PerformClick()
                                  Form.m_Open.PerformClick()
                                  Form.m_OpenFolder.PerformClick()
                              End Sub)
        End Using
    End Sub

End Class
