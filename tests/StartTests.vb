''' <summary>
''' Loading the main form must fill both disk lists with every logical drive, in system order,
''' backslash removed (for example "C:").
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoadListsEachDriveInBothDiskLists()
        Using form As New frmMain
            form.Show()
            Dim drives = Environment.GetLogicalDrives().Select(Function(d) d.Replace("\", "")).ToArray()
            Assert.Equal(drives, form.cmbdisk1.Items.Cast(Of String)())
            Assert.Equal(drives, form.cmbdisk2.Items.Cast(Of String)())
        End Using
    End Sub
End Class
