Public Class WimManagerTests
    <Fact>
    Public Sub OpeningAFileListsItsImages()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = TwoImageWim()
            Assert.Equal({"1 : First", "2 : Second"}, form.ComboBoxWIMIndex.Items.Cast(Of String)())

            form.tbWIMFile.Text = IO.Path.Combine(NewFolder("not.wim"), "not.wim")
            Assert.Empty(form.ComboBoxWIMIndex.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnImageShowsItsDetails()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = TwoImageWim()
            form.ComboBoxWIMIndex.SelectedIndex = 1
            Assert.Equal({"2", "Second", "second image", "2", "3"},
                         {form.tb_index_num.Text, form.tb_index_name.Text, form.tb_index_desc.Text, form.tb_index_dir.Text, form.tb_index_file.Text})
        End Using
    End Sub

    <Fact>
    Public Sub MountAndUnmountWithCommitOrDiscard()
        Dim wim = TwoImageWim()
        Dim mountDir = NewFolder()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = wim
            form.ComboBoxWIMIndex.SelectedIndex = 0
            form.tbMountDir.Text = mountDir
            form.btn_mount_wim.PerformClick()
            Dim mounted = GetMountedWimInfo()(0)
            Assert.Equal({mountDir, wim, "1", "Yes", "Ok"}, {mounted.MountedDir, mounted.ImageFile, mounted.ImageIndex, mounted.MountedRW, mounted.Status})
            IO.File.WriteAllText(IO.Path.Combine(mountDir, "kept.txt"), "kept")
            Assert.Equal(1, AnswerBoxes(DialogResult.Yes, AddressOf form.btn_unmount_wim.PerformClick))
            Assert.Equal(0, GetMountedWimInfo())

            form.btn_mount_wim.PerformClick()
            IO.File.WriteAllText(IO.Path.Combine(mountDir, "dropped.txt"), "dropped")
            AnswerBoxes(DialogResult.No, AddressOf form.btn_unmount_wim.PerformClick)
        End Using
        Dim files = Wimlib("dir", wim, "1")
        Assert.Contains("/kept.txt", files)
        Assert.DoesNotContain("/dropped.txt", files)
    End Sub

    <Fact>
    Public Sub HelpShowsTheUsageSixteenLinesABox()
        Dim usage = Process.Start(New ProcessStartInfo("dism.exe", "/?") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Dim lines = usage.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        Dim exitCode As Object = Nothing
        Assert.Equal(CInt(Math.Ceiling(lines / 16)), AnswerBoxes(DialogResult.OK, Sub() exitCode = help()))
        Assert.Equal(0, exitCode)
    End Sub

    <Fact>
    Public Sub TheLogHoldsEachCommandsOutputWithTheCaretAtTheEnd()
        Dim wim = TwoImageWim()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = wim
            Dim log = Application.OpenForms.OfType(Of frmDISMOutput)().Single().tbCMDOutput
            Assert.EndsWith(proc_get_WimInfo(wim), log.Text)
            Assert.Equal(log.Text.Length, log.SelectionStart)
        End Using
    End Sub
End Class
