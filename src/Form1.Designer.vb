<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.リセットToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.閉じるToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PName = New System.Windows.Forms.Label()
        Me.LabelG = New System.Windows.Forms.Label()
        Me.Life = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.設定ToolStripMenuItem, Me.リセットToolStripMenuItem, Me.閉じるToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.ShowItemToolTips = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(78, 70)
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(77, 22)
        Me.設定ToolStripMenuItem.Text = "設定"
        '
        'リセットToolStripMenuItem
        '
        Me.リセットToolStripMenuItem.Name = "リセットToolStripMenuItem"
        Me.リセットToolStripMenuItem.Size = New System.Drawing.Size(77, 22)
        Me.リセットToolStripMenuItem.Text = "リセット"
        '
        '閉じるToolStripMenuItem
        '
        Me.閉じるToolStripMenuItem.Name = "閉じるToolStripMenuItem"
        Me.閉じるToolStripMenuItem.Size = New System.Drawing.Size(77, 22)
        Me.閉じるToolStripMenuItem.Text = "閉じる"
        '
        'PName
        '
        Me.PName.AutoSize = True
        Me.PName.BackColor = System.Drawing.Color.Transparent
        Me.PName.Font = New System.Drawing.Font("メイリオ", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PName.ForeColor = System.Drawing.Color.White
        Me.PName.Location = New System.Drawing.Point(7, 10)
        Me.PName.Name = "PName"
        Me.PName.Size = New System.Drawing.Size(79, 31)
        Me.PName.TabIndex = 1
        Me.PName.Text = "Name"
        '
        'LabelG
        '
        Me.LabelG.AutoSize = True
        Me.LabelG.BackColor = System.Drawing.Color.Transparent
        Me.LabelG.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelG.ForeColor = System.Drawing.Color.White
        Me.LabelG.Location = New System.Drawing.Point(154, 13)
        Me.LabelG.Name = "LabelG"
        Me.LabelG.Size = New System.Drawing.Size(74, 20)
        Me.LabelG.TabIndex = 2
        Me.LabelG.Text = "ジェネラル"
        '
        'Life
        '
        Me.Life.AutoSize = True
        Me.Life.BackColor = System.Drawing.Color.Transparent
        Me.Life.Font = New System.Drawing.Font("メイリオ", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Life.ForeColor = System.Drawing.Color.White
        Me.Life.Location = New System.Drawing.Point(262, -1)
        Me.Life.Name = "Life"
        Me.Life.Size = New System.Drawing.Size(71, 52)
        Me.Life.TabIndex = 3
        Me.Life.Text = "40"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(278, 46)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(36, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "▼"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(330, 71)
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Life)
        Me.Controls.Add(Me.LabelG)
        Me.Controls.Add(Me.PName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "EDH Counter"
        Me.TopMost = True
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 閉じるToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PName As System.Windows.Forms.Label
    Friend WithEvents LabelG As System.Windows.Forms.Label
    Friend WithEvents Life As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents リセットToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
