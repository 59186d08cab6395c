''' <summary>
''' Open and close are each handled twice, from the menu and from the buttons. Both copies must set
''' the same picture and label state.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' 終了処理呼び出し
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub ソフトの終了XToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ソフトの終了XToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 関連情報の表示
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub バージョン情報AToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles バージョン情報AToolStripMenuItem1.Click
        MessageBox.Show("画像ビュアー ブルーライナー" & "1.0",
            "バージョン情報",
            MessageBoxButtons.OK,
            MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' コントロールパネルから画像を開く
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub ImageOpenButton_Click(sender As Object, e As EventArgs) Handles ImageOpenButton.Click
        ' On Cancel the current image and file name label stay as they were.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox1.ImageLocation = OpenFileDialog1.FileName
            FileNameToolStripStatusLabel.Text = OpenFileDialog1.FileName
        End If

    End Sub
    ''' <summary>
    ''' コントロールパネルから画像を閉じる
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub ImageCloseButton_Click(sender As Object, e As EventArgs) Handles ImageCloseButton.Click
        ' Clearing the location and the label together keeps the status bar from naming a file
        ' that is no longer shown.
        PictureBox1.ImageLocation = ""
        FileNameToolStripStatusLabel.Text = ""
    End Sub
    ''' <summary>
    ''' メニューバーから画像を閉じる
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub 画像を閉じるCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 画像を閉じるCToolStripMenuItem.Click, 画像を閉じるXToolStripMenuItem.Click
        PictureBox1.ImageLocation = ""
        FileNameToolStripStatusLabel.Text = ""
    End Sub
    ''' <summary>
    ''' メニューバーから画像を開く
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub 画像を開くOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 画像を開くOToolStripMenuItem.Click, 画像を開くOToolStripMenuItem1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            PictureBox1.ImageLocation = OpenFileDialog1.FileName
            FileNameToolStripStatusLabel.Text = OpenFileDialog1.FileName
        End If
    End Sub
    ''' <summary>
    ''' 画像のサイズを調整せずに表示させる
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub そのまま表示NToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles そのまま表示NToolStripMenuItem.Click
        そのまま表示NToolStripMenuItem.CheckState = CheckState.Checked
        ウィンドウに合わせるWToolStripMenuItem.CheckState = CheckState.Unchecked
        ' Dock must be None so AutoSize can grow the box past the panel, where Panel1's AutoScroll
        ' then adds scroll bars; with Fill the box would stay the panel's size.
        PictureBox1.Dock = DockStyle.None
        ' This text must match the designer's initial label, since that mode starts checked.
        ShowModeToolStripStatusLabel.Text = "表示モード:そのまま表示"
        PictureBox1.SizeMode = PictureBoxSizeMode.AutoSize
    End Sub
    ''' <summary>
    ''' 画像のサイズをウィンドウに合わせる
    ''' </summary>
    ''' <param name="sender">The source of the event.</param>
    ''' <param name="e">The <see cref="EventArgs" /> instance containing the event data.</param>
    Private Sub ウィンドウに合わせるWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ウィンドウに合わせるWToolStripMenuItem.Click
        ウィンドウに合わせるWToolStripMenuItem.CheckState = CheckState.Checked
        そのまま表示NToolStripMenuItem.CheckState = CheckState.Unchecked
        ' Fill makes the box follow the panel's size, so StretchImage fits the image to the window
        ' without keeping its aspect ratio.
        PictureBox1.Dock = DockStyle.Fill
        ShowModeToolStripStatusLabel.Text = "表示モード:ウィンドウに合わせる"
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
    End Sub
End Class
