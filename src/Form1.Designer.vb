<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.画像を開くOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.画像を閉じるCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ソフトの終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.オプションOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.画像表示形式IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.そのまま表示NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ウィンドウに合わせるWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報AToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.画像を開くOToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.画像を閉じるXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ImageOpenButton = New System.Windows.Forms.Button()
        Me.ImageCloseButton = New System.Windows.Forms.Button()
        Me.FileNameToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ShowModeToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.オプションOToolStripMenuItem, Me.バージョン情報AToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(704, 33)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.画像を開くOToolStripMenuItem, Me.画像を閉じるCToolStripMenuItem, Me.ToolStripMenuItem1, Me.ソフトの終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(94, 29)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '画像を開くOToolStripMenuItem
        '
        Me.画像を開くOToolStripMenuItem.Name = "画像を開くOToolStripMenuItem"
        Me.画像を開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.画像を開くOToolStripMenuItem.Size = New System.Drawing.Size(274, 30)
        Me.画像を開くOToolStripMenuItem.Text = "画像を開く(&O)"
        '
        '画像を閉じるCToolStripMenuItem
        '
        Me.画像を閉じるCToolStripMenuItem.Name = "画像を閉じるCToolStripMenuItem"
        Me.画像を閉じるCToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.画像を閉じるCToolStripMenuItem.Size = New System.Drawing.Size(274, 30)
        Me.画像を閉じるCToolStripMenuItem.Text = "画像を閉じる(&C)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(271, 6)
        '
        'ソフトの終了XToolStripMenuItem
        '
        Me.ソフトの終了XToolStripMenuItem.Name = "ソフトの終了XToolStripMenuItem"
        Me.ソフトの終了XToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ソフトの終了XToolStripMenuItem.Size = New System.Drawing.Size(274, 30)
        Me.ソフトの終了XToolStripMenuItem.Text = "ソフトの終了(&X)"
        '
        'オプションOToolStripMenuItem
        '
        Me.オプションOToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.画像表示形式IToolStripMenuItem})
        Me.オプションOToolStripMenuItem.Name = "オプションOToolStripMenuItem"
        Me.オプションOToolStripMenuItem.Size = New System.Drawing.Size(114, 29)
        Me.オプションOToolStripMenuItem.Text = "オプション(&O)"
        '
        '画像表示形式IToolStripMenuItem
        '
        Me.画像表示形式IToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.そのまま表示NToolStripMenuItem, Me.ウィンドウに合わせるWToolStripMenuItem})
        Me.画像表示形式IToolStripMenuItem.Name = "画像表示形式IToolStripMenuItem"
        Me.画像表示形式IToolStripMenuItem.Size = New System.Drawing.Size(219, 30)
        Me.画像表示形式IToolStripMenuItem.Text = "画像表示形式(&I)"
        '
        'そのまま表示NToolStripMenuItem
        '
        Me.そのまま表示NToolStripMenuItem.Checked = True
        Me.そのまま表示NToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.そのまま表示NToolStripMenuItem.Name = "そのまま表示NToolStripMenuItem"
        Me.そのまま表示NToolStripMenuItem.Size = New System.Drawing.Size(262, 30)
        Me.そのまま表示NToolStripMenuItem.Text = "そのまま表示(&N)"
        '
        'ウィンドウに合わせるWToolStripMenuItem
        '
        Me.ウィンドウに合わせるWToolStripMenuItem.Name = "ウィンドウに合わせるWToolStripMenuItem"
        Me.ウィンドウに合わせるWToolStripMenuItem.Size = New System.Drawing.Size(262, 30)
        Me.ウィンドウに合わせるWToolStripMenuItem.Text = "ウィンドウに合わせる(&W)"
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.バージョン情報AToolStripMenuItem1})
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(148, 29)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)"
        '
        'バージョン情報AToolStripMenuItem1
        '
        Me.バージョン情報AToolStripMenuItem1.Name = "バージョン情報AToolStripMenuItem1"
        Me.バージョン情報AToolStripMenuItem1.Size = New System.Drawing.Size(220, 30)
        Me.バージョン情報AToolStripMenuItem1.Text = "バージョン情報(&A)"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "ビットマップ(*.bmp;*.dib)|*.bmp;*.dib|JPEG(*.jpg;*.jpeg;*.jpe;*.jfif)|*.jpg;*.jpeg;*.jpe;*.jfif|GIF(*.gif)|*.gif|PNG(*.png)|*.png"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.画像を開くOToolStripMenuItem1, Me.画像を閉じるXToolStripMenuItem, Me.ToolStripMenuItem3})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(201, 70)
        '
        '画像を開くOToolStripMenuItem1
        '
        Me.画像を開くOToolStripMenuItem1.Name = "画像を開くOToolStripMenuItem1"
        Me.画像を開くOToolStripMenuItem1.Size = New System.Drawing.Size(200, 30)
        Me.画像を開くOToolStripMenuItem1.Text = "画像を開く(&O)..."
        '
        '画像を閉じるXToolStripMenuItem
        '
        Me.画像を閉じるXToolStripMenuItem.Name = "画像を閉じるXToolStripMenuItem"
        Me.画像を閉じるXToolStripMenuItem.Size = New System.Drawing.Size(200, 30)
        Me.画像を閉じるXToolStripMenuItem.Text = "画像を閉じる(&X)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(197, 6)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 33)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.AutoScrollMinSize = New System.Drawing.Size(200, 200)
        Me.SplitContainer1.Panel1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.FlowLayoutPanel1)
        Me.SplitContainer1.Size = New System.Drawing.Size(704, 519)
        Me.SplitContainer1.SplitterDistance = 450
        Me.SplitContainer1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.ImageOpenButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.ImageCloseButton)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(704, 65)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'ImageOpenButton
        '
        Me.ImageOpenButton.Location = New System.Drawing.Point(3, 3)
        Me.ImageOpenButton.Name = "ImageOpenButton"
        Me.ImageOpenButton.Size = New System.Drawing.Size(173, 59)
        Me.ImageOpenButton.TabIndex = 0
        Me.ImageOpenButton.Text = "画像を開く(&O)..."
        Me.ImageOpenButton.UseVisualStyleBackColor = True
        '
        'ImageCloseButton
        '
        Me.ImageCloseButton.Location = New System.Drawing.Point(182, 3)
        Me.ImageCloseButton.Name = "ImageCloseButton"
        Me.ImageCloseButton.Size = New System.Drawing.Size(173, 59)
        Me.ImageCloseButton.TabIndex = 1
        Me.ImageCloseButton.Text = "画像を閉じる(&C)"
        Me.ImageCloseButton.UseVisualStyleBackColor = True
        '
        'FileNameToolStripStatusLabel
        '
        Me.FileNameToolStripStatusLabel.Name = "FileNameToolStripStatusLabel"
        Me.FileNameToolStripStatusLabel.Size = New System.Drawing.Size(81, 25)
        Me.FileNameToolStripStatusLabel.Text = "こんにちは"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileNameToolStripStatusLabel, Me.ShowModeToolStripStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 552)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(704, 30)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ShowModeToolStripStatusLabel
        '
        Me.ShowModeToolStripStatusLabel.Name = "ShowModeToolStripStatusLabel"
        Me.ShowModeToolStripStatusLabel.Size = New System.Drawing.Size(182, 25)
        Me.ShowModeToolStripStatusLabel.Text = "表示モード:そのまま表示"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 582)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(600, 600)
        Me.Name = "Form1"
        Me.Text = "画像ビュアー ブルーライナー"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents オプションOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 画像を開くOToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents 画像を閉じるCToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripSeparator
    Friend WithEvents ソフトの終了XToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents 画像表示形式IToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents ImageOpenButton As Button
    Friend WithEvents ImageCloseButton As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents 画像を開くOToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents 画像を閉じるXToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripSeparator
    Friend WithEvents FileNameToolStripStatusLabel As ToolStripStatusLabel
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents そのまま表示NToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ウィンドウに合わせるWToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowModeToolStripStatusLabel As ToolStripStatusLabel
End Class
