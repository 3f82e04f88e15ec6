''' <summary>
''' Drives searches through the form and checks the listed rows as group number and file name, the
''' status line, the guards and the cancel path. Files come from MakeMp3, so tags are set exactly
''' and the expected groups follow from Similarity's scores.
''' </summary>
Public Class SearchTests

    ''' <summary>
    ''' Raise calls the protected OnLinkClicked as a click would; the handler removes the selected
    ''' item, index 1.
    ''' </summary>
    <Fact>
    Sub RemoveFolderTakesTheSelectedFolder()
        Using Form = NewForm("/a", "/b", "/c")
            Form.lst_Folders.SelectedIndex = 1
            Raise(Form.lnk_Remove, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Equal({"/a", "/c"}, Form.lst_Folders.Items.Cast(Of String))
        End Using
    End Sub

    ''' <summary>
    ''' At 80 for title and artist: the a pair scores about 91.7 on title and 100 on artist, since
    ''' case and outer spaces are dropped; the b pair scores exactly 80 on title; the d pair scores
    ''' 70 (3 edits over 10); c matches nothing. At 81 the b pair falls out.
    ''' </summary>
    <Fact>
    Sub SearchGroupsByTitleAndArtistFromTheThresholdUp()
        Dim Folder = NewFolder()
        MakeMp3(Folder, "a1", "Hello World", "Band")
        MakeMp3(Folder, "a2", "hello worlds", " band ")
        MakeMp3(Folder, "b1", "Sunny Days", "Singer")
        MakeMp3(Folder, "b2", "Sunny Dazz", "Singer")
        MakeMp3(Folder, "c", "Something Else", "Other")
        MakeMp3(Folder, "d1", "Abcdefghij", "Zed")
        MakeMp3(Folder, "d2", "Abcdefgxyz", "Zed")
        Using Form = NewForm(Folder)
            Form.chk_Title.Checked = True
            Form.chk_Artist.Checked = True
            Form.txt_Title.Value = 80
            Form.txt_Artist.Value = 80
            Assert.Equal({"1 a1.mp3", "1 a2.mp3", "2 b1.mp3", "2 b2.mp3"}, Search(Form))
            Assert.Equal("7 files read, 2 groups found", Form.lblStatus.Text)
            Dim Row = Form.ResultList.Rows(0)
            Assert.Equal({Path.Combine(Folder, "a1.mp3"), "Hello World", "Band", ""}, {Row.Cells("File").Value, Row.Cells("Title").Value, Row.Cells("Artist").Value, Row.Cells("Album").Value})

            Dim Mark = Row.Cells("Mark")
            Raise(Form.ResultList, "OnCellClick", New DataGridViewCellEventArgs(Mark.ColumnIndex, 0))
            Assert.True(Mark.Value)
            Raise(Form.ResultList, "OnCellClick", New DataGridViewCellEventArgs(Mark.ColumnIndex, 0))
            Assert.False(Mark.Value)

            Form.txt_Title.Value = 81
            Assert.Equal({"1 a1.mp3", "1 a2.mp3"}, Search(Form))
        End Using
    End Sub

    ''' <summary>
    ''' Sorted ordinally, Track 2 opens the group and scores about 71.4 with both Track and Tracks
    ''' (2 edits over 7), above the default 50; Tracks.mp3 is no readable MP3, yet its name matches.
    ''' On title alone every title is empty and scores 0.
    ''' </summary>
    <Fact>
    Sub FileNameMatchesAloneAndEmptyTagsMatchNothing()
        Dim Folder = NewFolder()
        MakeMp3(Folder, "Track")
        MakeMp3(Folder, "Track 2")
        File.WriteAllBytes(Path.Combine(Folder, "Tracks.mp3"), New Byte(99) {})
        MakeMp3(Folder, "Zzz")
        Using Form = NewForm(Folder)
            Form.chk_FileName.Checked = True
            Assert.Equal({"1 Track 2.mp3", "1 Track.mp3", "1 Tracks.mp3"}, Search(Form))
            Form.chk_FileName.Checked = False
            Form.chk_Title.Checked = True
            Assert.Empty(Search(Form))
            Assert.Equal("4 files read, 0 groups found", Form.lblStatus.Text)
        End Using
    End Sub

    ''' <summary>
    ''' With only the parent listed and subfolders off, one file is read. With subfolders on, the
    ''' parent's search already reaches sub, so the listed subfolder adds nothing new: two distinct
    ''' files, one group.
    ''' </summary>
    <Fact>
    Sub SubFoldersAreSearchedOnlyWhenTickedAndEachFileOnce()
        Dim Folder = NewFolder()
        Dim SubFolder = Path.Combine(Folder, "sub")
        Directory.CreateDirectory(SubFolder)
        MakeMp3(Folder, "Song", "Song")
        MakeMp3(SubFolder, "Song", "Song")
        Using Form = NewForm(Folder, SubFolder)
            Form.lst_Folders.Items.Remove(SubFolder)
            Form.chk_Title.Checked = True
            Assert.Empty(Search(Form))
            Assert.Equal("1 files read, 0 groups found", Form.lblStatus.Text)
            Form.chk_SubFolders.Checked = True
            Form.lst_Folders.Items.Add(SubFolder)
            Assert.Equal({"1 Song.mp3", "1 Song.mp3"}, Search(Form))
            Assert.Equal("2 files read, 1 groups found", Form.lblStatus.Text)
        End Using
    End Sub

    ''' <summary>
    ''' The folder check comes first, so with no folder the criterion message is not shown; in both
    ''' cases no worker starts.
    ''' </summary>
    <Fact>
    Sub SearchNeedsAFolderAndACriterion()
        Using Form = NewForm()
            Form.chk_Title.Checked = True
            Form.t_Search.PerformClick()
            Assert.False(Form.BackgroundWorker1.IsBusy)
            Assert.Equal("No folder to search: add one.", Form.lblProgress.Text)
            Form.lst_Folders.Items.Add(NewFolder())
            Form.chk_Title.Checked = False
            Form.mnu_Search.PerformClick()
            Assert.False(Form.BackgroundWorker1.IsBusy)
            Assert.Equal("No criterion ticked: tick one.", Form.lblProgress.Text)
        End Using
    End Sub

    ''' <summary>
    ''' Cancel comes right after the start; the completed handler reports it from the Cancelled
    ''' flag, adds no rows and swaps the search and cancel items back.
    ''' </summary>
    <Fact>
    Sub CancelStopsTheSearch()
        Dim Folder = NewFolder()
        MakeMp3(Folder, "a1", "One")
        MakeMp3(Folder, "a2", "One")
        Using Form = NewForm(Folder)
            Form.chk_Title.Checked = True
            Form.t_Search.PerformClick()
            Assert.False(Form.t_Search.Enabled OrElse Form.mnu_Search.Enabled)
            Assert.True(Form.t_Cancel.Enabled AndAlso Form.mnuCancel.Enabled)
            Form.t_Cancel.PerformClick()
            WaitFor(Form.BackgroundWorker1)
            Assert.Equal("Search cancelled.", Form.lblProgress.Text)
            Assert.Equal(0, Form.ResultList.Rows.Count)
            Assert.True(Form.t_Search.Enabled AndAlso Form.mnu_Search.Enabled)
            Assert.False(Form.t_Cancel.Enabled OrElse Form.mnuCancel.Enabled)
        End Using
    End Sub

End Class
