''' <summary>
''' Test helper: opens the splice form as a user does, from the program's own main window, and
''' answers each message box that shows while an action runs, keeping its text.
''' </summary>
Module Ui

    Function MainWindow() As frmMain
        ' RetrievePropertiesXML reads its tables under the working directory, as the program does
        ' when started from its build folder.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim main As frmMain = Global.ConnectionSuite.My.MyProject.Forms.frmMain
        main.Show()
        Return main
    End Function

    Function OpenSplice() As frmSplice
        Dim main As frmMain = MainWindow()
        Messages(Sub() main.mnuSplice.PerformClick())
        Return main.MdiChildren.OfType(Of frmSplice)().Last()
    End Function

    ' Raises Leave on a box, as moving the focus away from it does.
    Sub LeaveBox(ByVal box As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Function Messages(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                        texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

End Module
