<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainFrm
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainFrm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnu_File = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Search = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCancel = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepFile1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SkinSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_System = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepFile2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Blue2010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Black2010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Silver2010 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Blue2007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Black2007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Silver2007 = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepSkin2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_SparkleBlue = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_SparkleOrange = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_SparklePurple = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Settings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_Register = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepHelp1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Support = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_CreateTicket = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblProgress = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.t_Search = New System.Windows.Forms.ToolStripButton()
        Me.t_Cancel = New System.Windows.Forms.ToolStripButton()
        Me.t_sep = New System.Windows.Forms.ToolStripSeparator()
        Me.t_EasyMark = New System.Windows.Forms.ToolStripDropDownButton()
        Me.t_sep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.t_CopyTo = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnu_cLastPath = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepCopy = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_cBrowse = New System.Windows.Forms.ToolStripMenuItem()
        Me.t_MoveTo = New System.Windows.Forms.ToolStripSplitButton()
        Me.mnu_mLastPath = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_mBrowse = New System.Windows.Forms.ToolStripMenuItem()
        Me.t_Delete = New System.Windows.Forms.ToolStripDropDownButton()
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ResultList = New ComponentFactory.Krypton.Toolkit.KryptonDataGridView()
        Me.cPlay = New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewButtonColumn()
        Me.ctx = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.m_Play = New System.Windows.Forms.ToolStripMenuItem()
        Me.Sep11 = New System.Windows.Forms.ToolStripSeparator()
        Me.m_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_Move = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_Delete = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepResults = New System.Windows.Forms.ToolStripSeparator()
        Me.m_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.m_OpenFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.Grp1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lst_Folders = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.lnk_AddPath = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.chk_SubFolders = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lnk_Remove = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Grp2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txt_FileName = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.txt_Title = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.txt_Artist = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.chk_FileName = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chk_Title = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chk_Album = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chk_Artist = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txt_Album = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.ctx_Marking = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_None = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepMark1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Invert = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_MarkAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.sep4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_MarkSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnu_UnmarkSel = New System.Windows.Forms.ToolStripMenuItem()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ctx_Delete = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnu_Recycle = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepDelete = New System.Windows.Forms.ToolStripSeparator()
        Me.mnu_Deletefiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ResultList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctx.SuspendLayout()
        CType(Me.Grp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grp1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grp1.Panel.SuspendLayout()
        Me.Grp1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.Grp2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Grp2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Grp2.Panel.SuspendLayout()
        Me.Grp2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.ctx_Marking.SuspendLayout()
        Me.ctx_Delete.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_File, Me.mnu_Settings, Me.mnu_Help})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = ""
        Me.MenuStrip1.Size = New System.Drawing.Size(584, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = ""
        '
        'mnu_File
        '
        Me.mnu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Search, Me.mnuCancel, Me.sepFile1, Me.SkinSToolStripMenuItem, Me.sepFile2, Me.mnu_Exit})
        Me.mnu_File.Name = ""
        Me.mnu_File.Size = New System.Drawing.Size(37, 20)
        Me.mnu_File.Text = ""
        '
        'mnu_Search
        '
        Me.mnu_Search.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnu_Search.Name = ""
        Me.mnu_Search.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnu_Search.Size = New System.Drawing.Size(155, 22)
        Me.mnu_Search.Text = ""
        '
        'mnuCancel
        '
        Me.mnuCancel.Enabled = False
        Me.mnuCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.mnuCancel.Name = ""
        Me.mnuCancel.Size = New System.Drawing.Size(155, 22)
        Me.mnuCancel.Text = ""
        '
        'sepFile1
        '
        Me.sepFile1.Name = ""
        Me.sepFile1.Size = New System.Drawing.Size(152, 6)
        '
        'SkinSToolStripMenuItem
        '
        Me.SkinSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_System, Me.ToolStripMenuItem6, Me.mnu_Blue2010, Me.mnu_Black2010, Me.mnu_Silver2010, Me.ToolStripMenuItem7, Me.mnu_Blue2007, Me.mnu_Black2007, Me.mnu_Silver2007, Me.sepSkin2, Me.mnu_SparkleBlue, Me.mnu_SparkleOrange, Me.mnu_SparklePurple})
        Me.SkinSToolStripMenuItem.Name = ""
        Me.SkinSToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.SkinSToolStripMenuItem.Text = ""
        '
        'mnu_System
        '
        Me.mnu_System.Name = ""
        Me.mnu_System.Size = New System.Drawing.Size(172, 22)
        Me.mnu_System.Text = ""
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = ""
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(169, 6)
        '
        'mnu_Blue2010
        '
        Me.mnu_Blue2010.Name = ""
        Me.mnu_Blue2010.Size = New System.Drawing.Size(172, 22)
        Me.mnu_Blue2010.Text = ""
        '
        'mnu_Black2010
        '
        Me.mnu_Black2010.Name = ""
        Me.mnu_Black2010.Size = New System.Drawing.Size(172, 22)
        Me.mnu_Black2010.Text = ""
        '
        'mnu_Silver2010
        '
        Me.mnu_Silver2010.Name = ""
        Me.mnu_Silver2010.Size = New System.Drawing.Size(172, 22)
        Me.mnu_Silver2010.Text = ""
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = ""
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(169, 6)
        '
        'mnu_Blue2007
        '
        Me.mnu_Blue2007.Name = ""
        Me.mnu_Blue2007.Size = New System.Drawing.Size(172, 22)
        Me.mnu_Blue2007.Text = ""
        '
        'mnu_Black2007
        '
        Me.mnu_Black2007.Name = ""
        Me.mnu_Black2007.Size = New System.Drawing.Size(172, 22)
        Me.mnu_Black2007.Text = ""
        '
        'mnu_Silver2007
        '
        Me.mnu_Silver2007.Name = ""
        Me.mnu_Silver2007.Size = New System.Drawing.Size(172, 22)
        Me.mnu_Silver2007.Text = ""
        '
        'sepSkin2
        '
        Me.sepSkin2.Name = ""
        Me.sepSkin2.Size = New System.Drawing.Size(169, 6)
        '
        'mnu_SparkleBlue
        '
        Me.mnu_SparkleBlue.Name = ""
        Me.mnu_SparkleBlue.Size = New System.Drawing.Size(172, 22)
        Me.mnu_SparkleBlue.Text = ""
        '
        'mnu_SparkleOrange
        '
        Me.mnu_SparkleOrange.Name = ""
        Me.mnu_SparkleOrange.Size = New System.Drawing.Size(172, 22)
        Me.mnu_SparkleOrange.Text = ""
        '
        'mnu_SparklePurple
        '
        Me.mnu_SparklePurple.Name = ""
        Me.mnu_SparklePurple.Size = New System.Drawing.Size(172, 22)
        Me.mnu_SparklePurple.Text = ""
        '
        'sepFile2
        '
        Me.sepFile2.Name = ""
        Me.sepFile2.Size = New System.Drawing.Size(152, 6)
        '
        'mnu_Exit
        '
        Me.mnu_Exit.Name = ""
        Me.mnu_Exit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnu_Exit.Size = New System.Drawing.Size(155, 22)
        Me.mnu_Exit.Text = ""
        '
        'mnu_Settings
        '
        Me.mnu_Settings.Name = ""
        Me.mnu_Settings.Size = New System.Drawing.Size(54, 20)
        Me.mnu_Settings.Text = ""
        '
        'mnu_Help
        '
        Me.mnu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Register, Me.sepHelp1, Me.mnu_Support, Me.mnu_CreateTicket, Me.ToolStripMenuItem5, Me.mnu_About})
        Me.mnu_Help.Name = ""
        Me.mnu_Help.Size = New System.Drawing.Size(44, 20)
        Me.mnu_Help.Text = ""
        '
        'mnu_Register
        '
        Me.mnu_Register.Name = ""
        Me.mnu_Register.Size = New System.Drawing.Size(223, 22)
        Me.mnu_Register.Text = ""
        '
        'sepHelp1
        '
        Me.sepHelp1.Name = ""
        Me.sepHelp1.Size = New System.Drawing.Size(220, 6)
        '
        'mnu_Support
        '
        Me.mnu_Support.Name = ""
        Me.mnu_Support.Size = New System.Drawing.Size(223, 22)
        Me.mnu_Support.Text = ""
        '
        'mnu_CreateTicket
        '
        Me.mnu_CreateTicket.Name = ""
        Me.mnu_CreateTicket.Size = New System.Drawing.Size(223, 22)
        Me.mnu_CreateTicket.Text = ""
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = ""
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(220, 6)
        '
        'mnu_About
        '
        Me.mnu_About.Name = ""
        Me.mnu_About.Size = New System.Drawing.Size(223, 22)
        Me.mnu_About.Text = ""
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("", 9.0!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblProgress, Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 340)
        Me.StatusStrip1.Name = ""
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.StatusStrip1.Size = New System.Drawing.Size(584, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = ""
        '
        'lblProgress
        '
        Me.lblProgress.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.Name = ""
        Me.lblProgress.Size = New System.Drawing.Size(531, 17)
        Me.lblProgress.Spring = True
        Me.lblProgress.Text = ""
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Name = ""
        Me.lblStatus.Size = New System.Drawing.Size(38, 17)
        Me.lblStatus.Text = ""
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("", 9.0!)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.t_Search, Me.t_Cancel, Me.t_sep, Me.t_EasyMark, Me.t_sep2, Me.t_CopyTo, Me.t_MoveTo, Me.t_Delete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = ""
        Me.ToolStrip1.ShowItemToolTips = False
        Me.ToolStrip1.Size = New System.Drawing.Size(584, 31)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = ""
        '
        't_Search
        '
        Me.t_Search.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.t_Search.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.t_Search.Name = ""
        Me.t_Search.Size = New System.Drawing.Size(70, 28)
        Me.t_Search.Text = ""
        '
        't_Cancel
        '
        Me.t_Cancel.Enabled = False
        Me.t_Cancel.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.t_Cancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.t_Cancel.Name = ""
        Me.t_Cancel.Size = New System.Drawing.Size(71, 28)
        Me.t_Cancel.Text = ""
        '
        't_sep
        '
        Me.t_sep.Name = ""
        Me.t_sep.Size = New System.Drawing.Size(6, 31)
        '
        't_EasyMark
        '
        Me.t_EasyMark.DropDown = Me.ctx_Marking
        Me.t_EasyMark.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.t_EasyMark.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.t_EasyMark.Name = ""
        Me.t_EasyMark.Size = New System.Drawing.Size(97, 28)
        Me.t_EasyMark.Text = ""
        '
        't_sep2
        '
        Me.t_sep2.Name = ""
        Me.t_sep2.Size = New System.Drawing.Size(6, 31)
        '
        't_CopyTo
        '
        Me.t_CopyTo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_cLastPath, Me.sepCopy, Me.mnu_cBrowse})
        Me.t_CopyTo.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.t_CopyTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.t_CopyTo.Name = ""
        Me.t_CopyTo.Size = New System.Drawing.Size(75, 28)
        Me.t_CopyTo.Text = ""
        '
        'mnu_cLastPath
        '
        Me.mnu_cLastPath.Name = ""
        Me.mnu_cLastPath.Size = New System.Drawing.Size(148, 22)
        Me.mnu_cLastPath.Text = ""
        '
        'sepCopy
        '
        Me.sepCopy.Name = ""
        Me.sepCopy.Size = New System.Drawing.Size(145, 6)
        '
        'mnu_cBrowse
        '
        Me.mnu_cBrowse.Name = ""
        Me.mnu_cBrowse.Size = New System.Drawing.Size(148, 22)
        Me.mnu_cBrowse.Text = ""
        '
        't_MoveTo
        '
        Me.t_MoveTo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_mLastPath, Me.ToolStripMenuItem2, Me.mnu_mBrowse})
        Me.t_MoveTo.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.t_MoveTo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.t_MoveTo.Name = ""
        Me.t_MoveTo.Size = New System.Drawing.Size(77, 28)
        Me.t_MoveTo.Text = ""
        '
        'mnu_mLastPath
        '
        Me.mnu_mLastPath.Name = ""
        Me.mnu_mLastPath.Size = New System.Drawing.Size(165, 22)
        Me.mnu_mLastPath.Text = ""
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = ""
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(162, 6)
        '
        'mnu_mBrowse
        '
        Me.mnu_mBrowse.Name = ""
        Me.mnu_mBrowse.Size = New System.Drawing.Size(165, 22)
        Me.mnu_mBrowse.Text = ""
        '
        't_Delete
        '
        Me.t_Delete.DropDown = Me.ctx_Delete
        Me.t_Delete.Image = CType(resources.GetObject(""), System.Drawing.Image)
        Me.t_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.t_Delete.Name = ""
        Me.t_Delete.Size = New System.Drawing.Size(77, 28)
        Me.t_Delete.Text = ""
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.TableLayoutPanel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 55)
        Me.KryptonPanel1.Name = ""
        Me.KryptonPanel1.Size = New System.Drawing.Size(584, 285)
        Me.KryptonPanel1.TabIndex = 8
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ResultList, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Grp1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Grp2, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = ""
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(3)
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 163.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(584, 285)
        Me.TableLayoutPanel1.TabIndex = 8
        '
        'ResultList
        '
        Me.ResultList.AllowUserToAddRows = False
        Me.ResultList.AllowUserToDeleteRows = False
        Me.ResultList.AllowUserToOrderColumns = True
        Me.ResultList.ColumnHeadersHeight = 25
        Me.ResultList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cPlay})
        Me.TableLayoutPanel1.SetColumnSpan(Me.ResultList, 2)
        Me.ResultList.ContextMenuStrip = Me.ctx
        Me.ResultList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ResultList.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ResultList.GridStyles.Style = CType(3, ComponentFactory.Krypton.Toolkit.DataGridViewStyle)
        Me.ResultList.GridStyles.StyleBackground = CType(18, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.ResultList.Location = New System.Drawing.Point(6, 169)
        Me.ResultList.Name = ""
        Me.ResultList.ReadOnly = True
        Me.ResultList.RowHeadersWidth = 10
        Me.ResultList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.ResultList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ResultList.Size = New System.Drawing.Size(572, 110)
        Me.ResultList.TabIndex = 0
        '
        'cPlay
        '
        Me.cPlay.HeaderText = ""
        Me.cPlay.Name = ""
        Me.cPlay.ReadOnly = True
        Me.cPlay.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.cPlay.Text = ""
        Me.cPlay.Width = 80
        '
        'ctx
        '
        Me.ctx.Font = New System.Drawing.Font("", 9.0!)
        Me.ctx.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.m_Play, Me.Sep11, Me.m_Copy, Me.m_Move, Me.m_Delete, Me.sepResults, Me.m_Open, Me.m_OpenFolder})
        Me.ctx.Name = ""
        Me.ctx.Size = New System.Drawing.Size(242, 148)
        '
        'm_Play
        '
        Me.m_Play.Name = ""
        Me.m_Play.Size = New System.Drawing.Size(241, 22)
        Me.m_Play.Text = ""
        '
        'Sep11
        '
        Me.Sep11.Name = ""
        Me.Sep11.Size = New System.Drawing.Size(238, 6)
        '
        'm_Copy
        '
        Me.m_Copy.Name = ""
        Me.m_Copy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.m_Copy.Size = New System.Drawing.Size(241, 22)
        Me.m_Copy.Text = ""
        '
        'm_Move
        '
        Me.m_Move.Name = ""
        Me.m_Move.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.m_Move.Size = New System.Drawing.Size(241, 22)
        Me.m_Move.Text = ""
        '
        'm_Delete
        '
        Me.m_Delete.Name = ""
        Me.m_Delete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.m_Delete.Size = New System.Drawing.Size(241, 22)
        Me.m_Delete.Text = ""
        '
        'sepResults
        '
        Me.sepResults.Name = ""
        Me.sepResults.Size = New System.Drawing.Size(238, 6)
        '
        'm_Open
        '
        Me.m_Open.Name = ""
        Me.m_Open.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.m_Open.Size = New System.Drawing.Size(241, 22)
        Me.m_Open.Text = ""
        '
        'm_OpenFolder
        '
        Me.m_OpenFolder.Name = ""
        Me.m_OpenFolder.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.m_OpenFolder.Size = New System.Drawing.Size(241, 22)
        Me.m_OpenFolder.Text = ""
        '
        'Grp1
        '
        Me.Grp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grp1.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.HeaderSecondary
        Me.Grp1.HeaderVisibleSecondary = False
        Me.Grp1.Location = New System.Drawing.Point(6, 6)
        Me.Grp1.MinimumSize = New System.Drawing.Size(100, 100)
        Me.Grp1.Name = ""
        '
        'Grp1.Panel
        '
        Me.Grp1.Panel.Controls.Add(Me.TableLayoutPanel2)
        Me.Grp1.Panel.Padding = New System.Windows.Forms.Padding(8, 8, 8, 3)
        Me.Grp1.Size = New System.Drawing.Size(322, 157)
        Me.Grp1.StateCommon.HeaderPrimary.Content.Image.Effect = CType(4, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.Grp1.StateCommon.HeaderPrimary.Content.Padding = New System.Windows.Forms.Padding(3)
        Me.Grp1.TabIndex = 3
        Me.Grp1.ValuesPrimary.Heading = ""
        Me.Grp1.ValuesPrimary.Image = Nothing
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.lst_Folders, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lnk_AddPath, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.chk_SubFolders, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lnk_Remove, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(8, 8)
        Me.TableLayoutPanel2.Name = ""
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(304, 119)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'lst_Folders
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.lst_Folders, 3)
        Me.lst_Folders.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lst_Folders.Location = New System.Drawing.Point(3, 3)
        Me.lst_Folders.Name = ""
        Me.lst_Folders.Size = New System.Drawing.Size(298, 87)
        Me.lst_Folders.TabIndex = 1
        '
        'lnk_AddPath
        '
        Me.lnk_AddPath.Dock = System.Windows.Forms.DockStyle.Right
        Me.lnk_AddPath.Location = New System.Drawing.Point(188, 96)
        Me.lnk_AddPath.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lnk_AddPath.Name = ""
        Me.lnk_AddPath.Size = New System.Drawing.Size(61, 20)
        Me.lnk_AddPath.TabIndex = 2
        Me.lnk_AddPath.Values.Text = ""
        '
        'chk_SubFolders
        '
        Me.chk_SubFolders.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chk_SubFolders.Location = New System.Drawing.Point(3, 96)
        Me.chk_SubFolders.Name = ""
        Me.chk_SubFolders.Size = New System.Drawing.Size(89, 20)
        Me.chk_SubFolders.TabIndex = 3
        Me.chk_SubFolders.Text = ""
        Me.chk_SubFolders.Values.Text = ""
        '
        'lnk_Remove
        '
        Me.lnk_Remove.Dock = System.Windows.Forms.DockStyle.Right
        Me.lnk_Remove.Location = New System.Drawing.Point(249, 96)
        Me.lnk_Remove.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lnk_Remove.Name = ""
        Me.lnk_Remove.Size = New System.Drawing.Size(55, 20)
        Me.lnk_Remove.TabIndex = 4
        Me.lnk_Remove.Values.Text = ""
        '
        'Grp2
        '
        Me.Grp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grp2.HeaderStylePrimary = ComponentFactory.Krypton.Toolkit.HeaderStyle.HeaderSecondary
        Me.Grp2.HeaderVisibleSecondary = False
        Me.Grp2.Location = New System.Drawing.Point(334, 6)
        Me.Grp2.Name = ""
        '
        'Grp2.Panel
        '
        Me.Grp2.Panel.Controls.Add(Me.TableLayoutPanel3)
        Me.Grp2.Panel.Margin = New System.Windows.Forms.Padding(0, 0, 0, 10)
        Me.Grp2.Size = New System.Drawing.Size(244, 157)
        Me.Grp2.StateCommon.HeaderPrimary.Content.Image.Effect = CType(5, ComponentFactory.Krypton.Toolkit.PaletteImageEffect)
        Me.Grp2.StateCommon.HeaderPrimary.Content.Padding = New System.Windows.Forms.Padding(3)
        Me.Grp2.TabIndex = 5
        Me.Grp2.ValuesPrimary.Heading = ""
        Me.Grp2.ValuesPrimary.Image = Nothing
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.txt_Album, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txt_Artist, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txt_Title, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chk_FileName, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.chk_Album, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.chk_Title, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.chk_Artist, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txt_FileName, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = ""
        Me.TableLayoutPanel3.Padding = New System.Windows.Forms.Padding(10, 5, 10, 5)
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(242, 130)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'txt_Album
        '
        Me.txt_Album.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txt_Album.Location = New System.Drawing.Point(185, 99)
        Me.txt_Album.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txt_Album.Name = ""
        Me.txt_Album.ReadOnly = True
        Me.txt_Album.Size = New System.Drawing.Size(44, 22)
        Me.txt_Album.TabIndex = 7
        Me.txt_Album.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'txt_Artist
        '
        Me.txt_Artist.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txt_Artist.Location = New System.Drawing.Point(185, 69)
        Me.txt_Artist.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txt_Artist.Name = ""
        Me.txt_Artist.ReadOnly = True
        Me.txt_Artist.Size = New System.Drawing.Size(44, 22)
        Me.txt_Artist.TabIndex = 6
        Me.txt_Artist.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'txt_Title
        '
        Me.txt_Title.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txt_Title.Location = New System.Drawing.Point(185, 39)
        Me.txt_Title.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txt_Title.Name = ""
        Me.txt_Title.ReadOnly = True
        Me.txt_Title.Size = New System.Drawing.Size(44, 22)
        Me.txt_Title.TabIndex = 5
        Me.txt_Title.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'chk_FileName
        '
        Me.chk_FileName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk_FileName.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chk_FileName.Location = New System.Drawing.Point(13, 10)
        Me.chk_FileName.Name = ""
        Me.chk_FileName.Size = New System.Drawing.Size(131, 20)
        Me.chk_FileName.TabIndex = 0
        Me.chk_FileName.Text = ""
        Me.chk_FileName.Values.Text = ""
        '
        'chk_Album
        '
        Me.chk_Album.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk_Album.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chk_Album.Location = New System.Drawing.Point(13, 100)
        Me.chk_Album.Name = ""
        Me.chk_Album.Size = New System.Drawing.Size(113, 20)
        Me.chk_Album.TabIndex = 3
        Me.chk_Album.Text = ""
        Me.chk_Album.Values.Text = ""
        '
        'chk_Title
        '
        Me.chk_Title.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk_Title.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chk_Title.Location = New System.Drawing.Point(13, 40)
        Me.chk_Title.Name = ""
        Me.chk_Title.Size = New System.Drawing.Size(100, 20)
        Me.chk_Title.TabIndex = 2
        Me.chk_Title.Text = ""
        Me.chk_Title.Values.Text = ""
        '
        'chk_Artist
        '
        Me.chk_Artist.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.chk_Artist.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chk_Artist.Location = New System.Drawing.Point(13, 70)
        Me.chk_Artist.Name = ""
        Me.chk_Artist.Size = New System.Drawing.Size(106, 20)
        Me.chk_Artist.TabIndex = 1
        Me.chk_Artist.Text = ""
        Me.chk_Artist.Values.Text = ""
        '
        'txt_FileName
        '
        Me.txt_FileName.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.txt_FileName.Location = New System.Drawing.Point(185, 9)
        Me.txt_FileName.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.txt_FileName.Name = ""
        Me.txt_FileName.ReadOnly = True
        Me.txt_FileName.Size = New System.Drawing.Size(44, 22)
        Me.txt_FileName.TabIndex = 4
        Me.txt_FileName.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'ctx_Marking
        '
        Me.ctx_Marking.Font = New System.Drawing.Font("", 9.0!)
        Me.ctx_Marking.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_None, Me.sepMark1, Me.mnu_Invert, Me.mnu_MarkAll, Me.sep4, Me.mnu_MarkSel, Me.mnu_UnmarkSel})
        Me.ctx_Marking.Name = ""
        Me.ctx_Marking.Size = New System.Drawing.Size(177, 126)
        '
        'mnu_None
        '
        Me.mnu_None.Name = ""
        Me.mnu_None.Size = New System.Drawing.Size(176, 22)
        Me.mnu_None.Text = ""
        '
        'sepMark1
        '
        Me.sepMark1.Name = ""
        Me.sepMark1.Size = New System.Drawing.Size(173, 6)
        '
        'mnu_Invert
        '
        Me.mnu_Invert.Name = ""
        Me.mnu_Invert.Size = New System.Drawing.Size(176, 22)
        Me.mnu_Invert.Text = ""
        '
        'mnu_MarkAll
        '
        Me.mnu_MarkAll.Name = ""
        Me.mnu_MarkAll.Size = New System.Drawing.Size(176, 22)
        Me.mnu_MarkAll.Text = ""
        '
        'sep4
        '
        Me.sep4.Name = ""
        Me.sep4.Size = New System.Drawing.Size(173, 6)
        '
        'mnu_MarkSel
        '
        Me.mnu_MarkSel.Name = ""
        Me.mnu_MarkSel.Size = New System.Drawing.Size(176, 22)
        Me.mnu_MarkSel.Text = ""
        '
        'mnu_UnmarkSel
        '
        Me.mnu_UnmarkSel.Name = ""
        Me.mnu_UnmarkSel.Size = New System.Drawing.Size(176, 22)
        Me.mnu_UnmarkSel.Text = ""
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'ctx_Delete
        '
        Me.ctx_Delete.Font = New System.Drawing.Font("", 9.0!)
        Me.ctx_Delete.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Recycle, Me.sepDelete, Me.mnu_Deletefiles})
        Me.ctx_Delete.Name = ""
        Me.ctx_Delete.Size = New System.Drawing.Size(302, 54)
        '
        'mnu_Recycle
        '
        Me.mnu_Recycle.Name = ""
        Me.mnu_Recycle.Size = New System.Drawing.Size(301, 22)
        Me.mnu_Recycle.Text = ""
        '
        'sepDelete
        '
        Me.sepDelete.Name = ""
        Me.sepDelete.Size = New System.Drawing.Size(298, 6)
        '
        'mnu_Deletefiles
        '
        Me.mnu_Deletefiles.Name = ""
        Me.mnu_Deletefiles.Size = New System.Drawing.Size(301, 22)
        Me.mnu_Deletefiles.Text = ""
        Me.mnu_Deletefiles.ToolTipText = ""
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'MainFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject(""), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(600, 400)
        Me.Name = ""
        Me.Text = ""
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ResultList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctx.ResumeLayout(False)
        CType(Me.Grp1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp1.Panel.ResumeLayout(False)
        CType(Me.Grp1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.Grp2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp2.Panel.ResumeLayout(False)
        CType(Me.Grp2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Grp2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ctx_Marking.ResumeLayout(False)
        Me.ctx_Delete.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Search As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCancel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepFile1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SkinSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_System As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepFile2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Blue2010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Black2010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Silver2010 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Blue2007 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Black2007 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Silver2007 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepSkin2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_SparkleBlue As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_SparkleOrange As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_SparklePurple As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_Register As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepHelp1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Support As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_CreateTicket As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents lblProgress As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents t_Search As System.Windows.Forms.ToolStripButton
    Friend WithEvents t_Cancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents t_sep As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents t_EasyMark As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents t_sep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents t_CopyTo As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents mnu_cLastPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepCopy As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_cBrowse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents t_MoveTo As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents mnu_mLastPath As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_mBrowse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents t_Delete As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents KryptonManager1 As ComponentFactory.Krypton.Toolkit.KryptonManager
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ResultList As ComponentFactory.Krypton.Toolkit.KryptonDataGridView
    Friend WithEvents cPlay As ComponentFactory.Krypton.Toolkit.KryptonDataGridViewButtonColumn
    Friend WithEvents ctx As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents m_Play As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sep11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_Copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_Move As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_Delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepResults As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents m_Open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents m_OpenFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Grp1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lst_Folders As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents lnk_AddPath As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents chk_SubFolders As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lnk_Remove As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Grp2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txt_FileName As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents txt_Title As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents txt_Artist As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents chk_FileName As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chk_Title As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chk_Album As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chk_Artist As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents txt_Album As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents ctx_Marking As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnu_None As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepMark1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Invert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_MarkAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_MarkSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnu_UnmarkSel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ctx_Delete As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnu_Recycle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepDelete As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnu_Deletefiles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
