''' <summary>
''' Exercises the WIM manager on real files built by wimlib-imagex: listing images when a path is
''' typed, showing one image's details, mounting and unmounting with commit or discard, the paged
''' help, and the output log window. Several tests also call the module's info, mount and parsing
''' functions directly with output larger than a 64 KiB pipe buffer, so a child process that fills
''' the pipe must still be read in full. Message boxes are answered by AnswerBoxes, whose result
''' counts the boxes shown.
''' </summary>
Public Class WimManagerTests
    <Fact>
    Public Sub OpeningAFileListsItsImages()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = TwoImageWim()
            ' Each item reads "index : name", in index order.
            Assert.Equal({"1 : First", "2 : Second"}, form.ComboBoxWIMIndex.Items.Cast(Of String)())

            form.tbWIMFile.Text = IO.Path.Combine(NewFolder("not.wim"), "not.wim")
            ' A file that is not a WIM leaves the list empty instead of keeping the previous
            ' file's images.
            Assert.Empty(form.ComboBoxWIMIndex.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnImageShowsItsDetails()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = TwoImageWim()
            ' Entry 1 is image 2, "Second"; per TwoImageWim it has 2 directories (root and sub)
            ' and 3 files, the last two fields checked.
            form.ComboBoxWIMIndex.SelectedIndex = 1
            Assert.Equal({"2", "Second", "second image", "2", "3"},
                         {form.tb_index_num.Text, form.tb_index_name.Text, form.tb_index_desc.Text, form.tb_index_dir.Text, form.tb_index_file.Text})
        End Using

        'An image whose listing is larger than the pipe's buffer (64 KiB)
        Dim big = IO.Path.Combine(NewFolder(), "big.wim")
        Wimlib("capture", NewFolder("a.txt"), big, "Big", New String("x"c, 70000))
        ' The 70,000-character description alone outruns the buffer, so both the raw info text and
        ' the parsed description must arrive whole.
        Assert.Equal(1, parse_WimInfo(proc_get_WimInfo(big)).Count)
        Assert.Equal(70000, GetWimInfo(big, 1).description.Length)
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
            ' The mount is read-write with status Ok, and the index is reported as the text "1".
            Assert.Equal({mountDir, wim, "1", "Yes", "Ok"}, {mounted.MountedDir, mounted.ImageFile, mounted.ImageIndex, mounted.MountedRW, mounted.Status})
            IO.File.WriteAllText(IO.Path.Combine(mountDir, "kept.txt"), "kept")
            ' Exactly one box appears on unmount; answering Yes commits, so kept.txt must reach
            ' image 1.
            Assert.Equal(1, AnswerBoxes(DialogResult.Yes, AddressOf form.btn_unmount_wim.PerformClick))
            Assert.Equal(0, GetMountedWimInfo())

            form.btn_mount_wim.PerformClick()
            IO.File.WriteAllText(IO.Path.Combine(mountDir, "dropped.txt"), "dropped")
            ' Answering No discards, so dropped.txt must be absent from the WIM afterward.
            AnswerBoxes(DialogResult.No, AddressOf form.btn_unmount_wim.PerformClick)
        End Using
        Dim files = Wimlib("dir", wim, "1")
        Assert.Contains("/kept.txt", files)
        Assert.DoesNotContain("/dropped.txt", files)

        'Mounts whose listing is larger than the pipe's buffer (64 KiB): ten, each of a WIM in a folder some 3,500 characters long
        Dim deep = IO.Path.Combine(NewFolder(), String.Join("/", Enumerable.Repeat(New String("d"c, 250), 14)))
        IO.Directory.CreateDirectory(deep)
        IO.File.Copy(wim, IO.Path.Combine(deep, "deep.wim"))
        For i = 1 To 10
            IO.Directory.CreateDirectory(IO.Path.Combine(deep, i))
            proc_Mount_Wim(IO.Path.Combine(deep, "deep.wim"), "1", IO.Path.Combine(deep, i), True)
        Next
        ' All ten mounts must be listed, none lost to a partly read output.
        Assert.Equal(10, GetMountedWimInfo().Count)
        For i = 1 To 10
            proc_Unmount_Wim(IO.Path.Combine(deep, i), False)
        Next
    End Sub

    <Fact>
    Public Sub HelpShowsTheUsageSixteenLinesABox()
        Dim usage = Process.Start(New ProcessStartInfo("dism.exe", "/?") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        Dim lines = usage.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        Dim exitCode As Object = Nothing
        ' The expected count comes from dism.exe's own usage text: with 40 non-empty lines,
        ' Ceiling(40 / 16) = 3 boxes, each answered OK.
        Assert.Equal(CInt(Math.Ceiling(lines / 16)), AnswerBoxes(DialogResult.OK, Sub() exitCode = help()))
        ' help's result must be 0 once every box is dismissed.
        Assert.Equal(0, exitCode)
    End Sub

    <Fact>
    Public Sub TheLogHoldsEachCommandsOutputWithTheCaretAtTheEnd()
        Dim wim = TwoImageWim()
        Using form As New frmMain
            form.Show()
            form.tbWIMFile.Text = wim
            ' Opening a file writes to the single output window; its log must end with exactly the
            ' info text the same call prints.
            Dim log = Application.OpenForms.OfType(Of frmDISMOutput)().Single().tbCMDOutput
            Assert.EndsWith(proc_get_WimInfo(wim), log.Text)
            ' The caret must sit at the end of the text after each write.
            Assert.Equal(log.Text.Length, log.SelectionStart)
        End Using
    End Sub
End Class
