''' <summary>
''' Opens a fresh form and checks its menus and toolbar drop-downs, the default limit of 50 for each
''' criterion, the grid's columns with its own unnamed column ahead of those added on load, and the
''' status strip.
''' </summary>
Public Class StartTests

    <Fact>
    Sub WindowOpensWithAllItsControls()
        Using Form = NewForm()
            Assert.True(Form.Visible)
            Assert.Equal(3, Form.MenuStrip1.Items.Count)
            Assert.Equal(8, Form.ToolStrip1.Items.Count)
            Assert.Same(Form.ctx_Marking, Form.t_EasyMark.DropDown)
            Assert.Same(Form.ctx_Delete, Form.t_Delete.DropDown)
            Assert.True(Form.lst_Folders.Visible AndAlso Form.chk_SubFolders.Visible AndAlso Form.chk_Album.Visible)
            Assert.Equal({50D, 50D, 50D, 50D}, {Form.txt_FileName.Value, Form.txt_Title.Value, Form.txt_Artist.Value, Form.txt_Album.Value})
            Assert.Equal({"", "Mark", "Group", "File", "Title", "Artist", "Album"}, Form.ResultList.Columns.Cast(Of DataGridViewColumn).Select(Function(Column) Column.Name))
            Assert.True(Form.StatusStrip1.Visible)
        End Using
    End Sub

End Class
