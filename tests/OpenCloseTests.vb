Imports System.Drawing
Imports System.IO

Public Class OpenCloseTests
    Implements IDisposable

    ''' <summary>
    ''' A random name in the temp folder keeps each test instance's picture apart, and Dispose
    ''' deletes it.
    ''' </summary>
    ReadOnly picture As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".png")
    ReadOnly form As New Form1()

    Sub New()
        ' A blank 30 by 20 bitmap gives AssertShown a size it can recognise.
        Using bitmap As New Bitmap(30, 20)
            bitmap.Save(picture, Imaging.ImageFormat.Png)
        End Using
        form.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(picture)
    End Sub

    ''' <summary>Chooses the test's picture in the dialog that openAction raises, or cancels it.</summary>
    Sub Open(openAction As Action, Optional accept As Boolean = True)
        ' Presetting FileName on the form's own dialog means accepting it picks the test picture
        ' without typing.
        form.OpenFileDialog1.FileName = picture
        ' NotNull fails the test if openAction opened no dialog at all.
        Assert.NotNull(Answer(form, accept, openAction))
    End Sub

    Sub AssertShown()
        Assert.Equal(New Size(30, 20), form.PictureBox1.Image.Size)
        Assert.Equal(picture, form.FileNameToolStripStatusLabel.Text)
    End Sub

    ''' <summary>Opens the test's picture through openAction, then closes it through closeAction.</summary>
    Sub OpenThenClose(openAction As Action, closeAction As Action)
        Open(openAction)
        AssertShown()
        closeAction()
        Assert.Null(form.PictureBox1.Image)
        ' Closing must clear the image and reset the file-name label to an empty string.
        Assert.Equal("", form.FileNameToolStripStatusLabel.Text)
    End Sub

    <Fact>
    Sub ButtonOpensAndCloses()
        OpenThenClose(AddressOf form.ImageOpenButton.PerformClick, AddressOf form.ImageCloseButton.PerformClick)
    End Sub

    <Fact>
    Sub MenuOpensAndCloses()
        OpenThenClose(AddressOf form.画像を開くOToolStripMenuItem.PerformClick, AddressOf form.画像を閉じるCToolStripMenuItem.PerformClick)
    End Sub

    <Fact>
    Sub PictureAreaContextMenuOpensAndCloses()
        ' The context menu items are clicked directly, so this checks that the menu is really
        ' attached to the picture panel.
        Assert.Same(form.ContextMenuStrip1, form.SplitContainer1.Panel1.ContextMenuStrip)
        OpenThenClose(AddressOf form.画像を開くOToolStripMenuItem1.PerformClick, AddressOf form.画像を閉じるXToolStripMenuItem.PerformClick)
    End Sub

    <Fact>
    Sub CancelKeepsPictureAndLabel()
        Open(AddressOf form.画像を開くOToolStripMenuItem.PerformClick)
        ' Cancelling a second open must leave the first picture and its label in place.
        Open(AddressOf form.ImageOpenButton.PerformClick, accept:=False)
        AssertShown()
    End Sub
End Class
