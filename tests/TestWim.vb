'Helpers of the tests: folders and WIM files made with wimlib-imagex, and answers to message boxes
Module TestWim
    'Runs wimlib-imagex (which the stand-ins hand their work to) and returns what it printed
    Function Wimlib(ParamArray args() As String) As String
        Dim start As New ProcessStartInfo("wimlib-imagex", String.Join(" ", args.Select(Function(a) """" & a & """"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        Using proc = Process.Start(start)
            Dim output = proc.StandardOutput.ReadToEnd()
            proc.WaitForExit()
            Return output
        End Using
    End Function

    'A new folder holding the given files (a name with "/" makes its subfolder), each with its name as content
    Function NewFolder(ParamArray files() As String) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "wimage-" & IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        For Each f In files
            Dim path = IO.Path.Combine(dir, f)
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
            IO.File.WriteAllText(path, f)
        Next
        Return dir
    End Function

    'A WIM of two images: 1 "First" holds one file; 2 "Second" ("second image") holds three files in two directories
    Function TwoImageWim() As String
        Dim wim = IO.Path.Combine(NewFolder(), "two.wim")
        Wimlib("capture", NewFolder("one.txt"), wim, "First", "first image")
        Wimlib("append", NewFolder("a.txt", "sub/b.txt", "sub/c.txt"), wim, "Second", "second image")
        Return wim
    End Function

    'Runs action, answering each message box that it opens with the given button; gives the number of boxes
    Function AnswerBoxes(answer As DialogResult, action As Action) As Integer
        Dim count = 0
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       Dim box = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
                                       If box IsNot Nothing Then
                                           count += 1
                                           box.DialogResult = answer
                                       End If
                                   End Sub
            timer.Start()
            action()
        End Using
        Return count
    End Function
End Module
