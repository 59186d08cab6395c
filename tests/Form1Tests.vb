''' <summary>
''' Drives Form1 through its menu items and checks the window title, status labels, picture box
''' layout and the version message box. xUnit builds a new instance per test, so each test starts
''' from a freshly shown form, and Dispose tears it down afterwards. The version test uses Answer to
''' press the message box's OK button while the click is still running.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ReadOnly form As New Form1()

    Sub New()
        form.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Sub StartShowsTitleAndStatusBar()
        Assert.Equal("画像ビュアー ブルーライナー", form.Text)
        Assert.Equal("こんにちは", form.FileNameToolStripStatusLabel.Text)
        Assert.Equal("表示モード:そのまま表示", form.ShowModeToolStripStatusLabel.Text)
    End Sub

    <Fact>
    Sub DisplayModeSwitchesBetweenFitAndActualSize()
        ' Both directions are checked so each item is seen to uncheck the other and to change dock
        ' and size mode together.
        form.ウィンドウに合わせるWToolStripMenuItem.PerformClick()
        Assert.True(form.ウィンドウに合わせるWToolStripMenuItem.Checked)
        Assert.False(form.そのまま表示NToolStripMenuItem.Checked)
        Assert.Equal(DockStyle.Fill, form.PictureBox1.Dock)
        Assert.Equal(PictureBoxSizeMode.StretchImage, form.PictureBox1.SizeMode)
        Assert.Equal("表示モード:ウィンドウに合わせる", form.ShowModeToolStripStatusLabel.Text)

        form.そのまま表示NToolStripMenuItem.PerformClick()
        Assert.True(form.そのまま表示NToolStripMenuItem.Checked)
        Assert.False(form.ウィンドウに合わせるWToolStripMenuItem.Checked)
        Assert.Equal(DockStyle.None, form.PictureBox1.Dock)
        Assert.Equal(PictureBoxSizeMode.AutoSize, form.PictureBox1.SizeMode)
        Assert.Equal("表示モード:そのまま表示", form.ShowModeToolStripStatusLabel.Text)
    End Sub

    <Fact>
    Sub VersionShowsMessageBoxThatOkCloses()
        ' A Nothing title here would mean the click opened no message box.
        Dim title = Answer(form, True, AddressOf form.バージョン情報AToolStripMenuItem1.PerformClick)
        Assert.Equal("バージョン情報", title)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text = "バージョン情報")
    End Sub

    <Fact>
    Sub QuitClosesTheWindow()
        form.ソフトの終了XToolStripMenuItem.PerformClick()
        ' The form counts as disposed only if quitting closed it rather than hiding it.
        Assert.True(form.IsDisposed)
    End Sub
End Class
