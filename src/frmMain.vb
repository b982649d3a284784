Public Class frmMain

    Private Sub mnuSplice_Click(sender As Object, e As EventArgs) Handles mnuSplice.Click
        ShowChild(New frmSplice)
    End Sub

    Private Sub mnuXMLReport_Click(sender As Object, e As EventArgs) Handles mnuXMLReport.Click
        ShowChild(New frmXMLReport)
    End Sub

    ' MdiParent is set before Show; frmSplice and frmXMLReport set the same value in their Load.
    Private Sub ShowChild(ByVal child As Form)
        child.MdiParent = Me
        child.Show()
    End Sub
End Class
