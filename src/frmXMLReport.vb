''' <summary>
''' Attaches itself as an MDI child of frmMain when it loads.
''' </summary>
Public Class frmXMLReport

    Private Sub frmXMLReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.MdiParent = frmMain

    End Sub
End Class
