''' <summary>
''' Builds the main form through the Visual Basic application framework by reflection, shows it and
''' pumps messages, then checks its layout, visibility, images and icons, and that disposing it
''' disables the clipboard timer.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartOpensTheWholeMainWindowAndClosingStopsItsTimers()
        Dim app = brimeTix.My.MyProject.Application
        ' OnCreateMainForm is non-public, so it is invoked by reflection to create the form that
        ' the next line reads.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim form As brimeTix.MainForm = app.ApplicationContext.MainForm
        form.Show()
        ' DoEvents lets pending window messages run before the asserts.
        Application.DoEvents()

        Assert.Equal("نرم افزار ارتباط از دور کانتوسو - 14041012", form.Text)
        Assert.True(form.panelHost.Visible)
        Assert.Contains(form.lblYourID, form.panelHost.Controls.Cast(Of Control)())
        Assert.Contains(form.btnStartSharing, form.panelHost.Controls.Cast(Of Control)())
        Assert.True(form.panelChat.Visible)
        Assert.Contains(form.btnChatSend, form.panelChat.Controls.Cast(Of Control)())
        Assert.Equal("*"c, form.txtPass.PasswordChar)
        Assert.False(form.panelViewer.Visible)
        Assert.NotNull(form.picPaste.Image)
        Assert.NotNull(form.NotifyIcon1.Icon)
        ' A new Form carries the default icon, so this checks the main form has its own.
        Assert.NotSame(New Form().Icon, form.Icon)
        Assert.True(form.timClipBoard.Enabled)

        form.Dispose()
        Assert.False(form.timClipBoard.Enabled)
    End Sub
End Class
