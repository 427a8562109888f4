''' <summary>
''' Builds argument strings for image capture and append commands, and runs nothing itself. Each
''' function starts from an empty string and adds a leading-space-separated token for each required
''' value, then one for each optional value that was supplied. Path and text values are wrapped in
''' double quotes. Each result begins with a space, so the caller can append it directly after an
''' executable name.
''' </summary>
Module WADK_cmd
    ''' <summary>
    ''' Values after "/Append" are positional: capture directory, image file, name, then
    ''' description. For example, "a.wim", "C:\" and "X" give ` /Append "C:\\" "a.wim" "X"`.
    ''' </summary>
    Public Function AppendImage(ByVal ImageFile As String, ByVal CaptureDir As String, ByVal Name As String, Optional ByVal Description As String = Nothing, Optional ByVal ConfigFile As String = Nothing, Optional ByVal Bootable As Boolean = False, Optional ByVal CheckIntegrity As Boolean = False, Optional ByVal Verify As Boolean = False, Optional ByRef NoRpFix As Boolean = False)
        Dim WADKcom As String = ""
        WADKcom += " /Append "
        ' Trailing backslashes are doubled, so that a drive root such as "D:\" doesn't escape the closing quote.
        WADKcom += """" + System.Text.RegularExpressions.Regex.Replace(CaptureDir, "(\\+)$", "$1$1") + """"
        WADKcom += " "
        WADKcom += """" + ImageFile + """"
        WADKcom += " "
        WADKcom += """" + Name + """"
        ' In VB, Nothing compares equal to "", so an omitted or empty Description adds nothing.
        If Description <> "" Then
            WADKcom += " "
            WADKcom += """" + Description + """"
        End If
        If ConfigFile <> "" Then
            WADKcom += " /ConfigFile:"
            WADKcom += """" + ConfigFile + """"
        End If
        ' Flags are always emitted in this fixed order, whatever order the caller names them in.
        If Bootable = True Then
            WADKcom += " /Bootable"
        End If
        If CheckIntegrity = True Then
            WADKcom += " /CheckIntegrity"
        End If
        If Verify = True Then
            WADKcom += " /Verify"
        End If
        If NoRpFix = True Then
            WADKcom += " /NoRpFix"
        End If
        Return WADKcom
    End Function


    ''' <summary>
    ''' Unlike AppendImage, each value here is tagged with its own switch, such as /ImageFile: or
    ''' /CaptureDir:, rather than relying on position.
    ''' </summary>
    Public Function CaptureImage(ByVal ImageFile As String, ByVal CaptureDir As String, ByVal Name As String, Optional ByVal Description As String = Nothing, Optional ByVal ConfigFile As String = Nothing, Optional ByVal Compress As String = Nothing, Optional ByVal Bootable As Boolean = False, Optional ByVal CheckIntegrity As Boolean = False, Optional ByVal Verify As Boolean = False, Optional ByRef NoRpFix As Boolean = False)
        Dim WADKcom As String = ""
        WADKcom += " /ImageFile:"
        WADKcom += """" + ImageFile + """"
        WADKcom += " /CaptureDir:"
        ' Trailing backslashes are doubled, so that a drive root such as "D:\" doesn't escape the closing quote.
        WADKcom += """" + System.Text.RegularExpressions.Regex.Replace(CaptureDir, "(\\+)$", "$1$1") + """"
        WADKcom += " /Name:"
        WADKcom += """" + Name + """"
        If Description <> "" Then
            WADKcom += " /Description:"
            WADKcom += """" + Description + """"
        End If
        If ConfigFile <> "" Then
            WADKcom += " /ConfigFile:"
            WADKcom += """" + ConfigFile + """"
        End If
        ' The Compress value is appended exactly as given, without surrounding quotes.
        If Compress <> "" Then
            WADKcom += " /Compress:"
            WADKcom += Compress
        End If
        If Bootable = True Then
            WADKcom += " /Bootable"
        End If
        If CheckIntegrity = True Then
            WADKcom += " /CheckIntegrity"
        End If
        If Verify = True Then
            WADKcom += " /Verify"
        End If
        If NoRpFix = True Then
            WADKcom += " /NoRpFix"
        End If
        Return WADKcom
    End Function

End Module
