<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControler = New System.Windows.Forms.TabControl()
        Me.WIM_Manager = New System.Windows.Forms.TabPage()
        Me.chkbxReadOnly = New System.Windows.Forms.CheckBox()
        Me.btn_unmount_wim = New System.Windows.Forms.Button()
        Me.btn_mount_wim = New System.Windows.Forms.Button()
        Me.btn_cancel_edit = New System.Windows.Forms.Button()
        Me.btn_save_info = New System.Windows.Forms.Button()
        Me.btn_edit_info = New System.Windows.Forms.Button()
        Me.WIMIndexPanel = New System.Windows.Forms.Panel()
        Me.tb_index_modified = New System.Windows.Forms.TextBox()
        Me.tb_index_created = New System.Windows.Forms.TextBox()
        Me.tb_index_suite = New System.Windows.Forms.TextBox()
        Me.tb_index_dir = New System.Windows.Forms.TextBox()
        Me.tb_index_install = New System.Windows.Forms.TextBox()
        Me.tb_index_file = New System.Windows.Forms.TextBox()
        Me.tb_index_type = New System.Windows.Forms.TextBox()
        Me.tb_index_root = New System.Windows.Forms.TextBox()
        Me.tb_index_edition = New System.Windows.Forms.TextBox()
        Me.tb_index_splvl = New System.Windows.Forms.TextBox()
        Me.tb_index_spbuild = New System.Windows.Forms.TextBox()
        Me.tb_index_size = New System.Windows.Forms.TextBox()
        Me.tb_index_hal = New System.Windows.Forms.TextBox()
        Me.tb_index_name = New System.Windows.Forms.TextBox()
        Me.tb_index_ver = New System.Windows.Forms.TextBox()
        Me.tb_index_desc = New System.Windows.Forms.TextBox()
        Me.tb_index_arch = New System.Windows.Forms.TextBox()
        Me.tb_index_num = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.btnMountDir = New System.Windows.Forms.Button()
        Me.tbMountDir = New System.Windows.Forms.TextBox()
        Me.LabelMountingDirectory = New System.Windows.Forms.Label()
        Me.LabelWIMIndex = New System.Windows.Forms.Label()
        Me.LabelWIMFile = New System.Windows.Forms.Label()
        Me.ComboBoxWIMIndex = New System.Windows.Forms.ComboBox()
        Me.btnSelectWIM = New System.Windows.Forms.Button()
        Me.tbWIMFile = New System.Windows.Forms.TextBox()
        Me.Index_Manager = New System.Windows.Forms.TabPage()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.appStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenWIMDialog = New System.Windows.Forms.OpenFileDialog()
        Me.MountFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.btn_list_image = New System.Windows.Forms.Button()
        Me.btn_delete_image = New System.Windows.Forms.Button()
        Me.btn_split_image = New System.Windows.Forms.Button()
        Me.btn_export_image = New System.Windows.Forms.Button()
        Me.btn_append_image = New System.Windows.Forms.Button()
        Me.btn_capture_image = New System.Windows.Forms.Button()
        Me.lbl_working_WIM = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.tb_append_name = New System.Windows.Forms.TextBox()
        Me.cmbdisk1 = New System.Windows.Forms.ComboBox()
        Me.tb_append_desc = New System.Windows.Forms.TextBox()
        Me.tb_append_config = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.cmbdisk2 = New System.Windows.Forms.ComboBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.TabControler.SuspendLayout()
        Me.WIM_Manager.SuspendLayout()
        Me.WIMIndexPanel.SuspendLayout()
        Me.Index_Manager.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControler
        '
        Me.TabControler.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControler.Controls.Add(Me.WIM_Manager)
        Me.TabControler.Controls.Add(Me.Index_Manager)
        Me.TabControler.Location = New System.Drawing.Point(0, 12)
        Me.TabControler.Name = "TabControler"
        Me.TabControler.SelectedIndex = 0
        Me.TabControler.Size = New System.Drawing.Size(784, 525)
        Me.TabControler.TabIndex = 0
        '
        'WIM_Manager
        '
        Me.WIM_Manager.Controls.Add(Me.chkbxReadOnly)
        Me.WIM_Manager.Controls.Add(Me.btn_unmount_wim)
        Me.WIM_Manager.Controls.Add(Me.btn_mount_wim)
        Me.WIM_Manager.Controls.Add(Me.btn_cancel_edit)
        Me.WIM_Manager.Controls.Add(Me.btn_save_info)
        Me.WIM_Manager.Controls.Add(Me.btn_edit_info)
        Me.WIM_Manager.Controls.Add(Me.WIMIndexPanel)
        Me.WIM_Manager.Controls.Add(Me.btnMountDir)
        Me.WIM_Manager.Controls.Add(Me.tbMountDir)
        Me.WIM_Manager.Controls.Add(Me.LabelMountingDirectory)
        Me.WIM_Manager.Controls.Add(Me.LabelWIMIndex)
        Me.WIM_Manager.Controls.Add(Me.LabelWIMFile)
        Me.WIM_Manager.Controls.Add(Me.ComboBoxWIMIndex)
        Me.WIM_Manager.Controls.Add(Me.btnSelectWIM)
        Me.WIM_Manager.Controls.Add(Me.tbWIMFile)
        Me.WIM_Manager.Location = New System.Drawing.Point(4, 22)
        Me.WIM_Manager.Name = "WIM_Manager"
        Me.WIM_Manager.Padding = New System.Windows.Forms.Padding(3)
        Me.WIM_Manager.Size = New System.Drawing.Size(776, 499)
        Me.WIM_Manager.TabIndex = 0
        Me.WIM_Manager.Text = "WIM Manager"
        Me.WIM_Manager.UseVisualStyleBackColor = True
        '
        'chkbxReadOnly
        '
        Me.chkbxReadOnly.AutoSize = True
        Me.chkbxReadOnly.Location = New System.Drawing.Point(27, 470)
        Me.chkbxReadOnly.Name = "chkbxReadOnly"
        Me.chkbxReadOnly.Size = New System.Drawing.Size(120, 17)
        Me.chkbxReadOnly.TabIndex = 13
        Me.chkbxReadOnly.Text = "Mount as ReadOnly"
        Me.chkbxReadOnly.UseVisualStyleBackColor = True
        '
        'btn_unmount_wim
        '
        Me.btn_unmount_wim.Location = New System.Drawing.Point(168, 389)
        Me.btn_unmount_wim.Name = "btn_unmount_wim"
        Me.btn_unmount_wim.Size = New System.Drawing.Size(150, 75)
        Me.btn_unmount_wim.TabIndex = 12
        Me.btn_unmount_wim.Text = "Unmount Windows Image"
        Me.btn_unmount_wim.UseVisualStyleBackColor = True
        '
        'btn_mount_wim
        '
        Me.btn_mount_wim.Location = New System.Drawing.Point(12, 389)
        Me.btn_mount_wim.Name = "btn_mount_wim"
        Me.btn_mount_wim.Size = New System.Drawing.Size(150, 75)
        Me.btn_mount_wim.TabIndex = 12
        Me.btn_mount_wim.Text = "Mount Windows Image"
        Me.btn_mount_wim.UseVisualStyleBackColor = True
        '
        'btn_cancel_edit
        '
        Me.btn_cancel_edit.Enabled = False
        Me.btn_cancel_edit.Location = New System.Drawing.Point(173, 282)
        Me.btn_cancel_edit.Name = "btn_cancel_edit"
        Me.btn_cancel_edit.Size = New System.Drawing.Size(75, 23)
        Me.btn_cancel_edit.TabIndex = 11
        Me.btn_cancel_edit.Text = "Cancel"
        Me.btn_cancel_edit.UseVisualStyleBackColor = True
        '
        'btn_save_info
        '
        Me.btn_save_info.Enabled = False
        Me.btn_save_info.Location = New System.Drawing.Point(91, 282)
        Me.btn_save_info.Name = "btn_save_info"
        Me.btn_save_info.Size = New System.Drawing.Size(75, 23)
        Me.btn_save_info.TabIndex = 10
        Me.btn_save_info.Text = "Save"
        Me.btn_save_info.UseVisualStyleBackColor = True
        '
        'btn_edit_info
        '
        Me.btn_edit_info.Enabled = False
        Me.btn_edit_info.Location = New System.Drawing.Point(9, 282)
        Me.btn_edit_info.Name = "btn_edit_info"
        Me.btn_edit_info.Size = New System.Drawing.Size(75, 23)
        Me.btn_edit_info.TabIndex = 9
        Me.btn_edit_info.Text = "Edit Info"
        Me.btn_edit_info.UseVisualStyleBackColor = True
        '
        'WIMIndexPanel
        '
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_modified)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_created)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_suite)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_dir)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_install)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_file)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_type)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_root)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_edition)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_splvl)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_spbuild)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_size)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_hal)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_name)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_ver)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_desc)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_arch)
        Me.WIMIndexPanel.Controls.Add(Me.tb_index_num)
        Me.WIMIndexPanel.Controls.Add(Me.Label5)
        Me.WIMIndexPanel.Controls.Add(Me.Label4)
        Me.WIMIndexPanel.Controls.Add(Me.Label3)
        Me.WIMIndexPanel.Controls.Add(Me.Label2)
        Me.WIMIndexPanel.Controls.Add(Me.Label1)
        Me.WIMIndexPanel.Controls.Add(Me.Label24)
        Me.WIMIndexPanel.Controls.Add(Me.Label23)
        Me.WIMIndexPanel.Controls.Add(Me.Label12)
        Me.WIMIndexPanel.Controls.Add(Me.Label13)
        Me.WIMIndexPanel.Controls.Add(Me.Label14)
        Me.WIMIndexPanel.Controls.Add(Me.Label15)
        Me.WIMIndexPanel.Controls.Add(Me.Label16)
        Me.WIMIndexPanel.Controls.Add(Me.Label17)
        Me.WIMIndexPanel.Controls.Add(Me.Label18)
        Me.WIMIndexPanel.Controls.Add(Me.Label19)
        Me.WIMIndexPanel.Controls.Add(Me.Label20)
        Me.WIMIndexPanel.Controls.Add(Me.Label21)
        Me.WIMIndexPanel.Controls.Add(Me.Label22)
        Me.WIMIndexPanel.Enabled = False
        Me.WIMIndexPanel.Location = New System.Drawing.Point(6, 81)
        Me.WIMIndexPanel.Name = "WIMIndexPanel"
        Me.WIMIndexPanel.Size = New System.Drawing.Size(672, 194)
        Me.WIMIndexPanel.TabIndex = 8
        '
        'tb_index_modified
        '
        Me.tb_index_modified.Enabled = False
        Me.tb_index_modified.Location = New System.Drawing.Point(413, 163)
        Me.tb_index_modified.Name = "tb_index_modified"
        Me.tb_index_modified.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_modified.TabIndex = 3
        '
        'tb_index_created
        '
        Me.tb_index_created.Enabled = False
        Me.tb_index_created.Location = New System.Drawing.Point(413, 143)
        Me.tb_index_created.Name = "tb_index_created"
        Me.tb_index_created.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_created.TabIndex = 4
        '
        'tb_index_suite
        '
        Me.tb_index_suite.Enabled = False
        Me.tb_index_suite.Location = New System.Drawing.Point(413, 63)
        Me.tb_index_suite.Name = "tb_index_suite"
        Me.tb_index_suite.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_suite.TabIndex = 5
        '
        'tb_index_dir
        '
        Me.tb_index_dir.Enabled = False
        Me.tb_index_dir.Location = New System.Drawing.Point(413, 103)
        Me.tb_index_dir.Name = "tb_index_dir"
        Me.tb_index_dir.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_dir.TabIndex = 6
        '
        'tb_index_install
        '
        Me.tb_index_install.Enabled = False
        Me.tb_index_install.Location = New System.Drawing.Point(413, 23)
        Me.tb_index_install.Name = "tb_index_install"
        Me.tb_index_install.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_install.TabIndex = 7
        '
        'tb_index_file
        '
        Me.tb_index_file.Enabled = False
        Me.tb_index_file.Location = New System.Drawing.Point(413, 123)
        Me.tb_index_file.Name = "tb_index_file"
        Me.tb_index_file.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_file.TabIndex = 8
        '
        'tb_index_type
        '
        Me.tb_index_type.Enabled = False
        Me.tb_index_type.Location = New System.Drawing.Point(413, 43)
        Me.tb_index_type.Name = "tb_index_type"
        Me.tb_index_type.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_type.TabIndex = 9
        '
        'tb_index_root
        '
        Me.tb_index_root.Enabled = False
        Me.tb_index_root.Location = New System.Drawing.Point(413, 83)
        Me.tb_index_root.Name = "tb_index_root"
        Me.tb_index_root.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_root.TabIndex = 10
        '
        'tb_index_edition
        '
        Me.tb_index_edition.Enabled = False
        Me.tb_index_edition.Location = New System.Drawing.Point(413, 3)
        Me.tb_index_edition.Name = "tb_index_edition"
        Me.tb_index_edition.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_edition.TabIndex = 11
        '
        'tb_index_splvl
        '
        Me.tb_index_splvl.Enabled = False
        Me.tb_index_splvl.Location = New System.Drawing.Point(77, 163)
        Me.tb_index_splvl.Name = "tb_index_splvl"
        Me.tb_index_splvl.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_splvl.TabIndex = 2
        '
        'tb_index_spbuild
        '
        Me.tb_index_spbuild.Enabled = False
        Me.tb_index_spbuild.Location = New System.Drawing.Point(77, 143)
        Me.tb_index_spbuild.Name = "tb_index_spbuild"
        Me.tb_index_spbuild.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_spbuild.TabIndex = 2
        '
        'tb_index_size
        '
        Me.tb_index_size.Enabled = False
        Me.tb_index_size.Location = New System.Drawing.Point(77, 63)
        Me.tb_index_size.Name = "tb_index_size"
        Me.tb_index_size.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_size.TabIndex = 2
        '
        'tb_index_hal
        '
        Me.tb_index_hal.Enabled = False
        Me.tb_index_hal.Location = New System.Drawing.Point(77, 103)
        Me.tb_index_hal.Name = "tb_index_hal"
        Me.tb_index_hal.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_hal.TabIndex = 2
        '
        'tb_index_name
        '
        Me.tb_index_name.Location = New System.Drawing.Point(77, 23)
        Me.tb_index_name.Name = "tb_index_name"
        Me.tb_index_name.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_name.TabIndex = 2
        '
        'tb_index_ver
        '
        Me.tb_index_ver.Enabled = False
        Me.tb_index_ver.Location = New System.Drawing.Point(77, 123)
        Me.tb_index_ver.Name = "tb_index_ver"
        Me.tb_index_ver.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_ver.TabIndex = 2
        '
        'tb_index_desc
        '
        Me.tb_index_desc.Location = New System.Drawing.Point(77, 43)
        Me.tb_index_desc.Name = "tb_index_desc"
        Me.tb_index_desc.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_desc.TabIndex = 2
        '
        'tb_index_arch
        '
        Me.tb_index_arch.Enabled = False
        Me.tb_index_arch.Location = New System.Drawing.Point(77, 83)
        Me.tb_index_arch.Name = "tb_index_arch"
        Me.tb_index_arch.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_arch.TabIndex = 2
        '
        'tb_index_num
        '
        Me.tb_index_num.Enabled = False
        Me.tb_index_num.Location = New System.Drawing.Point(77, 3)
        Me.tb_index_num.Name = "tb_index_num"
        Me.tb_index_num.Size = New System.Drawing.Size(250, 20)
        Me.tb_index_num.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(357, 166)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Modified:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(360, 146)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Created:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(376, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Files:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(347, 106)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Directories:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(337, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "System Root:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(333, 66)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Product Suite:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(333, 46)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(74, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Product Type:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(347, 26)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Installation:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(365, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Edition:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(18, 166)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "SP Level:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(21, 146)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "SP Build:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(26, 126)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Version:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(40, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "HAL:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(4, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Architecture:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(41, 66)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Size:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(3, 46)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(68, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Descriptions:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(33, 26)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(38, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Name:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(25, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Index #:"
        '
        'btnMountDir
        '
        Me.btnMountDir.Location = New System.Drawing.Point(352, 328)
        Me.btnMountDir.Name = "btnMountDir"
        Me.btnMountDir.Size = New System.Drawing.Size(75, 37)
        Me.btnMountDir.TabIndex = 7
        Me.btnMountDir.Text = "Select Mount Dir"
        Me.btnMountDir.UseVisualStyleBackColor = True
        '
        'tbMountDir
        '
        Me.tbMountDir.Enabled = False
        Me.tbMountDir.Location = New System.Drawing.Point(9, 345)
        Me.tbMountDir.Name = "tbMountDir"
        Me.tbMountDir.Size = New System.Drawing.Size(337, 20)
        Me.tbMountDir.TabIndex = 6
        '
        'LabelMountingDirectory
        '
        Me.LabelMountingDirectory.AutoSize = True
        Me.LabelMountingDirectory.Location = New System.Drawing.Point(9, 328)
        Me.LabelMountingDirectory.Name = "LabelMountingDirectory"
        Me.LabelMountingDirectory.Size = New System.Drawing.Size(96, 13)
        Me.LabelMountingDirectory.TabIndex = 5
        Me.LabelMountingDirectory.Text = "Mounting Directory"
        '
        'LabelWIMIndex
        '
        Me.LabelWIMIndex.AutoSize = True
        Me.LabelWIMIndex.Location = New System.Drawing.Point(9, 57)
        Me.LabelWIMIndex.Name = "LabelWIMIndex"
        Me.LabelWIMIndex.Size = New System.Drawing.Size(59, 13)
        Me.LabelWIMIndex.TabIndex = 4
        Me.LabelWIMIndex.Text = "WIM Index"
        '
        'LabelWIMFile
        '
        Me.LabelWIMFile.AutoSize = True
        Me.LabelWIMFile.Location = New System.Drawing.Point(9, 12)
        Me.LabelWIMFile.Name = "LabelWIMFile"
        Me.LabelWIMFile.Size = New System.Drawing.Size(49, 13)
        Me.LabelWIMFile.TabIndex = 3
        Me.LabelWIMFile.Text = "WIM File"
        '
        'ComboBoxWIMIndex
        '
        Me.ComboBoxWIMIndex.FormattingEnabled = True
        Me.ComboBoxWIMIndex.Location = New System.Drawing.Point(74, 54)
        Me.ComboBoxWIMIndex.Name = "ComboBoxWIMIndex"
        Me.ComboBoxWIMIndex.Size = New System.Drawing.Size(353, 21)
        Me.ComboBoxWIMIndex.TabIndex = 2
        '
        'btnSelectWIM
        '
        Me.btnSelectWIM.Location = New System.Drawing.Point(352, 11)
        Me.btnSelectWIM.Name = "btnSelectWIM"
        Me.btnSelectWIM.Size = New System.Drawing.Size(75, 37)
        Me.btnSelectWIM.TabIndex = 1
        Me.btnSelectWIM.Text = "Open WIM File"
        Me.btnSelectWIM.UseVisualStyleBackColor = True
        '
        'tbWIMFile
        '
        Me.tbWIMFile.Enabled = False
        Me.tbWIMFile.Location = New System.Drawing.Point(9, 28)
        Me.tbWIMFile.Name = "tbWIMFile"
        Me.tbWIMFile.Size = New System.Drawing.Size(337, 20)
        Me.tbWIMFile.TabIndex = 0
        '
        'Index_Manager
        '
        Me.Index_Manager.Controls.Add(Me.ComboBox4)
        Me.Index_Manager.Controls.Add(Me.CheckBox5)
        Me.Index_Manager.Controls.Add(Me.CheckBox6)
        Me.Index_Manager.Controls.Add(Me.CheckBox7)
        Me.Index_Manager.Controls.Add(Me.CheckBox8)
        Me.Index_Manager.Controls.Add(Me.TextBox5)
        Me.Index_Manager.Controls.Add(Me.TextBox6)
        Me.Index_Manager.Controls.Add(Me.cmbdisk2)
        Me.Index_Manager.Controls.Add(Me.TextBox7)
        Me.Index_Manager.Controls.Add(Me.CheckBox4)
        Me.Index_Manager.Controls.Add(Me.CheckBox3)
        Me.Index_Manager.Controls.Add(Me.CheckBox2)
        Me.Index_Manager.Controls.Add(Me.CheckBox1)
        Me.Index_Manager.Controls.Add(Me.tb_append_config)
        Me.Index_Manager.Controls.Add(Me.tb_append_desc)
        Me.Index_Manager.Controls.Add(Me.cmbdisk1)
        Me.Index_Manager.Controls.Add(Me.tb_append_name)
        Me.Index_Manager.Controls.Add(Me.TextBox1)
        Me.Index_Manager.Controls.Add(Me.ComboBox1)
        Me.Index_Manager.Controls.Add(Me.Label6)
        Me.Index_Manager.Controls.Add(Me.lbl_working_WIM)
        Me.Index_Manager.Controls.Add(Me.btn_capture_image)
        Me.Index_Manager.Controls.Add(Me.btn_append_image)
        Me.Index_Manager.Controls.Add(Me.btn_export_image)
        Me.Index_Manager.Controls.Add(Me.btn_split_image)
        Me.Index_Manager.Controls.Add(Me.btn_delete_image)
        Me.Index_Manager.Controls.Add(Me.btn_list_image)
        Me.Index_Manager.Controls.Add(Me.TreeView1)
        Me.Index_Manager.Location = New System.Drawing.Point(4, 22)
        Me.Index_Manager.Name = "Index_Manager"
        Me.Index_Manager.Padding = New System.Windows.Forms.Padding(3)
        Me.Index_Manager.Size = New System.Drawing.Size(776, 499)
        Me.Index_Manager.TabIndex = 1
        Me.Index_Manager.Text = "Image Manager"
        Me.Index_Manager.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.appStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 540)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(784, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'appStatus
        '
        Me.appStatus.Name = "appStatus"
        Me.appStatus.Size = New System.Drawing.Size(57, 17)
        Me.appStatus.Text = "DISM Idle"
        Me.appStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'OpenWIMDialog
        '
        Me.OpenWIMDialog.FileName = "install.wim"
        Me.OpenWIMDialog.CheckFileExists = False
        Me.OpenWIMDialog.Filter = "Window Image Files|*.wim|All Files|*.*"
        '
        'MountFolderDialog
        '
        Me.MountFolderDialog.RootFolder = System.Environment.SpecialFolder.MyComputer
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(697, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.Location = New System.Drawing.Point(437, 6)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(331, 487)
        Me.TreeView1.TabIndex = 0
        '
        'btn_list_image
        '
        Me.btn_list_image.Location = New System.Drawing.Point(50, 80)
        Me.btn_list_image.Name = "btn_list_image"
        Me.btn_list_image.Size = New System.Drawing.Size(111, 23)
        Me.btn_list_image.TabIndex = 1
        Me.btn_list_image.Text = "List Image"
        Me.btn_list_image.UseVisualStyleBackColor = True
        '
        'btn_delete_image
        '
        Me.btn_delete_image.Location = New System.Drawing.Point(284, 80)
        Me.btn_delete_image.Name = "btn_delete_image"
        Me.btn_delete_image.Size = New System.Drawing.Size(111, 23)
        Me.btn_delete_image.TabIndex = 2
        Me.btn_delete_image.Text = "Delete Image"
        Me.btn_delete_image.UseVisualStyleBackColor = True
        '
        'btn_split_image
        '
        Me.btn_split_image.Location = New System.Drawing.Point(50, 165)
        Me.btn_split_image.Name = "btn_split_image"
        Me.btn_split_image.Size = New System.Drawing.Size(111, 23)
        Me.btn_split_image.TabIndex = 3
        Me.btn_split_image.Text = "Split Image"
        Me.btn_split_image.UseVisualStyleBackColor = True
        '
        'btn_export_image
        '
        Me.btn_export_image.Location = New System.Drawing.Point(167, 80)
        Me.btn_export_image.Name = "btn_export_image"
        Me.btn_export_image.Size = New System.Drawing.Size(111, 23)
        Me.btn_export_image.TabIndex = 4
        Me.btn_export_image.Text = "Export Image"
        Me.btn_export_image.UseVisualStyleBackColor = True
        '
        'btn_append_image
        '
        Me.btn_append_image.Location = New System.Drawing.Point(12, 308)
        Me.btn_append_image.Name = "btn_append_image"
        Me.btn_append_image.Size = New System.Drawing.Size(111, 23)
        Me.btn_append_image.TabIndex = 5
        Me.btn_append_image.Text = "Append Image"
        Me.btn_append_image.UseVisualStyleBackColor = True
        '
        'btn_capture_image
        '
        Me.btn_capture_image.Location = New System.Drawing.Point(12, 470)
        Me.btn_capture_image.Name = "btn_capture_image"
        Me.btn_capture_image.Size = New System.Drawing.Size(111, 23)
        Me.btn_capture_image.TabIndex = 6
        Me.btn_capture_image.Text = "Capture Image"
        Me.btn_capture_image.UseVisualStyleBackColor = True
        '
        'lbl_working_WIM
        '
        Me.lbl_working_WIM.AutoSize = True
        Me.lbl_working_WIM.Location = New System.Drawing.Point(9, 7)
        Me.lbl_working_WIM.Name = "lbl_working_WIM"
        Me.lbl_working_WIM.Size = New System.Drawing.Size(78, 13)
        Me.lbl_working_WIM.TabIndex = 7
        Me.lbl_working_WIM.Text = "Working with : "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(93, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Label6"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(50, 53)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(345, 21)
        Me.ComboBox1.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(50, 139)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(345, 20)
        Me.TextBox1.TabIndex = 10
        '
        'tb_append_name
        '
        Me.tb_append_name.Location = New System.Drawing.Point(12, 231)
        Me.tb_append_name.Name = "tb_append_name"
        Me.tb_append_name.Size = New System.Drawing.Size(100, 20)
        Me.tb_append_name.TabIndex = 11
        '
        'cmbdisk1
        '
        Me.cmbdisk1.FormattingEnabled = True
        Me.cmbdisk1.Location = New System.Drawing.Point(12, 204)
        Me.cmbdisk1.Name = "cmbdisk1"
        Me.cmbdisk1.Size = New System.Drawing.Size(40, 21)
        Me.cmbdisk1.TabIndex = 12
        '
        'tb_append_desc
        '
        Me.tb_append_desc.Location = New System.Drawing.Point(118, 231)
        Me.tb_append_desc.Name = "tb_append_desc"
        Me.tb_append_desc.Size = New System.Drawing.Size(100, 20)
        Me.tb_append_desc.TabIndex = 13
        '
        'tb_append_config
        '
        Me.tb_append_config.Location = New System.Drawing.Point(12, 257)
        Me.tb_append_config.Name = "tb_append_config"
        Me.tb_append_config.Size = New System.Drawing.Size(100, 20)
        Me.tb_append_config.TabIndex = 14
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(12, 283)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 15
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(100, 283)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox2.TabIndex = 16
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(188, 283)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox3.TabIndex = 17
        Me.CheckBox3.Text = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(276, 283)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox4.TabIndex = 18
        Me.CheckBox4.Text = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(276, 447)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox5.TabIndex = 26
        Me.CheckBox5.Text = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(188, 447)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox6.TabIndex = 25
        Me.CheckBox6.Text = "CheckBox6"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(100, 447)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox7.TabIndex = 24
        Me.CheckBox7.Text = "CheckBox7"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(12, 447)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox8.TabIndex = 23
        Me.CheckBox8.Text = "CheckBox8"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(12, 421)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 22
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(118, 395)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 21
        '
        'cmbdisk2
        '
        Me.cmbdisk2.FormattingEnabled = True
        Me.cmbdisk2.Location = New System.Drawing.Point(12, 368)
        Me.cmbdisk2.Name = "cmbdisk2"
        Me.cmbdisk2.Size = New System.Drawing.Size(121, 21)
        Me.cmbdisk2.TabIndex = 20
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(12, 395)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 19
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(119, 421)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox4.TabIndex = 27
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControler)
        Me.Name = "frmMain"
        Me.Text = "WIMage"
        Me.TabControler.ResumeLayout(False)
        Me.WIM_Manager.ResumeLayout(False)
        Me.WIM_Manager.PerformLayout()
        Me.WIMIndexPanel.ResumeLayout(False)
        Me.WIMIndexPanel.PerformLayout()
        Me.Index_Manager.ResumeLayout(False)
        Me.Index_Manager.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControler As System.Windows.Forms.TabControl
    Friend WithEvents WIM_Manager As System.Windows.Forms.TabPage
    Friend WithEvents Index_Manager As System.Windows.Forms.TabPage
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents appStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnSelectWIM As System.Windows.Forms.Button
    Friend WithEvents tbWIMFile As System.Windows.Forms.TextBox
    Friend WithEvents OpenWIMDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ComboBoxWIMIndex As System.Windows.Forms.ComboBox
    Friend WithEvents btnMountDir As System.Windows.Forms.Button
    Friend WithEvents tbMountDir As System.Windows.Forms.TextBox
    Friend WithEvents LabelMountingDirectory As System.Windows.Forms.Label
    Friend WithEvents LabelWIMIndex As System.Windows.Forms.Label
    Friend WithEvents LabelWIMFile As System.Windows.Forms.Label
    Friend WithEvents MountFolderDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents WIMIndexPanel As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents tb_index_modified As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_created As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_suite As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_dir As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_install As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_file As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_type As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_root As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_edition As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_splvl As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_spbuild As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_size As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_hal As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_name As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_ver As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_desc As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_arch As System.Windows.Forms.TextBox
    Friend WithEvents tb_index_num As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_cancel_edit As System.Windows.Forms.Button
    Friend WithEvents btn_save_info As System.Windows.Forms.Button
    Friend WithEvents btn_edit_info As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn_unmount_wim As System.Windows.Forms.Button
    Friend WithEvents btn_mount_wim As System.Windows.Forms.Button
    Friend WithEvents chkbxReadOnly As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents cmbdisk2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents tb_append_config As System.Windows.Forms.TextBox
    Friend WithEvents tb_append_desc As System.Windows.Forms.TextBox
    Friend WithEvents cmbdisk1 As System.Windows.Forms.ComboBox
    Friend WithEvents tb_append_name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_working_WIM As System.Windows.Forms.Label
    Friend WithEvents btn_capture_image As System.Windows.Forms.Button
    Friend WithEvents btn_append_image As System.Windows.Forms.Button
    Friend WithEvents btn_export_image As System.Windows.Forms.Button
    Friend WithEvents btn_split_image As System.Windows.Forms.Button
    Friend WithEvents btn_delete_image As System.Windows.Forms.Button
    Friend WithEvents btn_list_image As System.Windows.Forms.Button
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView

End Class
