Public Class frmMain
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadDrives()
        Label6.Text = tbWIMFile.Text
    End Sub

    'Adds a command's output to the DISM Output Log and shows its newest lines
    Private Function logOutput(output As String) As String
        frmDISMOutput.tbCMDOutput.Text &= output
        frmDISMOutput.Show()
        frmDISMOutput.UpdateText()
        Return output
    End Function

    Private Sub btnSelectWIM_Click(sender As Object, e As EventArgs) Handles btnSelectWIM.Click
        If OpenWIMDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then tbWIMFile.Text = OpenWIMDialog.FileName
    End Sub

    'The opened file is the working WIM of both tabs: list its images
    Private Sub tbWIMFile_TextChanged(sender As Object, e As EventArgs) Handles tbWIMFile.TextChanged
        Label6.Text = tbWIMFile.Text
        ComboBoxWIMIndex.Items.Clear()
        Dim images = parse_WimInfo(logOutput(proc_get_WimInfo(tbWIMFile.Text)))
        If TypeOf images Is IList Then
            For Each image In images
                ComboBoxWIMIndex.Items.Add(image.index & " : " & image.name)
            Next
        End If
    End Sub

    'Images are listed in index order, so the chosen entry's position gives its index
    Private Sub ComboBoxWIMIndex_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxWIMIndex.SelectedIndexChanged
        Dim info = GetWimInfo(tbWIMFile.Text, ComboBoxWIMIndex.SelectedIndex + 1)
        tb_index_num.Text = info.index
        tb_index_name.Text = info.name
        tb_index_desc.Text = info.description
        tb_index_size.Text = info.size
        tb_index_arch.Text = info.architecture
        tb_index_hal.Text = info.hal
        tb_index_ver.Text = info.version
        tb_index_spbuild.Text = info.spBuild
        tb_index_splvl.Text = info.spLevel
        tb_index_edition.Text = info.edition
        tb_index_install.Text = info.installation
        tb_index_type.Text = info.productType
        tb_index_suite.Text = info.productSuite
        tb_index_root.Text = info.systemRoot
        tb_index_dir.Text = info.directories
        tb_index_file.Text = info.files
        tb_index_created.Text = info.created
        tb_index_modified.Text = info.modified
    End Sub

    Private Sub btnMountDir_Click(sender As Object, e As EventArgs) Handles btnMountDir.Click
        If MountFolderDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then tbMountDir.Text = MountFolderDialog.SelectedPath
    End Sub

    Private Sub btn_mount_wim_Click(sender As Object, e As EventArgs) Handles btn_mount_wim.Click
        logOutput(proc_Mount_Wim(tbWIMFile.Text, ComboBoxWIMIndex.SelectedIndex + 1, tbMountDir.Text, chkbxReadOnly.Checked))
    End Sub

    Private Sub btn_unmount_wim_Click(sender As Object, e As EventArgs) Handles btn_unmount_wim.Click
        Dim commit As Boolean = MsgBox("Commit the changes to the image?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
        logOutput(proc_Unmount_Wim(tbMountDir.Text, commit))
    End Sub

    Private Sub btn_append_image_Click(sender As Object, e As EventArgs) Handles btn_append_image.Click
        logOutput(proc_WADK_cmd("imagex.exe", AppendImage(Label6.Text, cmbdisk1.Text, tb_append_name.Text, tb_append_desc.Text, tb_append_config.Text, CheckBox1.Checked, CheckBox2.Checked, CheckBox3.Checked, CheckBox4.Checked)))
    End Sub

    Private Sub btn_capture_image_Click(sender As Object, e As EventArgs) Handles btn_capture_image.Click
        logOutput(proc_WADK_cmd("dism.exe", "/Capture-Image" & CaptureImage(Label6.Text, cmbdisk2.Text, TextBox7.Text, TextBox6.Text, TextBox5.Text, ComboBox4.Text, CheckBox8.Checked, CheckBox7.Checked, CheckBox6.Checked, CheckBox5.Checked)))
    End Sub

    'This subroutine loads the system's drive letters into the forms controls that will be needed as the applicaiton runs
    Private Sub loadDrives()
        'Setup variables for function
        Dim strVar As String
        'Load logical drives array from the system
        Dim drives As String() = System.Environment.GetLogicalDrives()

        'Check each drive in the logical drives string array for the drive letter only and 
        'then place the letter in a dropdown list which will be used by the user to switch 
        'source / output drives.
        For Each strVar In drives
            'Strip the backslash character from the drive name
            strVar = Replace(strVar, "\", "")
            'Add drive name to the dropdown combo boxes
            cmbdisk1.Items.Add(strVar)
            ' Both lists get the same entries so source and target drives can be picked
            ' separately; each entry is a bare letter like "C:", since GetLogicalDrives returns
            ' "C:\".
            cmbdisk2.Items.Add(strVar)
        Next
    End Sub

    'Debug Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim info As Object
        info = dism.GetMountedWimInfo()
    End Sub
End Class
