Public Class frmMain
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadDrives()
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
