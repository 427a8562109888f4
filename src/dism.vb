''' <summary>
''' Drives the dism.exe command-line tool by starting it as a hidden child process with redirected
''' output, one fresh Process per call, so no state carries over between calls. The proc_ routines
''' build one switch line each, such as /Mount-Wim or /Unmount-Wim, with paths wrapped in quotes,
''' and return the raw text the tool prints. The parse_ routines split that text on " : " into
''' string-only records: MountedImage, WimInfo and IndexInfo. GetMountedWimInfo and GetWimInfo chain
''' the two steps, running the tool first and then parsing its output. The public classes ending in
''' 2 carry the same properties as the private structures, but as reference types.
''' </summary>
Module dism

    ''' <summary>
    ''' Runs dism /? and shows the help text in message boxes of 16 lines each, then returns the
    ''' tool's exit code. With no As clause, that Integer comes back boxed as Object.
    ''' </summary>
    Public Function help()
        ' Holds one page of help text and is rebuilt from empty on each pass of the loop below.
        Dim builder As String = ""
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            ' Process only honours the two Redirect settings when UseShellExecute is False;
            ' CreateNoWindow keeps a console window from flashing up.
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/?"
        End With
        proc.Start()

        ' Get the output
        While proc.StandardOutput.EndOfStream() <> True
            ' Each pass reads exactly 16 lines, and every line is prefixed with vbCrLf, so each
            ' box opens with a blank line. Past the end of the stream ReadLine gives Nothing,
            ' which concatenates as empty. For 40 lines of help this shows boxes holding 16, 16
            ' and 8 lines, and the last box also gets 8 trailing blank lines.
            builder = ""
            For i = 1 To 16
                builder = builder & vbCrLf & proc.StandardOutput.ReadLine()
            Next
            MsgBox(builder)
        End While
        ' The exit code is read after WaitForExit and before Close, because Close releases the
        ' process details that ExitCode reads from.
        proc.WaitForExit()
        Dim exitCode As Integer = proc.ExitCode
        proc.Close()
        Return exitCode
    End Function

    ''' <summary>
    ''' Yields a List(Of MountedImage), or the Integer 0 when the tool's output never contains
    ''' "Image Index", so callers must check which one they got.
    ''' </summary>
    Public Function GetMountedWimInfo()
        Return parse_MountedWimInfo(proc_get_mountedWimInfo())
    End Function

    ''' <summary>
    ''' The first run lists the mounted images in the same format parse_MountedWimInfo expects, but
    ''' reads it line by line straight from the stream. The second run gets the details of one image,
    ''' and the result is parse_IndexInfo of its output.
    ''' </summary>
    Public Function GetWimInfo(wimfile As String, index As Integer)


        Dim line As String = ""
        Dim allInfo As New List(Of MountedImage)
        Dim proc As New Process()


                With proc.StartInfo
                    .RedirectStandardError = True
                    .RedirectStandardOutput = True
                    .UseShellExecute = False
                    .CreateNoWindow = True
                    .FileName = "dism.exe"
                    .Arguments = "/Get-MountedWimInfo"
                End With
                proc.Start()
                ' Get the output
                While proc.StandardOutput.EndOfStream() <> True
                    ' InStr returns the 1-based position of the match, or 0 if there is none, and
                    ' the If treats any nonzero position as True. A line is therefore picked up
                    ' wherever "Mount Dir" appears in it.
                    line = proc.StandardOutput.ReadLine()
                    If InStr(line, "Mount Dir") Then
                        Dim i As New MountedImage
                        ' After a "Mount Dir" line, the next four lines are consumed in a fixed
                        ' order: image file, index, read/write state, status. Split(...)(1) keeps
                        ' only the text between the first and second " : ", so "Mount Dir :
                        ' C:\mnt" gives "C:\mnt". A line without the separator throws
                        ' IndexOutOfRangeException here.
                        i.MountedDir = Split(line, " : ")(1)
                        i.ImageFile = Split(proc.StandardOutput.ReadLine(), " : ")(1)
                        i.ImageIndex = Split(proc.StandardOutput.ReadLine, " : ")(1)
                        i.MountedRW = Split(proc.StandardOutput.ReadLine, " : ")(1)
                        i.Status = Split(proc.StandardOutput.ReadLine(), " : ")(1)
                        allInfo.Add(i)
                    End If
                End While
                proc.WaitForExit()

                ' The same Process object is started a second time once the first run has exited,
                ' with its StartInfo settings overwritten. For wimfile C:\img\install.wim and
                ' index 2, the argument line becomes /Get-WimInfo /wimfile:"C:\img\install.wim"
                ' /index:2.
                With proc.StartInfo
                    .RedirectStandardError = True
                    .RedirectStandardOutput = True
                    .UseShellExecute = False
                    .CreateNoWindow = True
                    .FileName = "dism.exe"
                    ' The trailing space separates the switch from /wimfile, since each following
                    ' piece is appended with no separator of its own.
                    .Arguments = "/Get-WimInfo "
                    .Arguments &= "/wimfile:"""
                    .Arguments &= wimfile
                    .Arguments &= """ /index:"
                    .Arguments &= index.ToString()
                End With

                proc.Start()
                ' The whole output is read before WaitForExit. Waiting first could stall for good
                ' once the child fills the redirected pipe and blocks on writing to it.
                Dim output As String = proc.StandardOutput.ReadToEnd()
                proc.WaitForExit()
                proc.Close()

                ' The result is a single IndexInfo, not a list, filled from whichever key lines
                ' the output holds.
                Return parse_IndexInfo(output)
    End Function


    ''' <summary>
    ''' All proc_ helpers read the tool's whole standard output, wait for it to exit and then return
    ''' that output as one string. Standard error is not part of the result.
    ''' </summary>
    Private Function proc_get_mountedWimInfo()
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            ' No mount directory or image is named, so this always lists every mount the tool
            ' reports.
            .Arguments = "/Get-MountedWimInfo"
        End With
        proc.Start()
        ' Get the output
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()
        Return output

    End Function

    ''' <summary>
    ''' The index stays text and is appended without quotes. With wimfile D:\a.wim and index "3",
    ''' the argument line is /Get-WimInfo /wimfile:"D:\a.wim" /index:3. With the default "", the
    ''' /index switch is left out entirely.
    ''' </summary>
    Public Function proc_get_WimInfo(wimfile As String, Optional index As String = "")
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/Get-WimInfo"
            .Arguments &= " /wimfile:"""
            .Arguments &= wimfile
            ' The closing quote pairs with the one opened after /wimfile:, so a path containing
            ' spaces still reaches the tool as one argument.
            .Arguments &= """"
            If index <> "" Then
                .Arguments &= " /index:"
                .Arguments &= index
            End If
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output

    End Function

    ''' <summary>
    ''' Builds /Commit-Wim /MountDir:"dir" from the directory it is given and returns the tool's
    ''' output unparsed.
    ''' </summary>
    Private Function proc_Commit_Wim(MountDir As String)
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/Commit-Wim"
            .Arguments &= " /MountDir:"""
            .Arguments &= MountDir
            .Arguments &= """"
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output
    End Function

    ''' <summary>
    ''' The string ending in " /" opens the final switch, and the If below supplies its name. For
    ''' MountDir C:\mnt with commit True the argument line is /Unmount-Wim /MountDir:"C:\mnt"
    ''' /commit, and with False it ends in /discard instead.
    ''' </summary>
    Public Function proc_Unmount_Wim(MountDir As String, commit As Boolean)
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/Unmount-Wim"
            .Arguments &= " /MountDir:"""
            .Arguments &= MountDir
            .Arguments &= """ /"
            If commit Then
                .Arguments &= "commit"
            Else
                .Arguments &= "discard"
            End If
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output
    End Function

    ''' <summary>
    ''' The index is inserted as given, without quotes, and /readonly is appended only when
    ''' read_only is True. For ("C:\a.wim", "1", "C:\mnt", True) the argument line is /Mount-Wim
    ''' /wimfile:"C:\a.wim" /index:1 /MountDir:"C:\mnt" /readonly.
    ''' </summary>
    Public Function proc_Mount_Wim(wimfile As String, index As String, MountDir As String, Optional read_only As Boolean = False)
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/Mount-Wim"
            .Arguments &= " /wimfile:"""
            .Arguments &= wimfile
            .Arguments &= """ /index:"
            .Arguments &= index
            .Arguments &= " /MountDir:"""
            .Arguments &= MountDir
            .Arguments &= """"
            If read_only Then
                .Arguments &= " /readonly"
            End If
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output
    End Function

    ''' <summary>
    ''' Sends /Remount-Wim for one quoted mount directory and returns the printed text.
    ''' </summary>
    Private Function proc_Remount_Wim(MountDir As String)
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/Remount-Wim"
            .Arguments &= " /MountDir:"""
            .Arguments &= MountDir
            .Arguments &= """"
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output
    End Function

    ''' <summary>
    ''' Takes no input: /Cleanup-Wim is sent on its own, with nothing naming a particular mount.
    ''' </summary>
    Private Function proc_Cleanup_Wim()
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = "dism.exe"
            .Arguments = "/Cleanup-Wim"
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output
    End Function

    ''' <summary>
    ''' Runs a tool with the arguments that WADK_cmd builds, such as imagex.exe with AppendImage.
    ''' </summary>
    Public Function proc_WADK_cmd(FileName As String, Arguments As String)
        ' Both the program name and the argument line are passed through unchanged, so any quoting
        ' of paths is up to the caller.
        Dim proc As New Process()


        With proc.StartInfo
            .RedirectStandardError = True
            .RedirectStandardOutput = True
            .UseShellExecute = False
            .CreateNoWindow = True
            .FileName = FileName
            .Arguments = Arguments
        End With

        proc.Start()
        Dim output As String = proc.StandardOutput.ReadToEnd()
        proc.WaitForExit()
        proc.Close()


        Return output
    End Function

    Private Function parse_MountedWimInfo(ByVal info As String)
        ' Regex.Matches treats "Image Index" as a literal pattern, since it holds no special
        ' characters. A count of 0 skips parsing and returns the Integer 0 instead of an empty
        ' list.
        If System.Text.RegularExpressions.Regex.Matches(info, "Image Index").Count > 0 Then
            Dim allInfo As New List(Of MountedImage)
            Dim f As New System.IO.StringReader(info)
            ' Peek returns -1 only once the StringReader has no characters left. The inner
            ' ReadLine calls advance the same reader, so each matched block is consumed in full
            ' before the loop tests again.
            While f.Peek <> -1
                ' Only the first field of each line is tested; the following four lines are taken
                ' by position as image file, index, read/write state and status. "Mount Dir :
                ' C:\mnt" splits to {"Mount Dir", "C:\mnt"}.
                Dim x() = Split(f.ReadLine(), " : ")
                If InStr(x(0), "Mount Dir") Then
                    Dim i As New MountedImage
                    i.MountedDir = x(1)
                    i.ImageFile = Split(f.ReadLine(), " : ")(1)
                    i.ImageIndex = Split(f.ReadLine(), " : ")(1)
                    i.MountedRW = Split(f.ReadLine(), " : ")(1)
                    i.Status = Split(f.ReadLine(), " : ")(1)
                    allInfo.Add(i)
                End If
            End While
            Return allInfo
        Else
            Return 0
        End If
    End Function

    Public Function parse_WimInfo(ByVal info As String)
        ' The guard needs the literal "Index :" somewhere in the text. Otherwise the Integer 0 is
        ' returned rather than a list.
        If System.Text.RegularExpressions.Regex.Matches(info, "Index :").Count > 0 Then
            Dim allInfo As New List(Of WimInfo)
            Dim f As New System.IO.StringReader(info)
            While f.Peek <> -1
                Dim x() = Split(f.ReadLine(), " : ")
                ' Any line whose key contains "Index" opens a record, and the three lines after it
                ' are read by position as name, description and size. The lines "Index : 1", "Name
                ' : Pro", "Description : Pro", "Size : 100 bytes" give a WimInfo with index "1",
                ' name "Pro", description "Pro" and size "100 bytes".
                If InStr(x(0), "Index") Then
                    Dim i As New WimInfo
                    i.index = x(1)
                    i.name = Split(f.ReadLine(), " : ")(1)
                    i.description = Split(f.ReadLine(), " : ")(1)
                    i.size = Split(f.ReadLine(), " : ")(1)
                    allInfo.Add(i)
                End If
            End While
            Return allInfo
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Unlike the two list parsers, this one has no guard: text with no matching keys still returns
    ''' an IndexInfo, with every property left as Nothing.
    ''' </summary>
    Private Function parse_IndexInfo(ByVal info As String)

        Dim i As New IndexInfo
        Dim f As New System.IO.StringReader(info)
        While f.Peek <> -1
            ' Select Case compares the whole key exactly, so a key with padding or different case
            ' matches no branch and its line is ignored. "Architecture : x64" splits to
            ' {"Architecture", "x64"} and sets architecture to "x64". If a key appears twice, the
            ' later line's value wins.
            Dim x() = Split(f.ReadLine(), " : ")
                Select Case x(0)
                    Case "Index"
                        i.index = x(1)
                    Case "Name"
                        i.name = x(1)
                    Case "Description"
                        i.description = x(1)
                    Case "Size"
                        i.size = x(1)
                    Case "Architecture"
                        i.architecture = x(1)
                    Case "Hal"
                        i.hal = x(1)
                    Case "Version"
                        i.version = x(1)
                    Case "ServicePack Build"
                        i.spBuild = x(1)
                    Case "ServicePack Level"
                        i.spLevel = x(1)
                    Case "Edition"
                        i.edition = x(1)
                    Case "Installation"
                        i.installation = x(1)
                    Case "ProductType"
                        i.productType = x(1)
                    Case "ProductSuite"
                        i.productSuite = x(1)
                    Case "System Root"
                        i.systemRoot = x(1)
                    Case "Directories"
                        i.directories = x(1)
                    Case "Files"
                        i.files = x(1)
                    Case "Created"
                        i.created = x(1)
                    Case "Modified"
                        i.modified = x(1)
                End Select
        End While
        Return i
    End Function


    ''' <summary>
    ''' Holds one mount entry exactly as printed, with every value kept as text, so ImageIndex holds
    ''' "1" rather than a number. As a structure it is copied on assignment, and changing a copy
    ''' leaves the list entry unchanged.
    ''' </summary>
    Private Structure MountedImage
        Private _mountedDir As String
        Public Property MountedDir() As String
            Get
                Return _mountedDir
            End Get
            Set(value As String)
                _mountedDir = value
            End Set
        End Property
        Private _imageFile As String
        Public Property ImageFile() As String
            Get
                Return _imageFile
            End Get
            Set(value As String)
                _imageFile = value
            End Set
        End Property
        Private _imageIndex As String
        Public Property ImageIndex() As String
            Get
                Return _imageIndex
            End Get
            Set(value As String)
                _imageIndex = value
            End Set
        End Property
        Private _mountedRW As String
        Public Property MountedRW() As String
            Get
                Return _mountedRW
            End Get
            Set(value As String)
                _mountedRW = value
            End Set
        End Property
        Private _status As String
        Public Property Status() As String
            Get
                Return _status
            End Get
            Set(value As String)
                _status = value
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' Holds the details of one image, with each property taken from the key of the same meaning in
    ''' parse_IndexInfo. No case there sets languages, so it stays Nothing after parsing.
    ''' </summary>
    Private Structure IndexInfo
        Private _index As String
        Public Property index() As String
            Get
                Return _index
            End Get
            Set(value As String)
                _index = value
            End Set
        End Property
        Private _name As String
        Public Property name() As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property
        Private _description As String
        Public Property description() As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property
        Private _size As String
        Public Property size() As String
            Get
                Return _size
            End Get
            Set(value As String)
                _size = value
            End Set
        End Property
        Private _architecture As String
        Public Property architecture() As String
            Get
                Return _architecture
            End Get
            Set(value As String)
                _architecture = value
            End Set
        End Property
        Private _hal As String
        Public Property hal() As String
            Get
                Return _hal
            End Get
            Set(value As String)
                _hal = value
            End Set
        End Property
        Private _version As String
        Public Property version() As String
            Get
                Return _version
            End Get
            Set(value As String)
                _version = value
            End Set
        End Property
        Private _spBuild As String
        Public Property spBuild() As String
            Get
                Return _spBuild
            End Get
            Set(value As String)
                _spBuild = value
            End Set
        End Property
        Private _spLevel As String
        Public Property spLevel() As String
            Get
                Return _spLevel
            End Get
            Set(value As String)
                _spLevel = value
            End Set
        End Property
        Private _edition As String
        Public Property edition() As String
            Get
                Return _edition
            End Get
            Set(value As String)
                _edition = value
            End Set
        End Property
        Private _installation As String
        Public Property installation() As String
            Get
                Return _installation
            End Get
            Set(value As String)
                _installation = value
            End Set
        End Property
        Private _productType As String
        Public Property productType() As String
            Get
                Return _productType
            End Get
            Set(value As String)
                _productType = value
            End Set
        End Property
        Private _productSuite As String
        Public Property productSuite() As String
            Get
                Return _productSuite
            End Get
            Set(value As String)
                _productSuite = value
            End Set
        End Property
        Private _systemRoot As String
        Public Property systemRoot() As String
            Get
                Return _systemRoot
            End Get
            Set(value As String)
                _systemRoot = value
            End Set
        End Property
        Private _directories As String
        Public Property directories() As String
            Get
                Return _directories
            End Get
            Set(value As String)
                _directories = value
            End Set
        End Property
        Private _files As String
        Public Property files() As String
            Get
                Return _files
            End Get
            Set(value As String)
                _files = value
            End Set
        End Property
        Private _created As String
        Public Property created() As String
            Get
                Return _created
            End Get
            Set(value As String)
                _created = value
            End Set
        End Property
        Private _modified As String
        Public Property modified() As String
            Get
                Return _modified
            End Get
            Set(value As String)
                _modified = value
            End Set
        End Property
        ''' <summary>
        ''' This field is an array reference, so copies of the structure share one array, and
        ''' element changes show through every copy.
        ''' </summary>
        Private _languages As String()
        Public Property languages() As String()
            Get
                Return _languages
            End Get
            Set(value As String())
                _languages = value
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' Holds one summary row, with the four values parse_WimInfo reads by position after each Index
    ''' line.
    ''' </summary>
    Private Structure WimInfo
        Private _index As String
        Public Property index() As String
            Get
                Return _index
            End Get
            Set(value As String)
                _index = value
            End Set
        End Property
        Private _name As String
        Public Property name() As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property
        Private _description As String
        Public Property description() As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property
        Private _size As String
        Public Property size() As String
            Get
                Return _size
            End Get
            Set(value As String)
                _size = value
            End Set
        End Property
    End Structure

    ''' <summary>
    ''' Carries the same five text properties as MountedImage, but as a class. Assigning an instance
    ''' shares the object rather than copying its values.
    ''' </summary>
    Public Class MountedImage2
        Public Property MountedDir() As String
            Get
                Return _mountedDir
            End Get
            Set(value As String)
                _mountedDir = value
            End Set
        End Property

        Public Property ImageFile() As String
            Get
                Return _imageFile
            End Get
            Set(value As String)
                _imageFile = value
            End Set
        End Property

        Public Property ImageIndex() As String
            Get
                Return _imageIndex
            End Get
            Set(value As String)
                _imageIndex = value
            End Set
        End Property

        Public Property MountedRW() As String
            Get
                Return _mountedRW
            End Get
            Set(value As String)
                _mountedRW = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return _status
            End Get
            Set(value As String)
                _status = value
            End Set
        End Property


        ''' <summary>
        ''' In Visual Basic the backing fields may be declared after the properties that use them;
        ''' declaration order has no effect.
        ''' </summary>
        Private _mountedDir As String

        Private _imageFile As String

        Private _imageIndex As String

        Private _mountedRW As String

        Private _status As String
    End Class

    ''' <summary>
    ''' Carries all nineteen properties of IndexInfo, languages included, rather than the four of
    ''' WimInfo. As a class, its instances are shared by reference when assigned.
    ''' </summary>
    Public Class WimInfo2

        Public Property index() As String
            Get
                Return _index
            End Get
            Set(value As String)
                _index = value
            End Set
        End Property

        Public Property name() As String
            Get
                Return _name
            End Get
            Set(value As String)
                _name = value
            End Set
        End Property

        Public Property description() As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property

        Public Property size() As String
            Get
                Return _size
            End Get
            Set(value As String)
                _size = value
            End Set
        End Property

        Public Property architecture() As String
            Get
                Return _architecture
            End Get
            Set(value As String)
                _architecture = value
            End Set
        End Property

        Public Property hal() As String
            Get
                Return _hal
            End Get
            Set(value As String)
                _hal = value
            End Set
        End Property

        Public Property version() As String
            Get
                Return _version
            End Get
            Set(value As String)
                _version = value
            End Set
        End Property

        Public Property spBuild() As String
            Get
                Return _spBuild
            End Get
            Set(value As String)
                _spBuild = value
            End Set
        End Property

        Public Property spLevel() As String
            Get
                Return _spLevel
            End Get
            Set(value As String)
                _spLevel = value
            End Set
        End Property

        Public Property edition() As String
            Get
                Return _edition
            End Get
            Set(value As String)
                _edition = value
            End Set
        End Property

        Public Property installation() As String
            Get
                Return _installation
            End Get
            Set(value As String)
                _installation = value
            End Set
        End Property

        Public Property productType() As String
            Get
                Return _productType
            End Get
            Set(value As String)
                _productType = value
            End Set
        End Property

        Public Property productSuite() As String
            Get
                Return _productSuite
            End Get
            Set(value As String)
                _productSuite = value
            End Set
        End Property

        Public Property systemRoot() As String
            Get
                Return _systemRoot
            End Get
            Set(value As String)
                _systemRoot = value
            End Set
        End Property

        Public Property directories() As String
            Get
                Return _directories
            End Get
            Set(value As String)
                _directories = value
            End Set
        End Property

        Public Property files() As String
            Get
                Return _files
            End Get
            Set(value As String)
                _files = value
            End Set
        End Property

        Public Property created() As String
            Get
                Return _created
            End Get
            Set(value As String)
                _created = value
            End Set
        End Property

        Public Property modified() As String
            Get
                Return _modified
            End Get
            Set(value As String)
                _modified = value
            End Set
        End Property

        Public Property languages() As String()
            Get
                Return _languages
            End Get
            Set(value As String())
                _languages = value
            End Set
        End Property


        ''' <summary>
        ''' Until set, each of these fields holds Nothing, languages included.
        ''' </summary>
        Private _index As String
        Private _name As String
        Private _description As String
        Private _size As String
        Private _architecture As String
        Private _hal As String
        Private _version As String
        Private _spBuild As String
        Private _spLevel As String
        Private _edition As String
        Private _installation As String
        Private _productType As String
        Private _productSuite As String
        Private _systemRoot As String
        Private _directories As String
        Private _files As String
        Private _created As String
        Private _modified As String
        Private _languages As String()
    End Class
End Module
