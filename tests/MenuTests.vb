Imports ComponentFactory.Krypton.Toolkit

Public Class MenuTests

    ''' <summary>
    ''' The form starts with Silver2007 ticked; clicking SparkleBlue sets the manager's mode and
    ''' moves the tick, so only one item is ticked.
    ''' </summary>
    <Fact>
    Sub SkinSetsItsPaletteAndIsTheOnlyOneTicked()
        Using Form = NewForm()
            Dim Ticked = Function() Form.SkinSToolStripMenuItem.DropDownItems.OfType(Of ToolStripMenuItem).Where(Function(Item) Item.Checked).ToArray()
            Assert.Equal({Form.mnu_Silver2007}, Ticked())
            Form.mnu_SparkleBlue.PerformClick()
            Assert.Equal(PaletteModeManager.SparkleBlue, Form.KryptonManager1.GlobalPaletteMode)
            Assert.Equal({Form.mnu_SparkleBlue}, Ticked())
        End Using
    End Sub

    ''' <summary>
    ''' Close on a shown, non-modal form also disposes it.
    ''' </summary>
    <Fact>
    Sub ExitClosesTheWindow()
        Dim Form = NewForm()
        Form.mnu_Exit.PerformClick()
        Assert.True(Form.IsDisposed)
    End Sub

    ''' <summary>
    ''' Hiding zeroes the layout's first row, so the grid moves up; showing again restores its
    ''' former Top exactly.
    ''' </summary>
    <Fact>
    Sub SettingsHideAndShowTheSearchSettings()
        Using Form = NewForm()
            Dim Top = Form.ResultList.Top
            Form.mnu_Settings.PerformClick()
            Assert.False(Form.mnu_Settings.Checked OrElse Form.Grp1.Visible OrElse Form.Grp2.Visible)
            Assert.True(Form.ResultList.Top < Top)
            Form.mnu_Settings.PerformClick()
            Assert.True(Form.mnu_Settings.Checked AndAlso Form.Grp1.Visible AndAlso Form.Grp2.Visible)
            Assert.Equal(Top, Form.ResultList.Top)
        End Using
    End Sub

    ''' <summary>
    ''' Each help item opens, through explorer.exe, the address configured under its own key.
    ''' </summary>
    <Fact>
    Sub HelpPagesOpenTheirAddressesThroughTheShell()
        Using Form = NewForm()
            AssertExplorerLog({"explorer.exe https://example.com/register"}, AddressOf Form.mnu_Register.PerformClick)
            AssertExplorerLog({"explorer.exe https://example.com/support"}, AddressOf Form.mnu_Support.PerformClick)
            AssertExplorerLog({"explorer.exe https://example.com/ticket"}, AddressOf Form.mnu_CreateTicket.PerformClick)
        End Using
    End Sub

End Class
