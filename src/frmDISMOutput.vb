''' <summary>
''' Scrolls tbCMDOutput to its end when the form loads and whenever UpdateText is called.
''' </summary>
Public Class frmDISMOutput

    Private Sub frmDISMOutput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        UpdateText()
    End Sub
    Public Sub UpdateText()
        tbCMDOutput.SelectionStart = tbCMDOutput.Text.Length
        tbCMDOutput.ScrollToCaret()
    End Sub
End Class
