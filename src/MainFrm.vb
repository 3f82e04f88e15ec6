''' <summary>
''' Finds groups of similar MP3 files in the listed folders and lets the user mark them and copy,
''' move, recycle or delete the marked ones. A search hands the folders, the subfolder flag and four
''' similarity limits to BackgroundWorker1, whose DoWork reads each file's name and tags with
''' ReadValues and groups them with Matches and Similarity; its completed handler lists each group
''' as numbered rows. File actions take the marked paths through RunFileAction to BackgroundWorker2,
''' and its completed handler drops the rows of files that left their place. Both workers write
''' CurrentFile for Timer1, and both completed handlers read Cancelled, which the cancel items set
''' and SetBusy(True) clears.
''' </summary>
Public Class MainFrm

    'The file that a worker has in hand, shown by Timer1
    Private CurrentFile As String = ""
    ''' <summary>
    ''' Set by the cancel items and cleared only when SetBusy starts a job, so each completed
    ''' handler can tell whether its own job was cancelled.
    ''' </summary>
    Private Cancelled As Boolean

    ''' <summary>
    ''' Position i here and position i in Palettes are one skin: Skin_Click and ShowSkin pair the
    ''' two lists only by index, so they must keep the same order and length.
    ''' </summary>
    Private Function SkinItems() As ToolStripMenuItem()
        Return {mnu_System, mnu_Blue2010, mnu_Black2010, mnu_Silver2010, mnu_Blue2007, mnu_Black2007, mnu_Silver2007, mnu_SparkleBlue, mnu_SparkleOrange, mnu_SparklePurple}
    End Function

    Private ReadOnly Palettes As PaletteModeManager() = {PaletteModeManager.ProfessionalSystem, PaletteModeManager.Office2010Blue, PaletteModeManager.Office2010Black, PaletteModeManager.Office2010Silver, PaletteModeManager.Office2007Blue, PaletteModeManager.Office2007Black, PaletteModeManager.Office2007Silver, PaletteModeManager.SparkleBlue, PaletteModeManager.SparkleOrange, PaletteModeManager.SparklePurple}

    Private Sub MainFrm_Load(sender As Object, e As EventArgs) Handles Me.Load
        ResultList.Columns.Add(New DataGridViewCheckBoxColumn With {.Name = "Mark", .HeaderText = "Mark", .Width = 40})
        For Each Column In {"Group", "File", "Title", "Artist", "Album"}
            ResultList.Columns.Add(Column, Column)
        Next
        ' CancelAsync throws InvalidOperationException unless the worker supports cancellation,
        ' and mnuCancel_Click calls it on either worker.
        BackgroundWorker1.WorkerSupportsCancellation = True
        BackgroundWorker2.WorkerSupportsCancellation = True
        mnu_Settings.Checked = True
        ShowSkin()
    End Sub

#Region "Folders"

    Private Sub lnk_AddPath_LinkClicked(sender As Object, e As EventArgs) Handles lnk_AddPath.LinkClicked
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK AndAlso Not lst_Folders.Items.Contains(FolderBrowserDialog1.SelectedPath) Then
            lst_Folders.Items.Add(FolderBrowserDialog1.SelectedPath)
        End If
    End Sub

    Private Sub lnk_Remove_LinkClicked(sender As Object, e As EventArgs) Handles lnk_Remove.LinkClicked
        lst_Folders.Items.Remove(lst_Folders.SelectedItem)
    End Sub

#End Region

