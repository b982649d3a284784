Public Class frmMain

    ' The child's MdiParent is set before Show; frmSplice and frmXMLReport set the same value in
    ' their Load.
    Private Sub mnuSplice_Click(sender As Object, e As EventArgs) Handles mnuSplice.Click
        Dim child As New frmSplice
        child.MdiParent = Me
        child.Show()
    End Sub

    Private Sub mnuXMLReport_Click(sender As Object, e As EventArgs) Handles mnuXMLReport.Click
        Dim child As New frmXMLReport
        child.MdiParent = Me
        child.Show()
    End Sub
End Class
