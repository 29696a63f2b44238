<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above runs tests one at a time, which these classes need because they
''' share the default proxy and the working folder.
''' </summary>
Public Class WindowTests

    ' Makes the application's main form the way the program's start does.
    Private Class ProgramStart
        Inherits Global.PADOBASRUB.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected, so this subclass calls it and returns the MainForm that
        ''' it sets.
        ''' </summary>
        Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    Private Shared Function StripButton(window As Form, name As String) As ToolStripItem
        ' The window buttons are items of the ToolStrip named WindowControlBox.
        Return CType(window.Controls("WindowControlBox"), ToolStrip).Items(name)
    End Function

    <Fact>
    Sub TheApplicationMakesPADOBASRUBItsMainForm()
        Assert.IsType(Of Global.PADOBASRUB.PADOBASRUB)(New ProgramStart().CreatedMainForm())
    End Sub

    <Fact>
    Sub InfoOpensTheInfoBoxShowingTheVersion()
        Dim main As New Global.PADOBASRUB.PADOBASRUB()
        main.Show()
        main.Info.PerformClick()
        ' Clicking Info must show the default InfoBox instance from My.Forms, not a new one.
        Dim info = Global.PADOBASRUB.My.Forms.InfoBox
        Assert.True(info.Visible)
        Assert.Equal("1.0.0", info.VersionText.Text)
        info.Close()
        main.Close()
    End Sub

    <Fact>
    Sub MinimizeWindowMinimizesAndCloseWindowClosesEitherWindow()
        For Each window As Form In {New Global.PADOBASRUB.PADOBASRUB(), New InfoBox()}
            window.Show()
            StripButton(window, "MinimizeWindow").PerformClick()
            ' The window manager minimizes the window a moment later.
            Assert.True(Threading.SpinWait.SpinUntil(
                Function()
                    ' DoEvents processes pending messages so the change in window state can be
                    ' seen.
                    Application.DoEvents()
                    Return window.WindowState = FormWindowState.Minimized
                End Function, 5000))
            StripButton(window, "CloseWindow").PerformClick()
            ' Closing a form shown without a parent disposes it.
            Assert.True(window.IsDisposed)
        Next
    End Sub

End Class
