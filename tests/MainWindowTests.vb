''' <summary>
''' Clicking Splice and XML Report on the main window's menu opens both forms as visible MDI
''' children of the main window, which has to be an MDI container.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MenuOpensSpliceAndReportAsMdiChildren()
        Dim main As frmMain = MainWindow()
        Assert.True(main.IsMdiContainer)
        Messages(Sub() main.mnuSplice.PerformClick())
        main.mnuXMLReport.PerformClick()
        Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is frmSplice AndAlso f.Visible)
        Assert.Contains(main.MdiChildren, Function(f) TypeOf f Is frmXMLReport AndAlso f.Visible)
    End Sub

End Class