#Region "Search"

    Private Sub mnu_Search_Click(sender As Object, e As EventArgs) Handles mnu_Search.Click, t_Search.Click
        'An unticked criterion's limit is 0; a ticked one's is at least 50
        Dim Limits = {If(chk_FileName.Checked, txt_FileName.Value, 0D), If(chk_Title.Checked, txt_Title.Value, 0D), If(chk_Artist.Checked, txt_Artist.Value, 0D), If(chk_Album.Checked, txt_Album.Value, 0D)}
        If lst_Folders.Items.Count = 0 Then
            lblProgress.Text = "No folder to search: add one."
        ElseIf Limits.All(Function(Limit) Limit = 0) Then
            lblProgress.Text = "No criterion ticked: tick one."
        Else
            ResultList.Rows.Clear()
            lblStatus.Text = ""
            SetBusy(True)
            ' DoWork reads this array by position: 0 the folders, copied out of the ListBox so the
            ' worker thread never touches the control, 1 the subfolder flag, 2 the limits.
            BackgroundWorker1.RunWorkerAsync(New Object() {lst_Folders.Items.Cast(Of String).ToArray(), chk_SubFolders.Checked, Limits})
        End If
    End Sub

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim Args = CType(e.Argument, Object())
        Dim Limits = CType(Args(2), Decimal())
        Dim Files As New List(Of String())
        Dim Seen As New HashSet(Of String)
        For Each Folder As String In CType(Args(0), String())
            Dim Found = My.Computer.FileSystem.GetFiles(Folder, If(CBool(Args(1)), FileIO.SearchOption.SearchAllSubDirectories, FileIO.SearchOption.SearchTopLevelOnly), "*.mp3").ToArray()
            ' Ordinal sorting keeps the read order, and so the group numbers and row order, the
            ' same from run to run: Track 2.mp3 comes before Track.mp3, which comes before
            ' Tracks.mp3.
            Array.Sort(Found, StringComparer.Ordinal)
            For Each File In Found
                ' Returns with no result; the completed handler checks Cancelled before it reads
                ' one.
                If BackgroundWorker1.CancellationPending Then Return
                ' Seen holds full paths, so a file reached twice, as through a listed subfolder
                ' while its listed parent is searched with subfolders, is read and counted once.
                If Seen.Add(Path.GetFullPath(File)) Then Files.Add(ReadValues(File))
            Next
        Next

        'The first file not yet in a group opens one; each later file that matches it joins it
        Dim Groups As New List(Of List(Of String()))
        Dim Grouped(Files.Count - 1) As Boolean
        For i = 0 To Files.Count - 1
            If Grouped(i) Then Continue For
            Dim Group As New List(Of String()) From {Files(i)}
            For j = i + 1 To Files.Count - 1
                If BackgroundWorker1.CancellationPending Then Return
                ' Each candidate is compared with the group's first file only, not with files
                ' already added, so two members of one group need not match each other; a grouped
                ' file is never offered to a later group.
                If Not Grouped(j) AndAlso Matches(Files(i), Files(j), Limits) Then
                    Group.Add(Files(j))
                    Grouped(j) = True
                End If
            Next
            ' A file that matched nothing is dropped, so every listed group has at least two
            ' files.
            If Group.Count > 1 Then Groups.Add(Group)
        Next
        e.Result = New Object() {Files.Count, Groups}
    End Sub

    'Path, file name, title, artist, album
    Private Function ReadValues(File As String) As String()
        CurrentFile = File
        Dim Values = {File, Path.GetFileNameWithoutExtension(File), "", "", ""}
        Try
            ' Any exception while reading the tags, as for a file that is not a valid MP3, is
            ' swallowed and leaves title, artist and album empty; the file still counts and can
            ' still match on its name.
            Using Mp3 = TagLib.File.Create(File)
                Values(2) = Mp3.Tag.Title & ""
                Values(3) = Mp3.Tag.FirstPerformer & ""
                Values(4) = Mp3.Tag.Album & ""
            End Using
        Catch ex As Exception
        End Try
        Return Values
    End Function

    ''' <summary>
    ''' Limits(i) goes with value i + 1: 0 file name, 1 title, 2 artist, 3 album. An unticked
    ''' criterion (limit 0) is skipped; a ticked one fails the pair when the score is below its
    ''' limit, and an empty value scores 0, so it fails every ticked criterion.
    ''' </summary>
    Private Shared Function Matches(A As String(), B As String(), Limits As Decimal()) As Boolean
        For i = 0 To 3
            If Limits(i) > 0 AndAlso Similarity(A(i + 1), B(i + 1)) < Limits(i) Then Return False
        Next
        Return True
    End Function

    'Percent of the longer value left unchanged by the Levenshtein edit distance
    Private Shared Function Similarity(A As String, B As String) As Double
        A = A.Trim().ToLower()
        B = B.Trim().ToLower()
        ' An empty value scores 0, which also keeps Longer from being 0 in the division below.
        If A = "" OrElse B = "" Then Return 0
        Dim D(A.Length, B.Length) As Integer
        For i = 0 To A.Length
            D(i, 0) = i
        Next
        For j = 0 To B.Length
            D(0, j) = j
        Next
        For i = 1 To A.Length
            For j = 1 To B.Length
                D(i, j) = Math.Min(Math.Min(D(i - 1, j), D(i, j - 1)) + 1, D(i - 1, j - 1) + If(A(i - 1) = B(j - 1), 0, 1))
            Next
        Next
        Dim Longer = Math.Max(A.Length, B.Length)
        ' Floating division. For example, "sunny days" and "sunny dazz" are 2 edits apart over
        ' length 10, so 100 * 8 / 10 = 80, which meets a limit of 80 but not 81; "hello world" and
        ' "hello worlds" give 100 * 11 / 12, about 91.7.
        Return 100 * (Longer - D(A.Length, B.Length)) / Longer
    End Function

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        SetBusy(False)
        ' Checked instead of e.Cancelled, because DoWork never sets e.Cancel; once cancel is
        ' clicked, the search is reported as cancelled even if the worker had already finished.
        If Cancelled Then
            lblProgress.Text = "Search cancelled."
            Return
        End If
        Dim Result = CType(e.Result, Object())
        Dim Groups = CType(Result(1), List(Of List(Of String())))
        For g = 0 To Groups.Count - 1
            For Each Values In Groups(g)
                ' The grid's own first column gets Nothing and Mark starts unticked; groups are
                ' numbered from 1, and the file name value (index 1) is not shown.
                ResultList.Rows.Add(Nothing, False, g + 1, Values(0), Values(2), Values(3), Values(4))
            Next
        Next
        lblProgress.Text = ""
        lblStatus.Text = String.Format("{0} files read, {1} groups found", Result(0), Groups.Count)
    End Sub

    Private Sub mnuCancel_Click(sender As Object, e As EventArgs) Handles mnuCancel.Click, t_Cancel.Click
        ' CancelAsync only raises CancellationPending, which the workers check between files, so
        ' the file in hand is finished first.
        If BackgroundWorker1.IsBusy Then BackgroundWorker1.CancelAsync()
        If BackgroundWorker2.IsBusy Then BackgroundWorker2.CancelAsync()
        Cancelled = True
        lblProgress.Text = "Cancelling..."
    End Sub

    Private Sub SetBusy(Busy As Boolean)
        mnu_Search.Enabled = Not Busy
        t_Search.Enabled = Not Busy
        mnuCancel.Enabled = Busy
        t_Cancel.Enabled = Busy
        Timer1.Enabled = Busy
        ' Only a new job clears Cancelled; SetBusy(False) keeps it so the completed handler can
        ' still read it.
        If Busy Then Cancelled = False
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        lblProgress.Text = CurrentFile
    End Sub

#End Region

#Region "Results"

    Private Sub ResultList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles ResultList.CellClick
        If e.RowIndex < 0 Then Return
        Dim Row = ResultList.Rows(e.RowIndex)
        If e.ColumnIndex = cPlay.Index Then
            OpenFile(Row, "")
        ElseIf ResultList.Columns(e.ColumnIndex).Name = "Mark" Then
            ' CBool of a cell never set is False, so such a cell becomes ticked on its first
            ' click.
            Row.Cells("Mark").Value = Not CBool(Row.Cells("Mark").Value)
        End If
    End Sub

    Private Sub m_Play_Click(sender As Object, e As EventArgs) Handles m_Play.Click, m_Open.Click
        OpenFile(ResultList.CurrentRow, "")
    End Sub

    Private Sub m_OpenFolder_Click(sender As Object, e As EventArgs) Handles m_OpenFolder.Click
        OpenFile(ResultList.CurrentRow, "/select,")
    End Sub

    Private Sub OpenFile(Row As DataGridViewRow, Switch As String)
        ' The path is quoted so that spaces survive; explorer.exe opens the file with its
        ' associated program, or with the "/select," switch shows it selected in its folder.
        If Row IsNot Nothing Then Process.Start("explorer.exe", Switch & """" & CStr(Row.Cells("File").Value) & """")
    End Sub

    Private Sub EasyMark_Click(sender As Object, e As EventArgs) Handles mnu_None.Click, mnu_Invert.Click, mnu_MarkAll.Click, mnu_MarkSel.Click, mnu_UnmarkSel.Click
        ' Mark all and none set every row, invert flips every row, and mark or unmark selected
        ' change only selected rows. For example, with rows 1 and 2 of four selected, mark all,
        ' then unmark selected, then invert give 1111, 1001, 0110.
        For Each Row As DataGridViewRow In ResultList.Rows
            Dim Mark = Row.Cells("Mark")
            If sender Is mnu_None OrElse sender Is mnu_MarkAll Then
                Mark.Value = sender Is mnu_MarkAll
            ElseIf sender Is mnu_Invert Then
                Mark.Value = Not CBool(Mark.Value)
            ElseIf Row.Selected Then
                Mark.Value = sender Is mnu_MarkSel
            End If
        Next
    End Sub

#End Region

#Region "File actions"

    Private Sub t_CopyTo_ButtonClick(sender As Object, e As EventArgs) Handles t_CopyTo.ButtonClick, mnu_cBrowse.Click, m_Copy.Click
        Browse(mnu_cLastPath, "Copy")
    End Sub

    Private Sub t_MoveTo_ButtonClick(sender As Object, e As EventArgs) Handles t_MoveTo.ButtonClick, mnu_mBrowse.Click, m_Move.Click
        Browse(mnu_mLastPath, "Move")
    End Sub

    'The last path item holds the last folder as its text
    Private Sub mnu_LastPath_Click(sender As Object, e As EventArgs) Handles mnu_cLastPath.Click, mnu_mLastPath.Click
        Dim Item = CType(sender, ToolStripMenuItem)
        Dim Action = If(Item Is mnu_cLastPath, "Copy", "Move")
        If Item.Text = "" Then Browse(Item, Action) Else RunFileAction(Action, Item.Text)
    End Sub

    Private Sub Browse(LastPath As ToolStripMenuItem, Action As String)
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Return
        ' Storing the folder as the item's text lets a later click on that item reuse it;
        ' cancelling the dialog keeps the old text and runs nothing.
        LastPath.Text = FolderBrowserDialog1.SelectedPath
        RunFileAction(Action, LastPath.Text)
    End Sub

    Private Sub mnu_Recycle_Click(sender As Object, e As EventArgs) Handles mnu_Recycle.Click, m_Delete.Click
        RunFileAction("Recycle", "")
    End Sub

    Private Sub mnu_Deletefiles_Click(sender As Object, e As EventArgs) Handles mnu_Deletefiles.Click
        RunFileAction("Delete", "")
    End Sub

    Private Sub RunFileAction(Action As String, Folder As String)
        ' A Mark cell never set counts as unmarked; the query runs only at ToArray below, on the
        ' UI thread, before the worker starts.
        Dim Marked = From Row As DataGridViewRow In ResultList.Rows Where CBool(Row.Cells("Mark").Value) Select CStr(Row.Cells("File").Value)
        SetBusy(True)
        BackgroundWorker2.RunWorkerAsync(New Object() {Action, Folder, Marked.ToArray()})
    End Sub

    Private Sub BackgroundWorker2_DoWork(sender As Object, e As DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Dim Args = CType(e.Argument, Object())
        Dim Action = CStr(Args(0))
        Dim Done As New List(Of String)
        Dim Failed = 0
        For Each File As String In CType(Args(2), String())
            If BackgroundWorker2.CancellationPending Then Exit For
            CurrentFile = File
            Dim Target = Path.Combine(CStr(Args(1)), Path.GetFileName(File))
            Try
                Select Case Action
                    ' CopyFile and MoveFile without an overwrite flag throw when the target
                    ' exists, so a name clash counts as a failure and leaves both files as they
                    ' were.
                    Case "Copy" : My.Computer.FileSystem.CopyFile(File, Target)
                    Case "Move" : My.Computer.FileSystem.MoveFile(File, Target)
                    'FileIO.FileSystem, which My.Computer.FileSystem hands on to: Mono's My.Computer.FileSystem.DeleteFile with a RecycleOption takes the file for a folder
                    Case "Recycle" : FileIO.FileSystem.DeleteFile(File, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin)
                    Case Else : FileIO.FileSystem.DeleteFile(File, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
                End Select
                Done.Add(File)
            Catch ex As Exception
                Failed += 1
            End Try
        Next
        e.Result = New Object() {Action, Done, Failed}
    End Sub

    Private Sub BackgroundWorker2_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BackgroundWorker2.RunWorkerCompleted
        SetBusy(False)
        Dim Result = CType(e.Result, Object())
        Dim Done = CType(Result(1), List(Of String))
        ' A copied file stays where it was, so its row stays; walking backwards keeps RemoveAt
        ' from shifting rows not yet visited, and remaining rows keep their group numbers.
        If CStr(Result(0)) <> "Copy" Then
            For i = ResultList.Rows.Count - 1 To 0 Step -1
                If Done.Contains(CStr(ResultList.Rows(i).Cells("File").Value)) Then ResultList.Rows.RemoveAt(i)
            Next
        End If
        lblProgress.Text = If(Cancelled, "Cancelled.", "")
        lblStatus.Text = String.Format("{0} files done, {1} failed", Done.Count, Result(2))
    End Sub

#End Region

#Region "Menus"

    Private Sub Skin_Click(sender As Object, e As EventArgs) Handles mnu_System.Click, mnu_Blue2010.Click, mnu_Black2010.Click, mnu_Silver2010.Click, mnu_Blue2007.Click, mnu_Black2007.Click, mnu_Silver2007.Click, mnu_SparkleBlue.Click, mnu_SparkleOrange.Click, mnu_SparklePurple.Click
        KryptonManager1.GlobalPaletteMode = Palettes(Array.IndexOf(SkinItems(), sender))
        ShowSkin()
    End Sub

    Private Sub ShowSkin()
        Dim Items = SkinItems()
        For i = 0 To Items.Length - 1
            ' Ticks exactly the item whose palette is the current mode and clears the rest.
            Items(i).Checked = Palettes(i) = KryptonManager1.GlobalPaletteMode
        Next
    End Sub

    Private Sub mnu_Exit_Click(sender As Object, e As EventArgs) Handles mnu_Exit.Click
        Close()
    End Sub

    Private Sub mnu_Settings_Click(sender As Object, e As EventArgs) Handles mnu_Settings.Click
        ' The tick is flipped by hand here, and the settings groups and the layout's first row
        ' follow it: 163 when shown, 0 when hidden, which lifts the grid.
        mnu_Settings.Checked = Not mnu_Settings.Checked
        Grp1.Visible = mnu_Settings.Checked
        Grp2.Visible = mnu_Settings.Checked
        TableLayoutPanel1.RowStyles(0).Height = If(mnu_Settings.Checked, 163, 0)
    End Sub

    Private Sub Help_Click(sender As Object, e As EventArgs) Handles mnu_Register.Click, mnu_Support.Click, mnu_CreateTicket.Click
        ' Any sender other than the register and support items falls to the ticket key; the
        ' configured address is opened through explorer.exe.
        Dim Key = If(sender Is mnu_Register, "RegisterUrl", If(sender Is mnu_Support, "SupportUrl", "TicketUrl"))
        Process.Start("explorer.exe", Configuration.ConfigurationManager.AppSettings(Key))
    End Sub

    Private Sub mnu_About_Click(sender As Object, e As EventArgs) Handles mnu_About.Click
        MessageBox.Show(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString())
    End Sub

#End Region

End Class
