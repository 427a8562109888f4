''' <summary>
''' Drives the main form's image tab through its capture and append buttons against real temporary
''' folders, then checks the resulting WIM files through wimlib-imagex's info and dir output rather
''' than through the form. Each UI test sets the WIM path, source folder and text fields, clicks the
''' button, and examines the archive only after the form is disposed. A second round in each test
''' uses a source path ending in a backslash, as a drive root has. A third test pins the exact
''' argument strings built by the append and capture helpers.
''' </summary>
Public Class ImageManagerTests
    <Fact>
    Public Sub CaptureMakesAWimOfTheFolder()
        Dim wim = IO.Path.Combine(NewFolder(), "captured.wim")
        Dim rootWim = IO.Path.Combine(NewFolder(), "root.wim")
        Using form As New frmMain
            form.Show()
            form.TabControler.SelectedTab = form.Index_Manager
            ' The dialog must accept a file that does not exist yet, because the capture target is
            ' a new path.
            Assert.False(form.OpenWIMDialog.CheckFileExists)
            form.tbWIMFile.Text = wim
            ' Typing a path into the WIM box must update the label at once, with no browse step.
            Assert.Equal(wim, form.Label6.Text)
            form.cmbdisk2.Text = NewFolder("x.txt", "y/z.txt")
            form.TextBox7.Text = "Captured"
            form.TextBox6.Text = "captured folder"
            form.ComboBox4.Text = "none"
            form.btn_capture_image.PerformClick()

            'A folder whose path ends in a backslash, as a drive root's "D:\" does
            form.tbWIMFile.Text = rootWim
            ' NewFolder("d\/r.txt") makes subfolder d holding r.txt, and adding "d\" gives a
            ' source with a trailing backslash; rootWim must then list only r.txt at its root, so
            ' the separator must not add an extra level.
            form.cmbdisk2.Text = IO.Path.Combine(NewFolder("d\/r.txt"), "d\")
            form.btn_capture_image.PerformClick()
        End Using
        Dim info = Wimlib("info", wim)
        Assert.Matches("Image Count:\s+1\n", info)
        Assert.Matches("Compression:\s+None\n", info)
        Assert.Matches("Name:\s+Captured\nDescription:\s+captured folder\n", info)
        ' dir prints one path per line, with the captured folder itself as "/"; dropping empty
        ' entries keeps a trailing newline from adding an item.
        Assert.Equal({"/", "/x.txt", "/y", "/y/z.txt"}, Wimlib("dir", wim, "1").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
        Assert.Equal({"/", "/r.txt"}, Wimlib("dir", rootWim, "1").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries))
    End Sub

    <Fact>
    Public Sub AppendAddsABootableImage()
        Dim wim = IO.Path.Combine(NewFolder(), "append.wim")
        ' The file starts with one image, so the two appends below become images 2 and 3.
        Wimlib("capture", NewFolder("one.txt"), wim, "First")
        Using form As New frmMain
            form.Show()
            form.TabControler.SelectedTab = form.Index_Manager
            form.tbWIMFile.Text = wim
            form.cmbdisk1.Text = NewFolder("two.txt")
            form.tb_append_name.Text = "Appended"
            ' Checked here and cleared before the second append, so only image 2 should be
            ' bootable, as the Boot Index assertion expects.
            form.CheckBox1.Checked = True
            form.btn_append_image.PerformClick()

            'A folder whose path ends in a backslash, as a drive root's "D:\" does
            form.cmbdisk1.Text = IO.Path.Combine(NewFolder("d\/r.txt"), "d\")
            form.tb_append_name.Text = "Root"
            form.CheckBox1.Checked = False
            form.btn_append_image.PerformClick()
        End Using
        Dim info = Wimlib("info", wim)
        Assert.Matches("Image Count:\s+3\n", info)
        Assert.Matches("Boot Index:\s+2\n", info)
        Assert.Matches("Index:\s+2\nName:\s+Appended\n", info)
        Assert.Contains("/r.txt", Wimlib("dir", wim, "3"))
    End Sub

    <Fact>
    Public Sub AppendAndCaptureArgumentStrings()
        ' With only the required values, no optional switches appear; each part begins with a
        ' space and each value is wrapped in double quotes.
        Assert.Equal(" /Append ""d"" ""f.wim"" ""N""", AppendImage("f.wim", "d", "N"))
        Assert.Equal(" /Append ""d"" ""f.wim"" ""N"" ""D"" /ConfigFile:""c"" /Bootable /CheckIntegrity /Verify /NoRpFix",
                     AppendImage("f.wim", "d", "N", "D", "c", True, True, True, True))
        Assert.Equal(" /ImageFile:""f.wim"" /CaptureDir:""d"" /Name:""N""", CaptureImage("f.wim", "d", "N"))
        ' The full form fixes the switch order: Description, ConfigFile, Compress, then Bootable,
        ' CheckIntegrity, Verify and NoRpFix.
        Assert.Equal(" /ImageFile:""f.wim"" /CaptureDir:""d"" /Name:""N"" /Description:""D"" /ConfigFile:""c"" /Compress:fast /Bootable /CheckIntegrity /Verify /NoRpFix",
                     CaptureImage("f.wim", "d", "N", "D", "c", "fast", True, True, True, True))
    End Sub
End Class
