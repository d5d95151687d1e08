<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fVersionInfo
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
        Me.bOK = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lAppName = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lCopyright = New System.Windows.Forms.Label
        Me.lVersion = New System.Windows.Forms.Label
        Me.lWebsite = New System.Windows.Forms.LinkLabel
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bOK
        '
        Me.bOK.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bOK.Location = New System.Drawing.Point(64, 118)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 0
        Me.bOK.Text = "&OK"
        Me.bOK.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lAppName)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.lCopyright)
        Me.GroupBox1.Controls.Add(Me.lVersion)
        Me.GroupBox1.Controls.Add(Me.lWebsite)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(186, 106)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'lAppName
        '
        Me.lAppName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lAppName.Location = New System.Drawing.Point(46, 10)
        Me.lAppName.Name = "lAppName"
        Me.lAppName.Size = New System.Drawing.Size(130, 23)
        Me.lAppName.TabIndex = 1
        Me.lAppName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(8, 14)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'lCopyright
        '
        Me.lCopyright.Location = New System.Drawing.Point(8, 59)
        Me.lCopyright.Name = "lCopyright"
        Me.lCopyright.Size = New System.Drawing.Size(168, 18)
        Me.lCopyright.TabIndex = 3
        Me.lCopyright.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lVersion
        '
        Me.lVersion.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lVersion.Location = New System.Drawing.Point(46, 36)
        Me.lVersion.Name = "lVersion"
        Me.lVersion.Size = New System.Drawing.Size(130, 18)
        Me.lVersion.TabIndex = 2
        Me.lVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lWebsite
        '
        Me.lWebsite.Location = New System.Drawing.Point(8, 78)
        Me.lWebsite.Name = "lWebsite"
        Me.lWebsite.Size = New System.Drawing.Size(168, 18)
        Me.lWebsite.TabIndex = 4
        Me.lWebsite.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'fVersionInfo
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bOK
        Me.ClientSize = New System.Drawing.Size(204, 150)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fVersionInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "バージョン情報"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lAppName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lCopyright As System.Windows.Forms.Label
    Friend WithEvents lVersion As System.Windows.Forms.Label
    Friend WithEvents lWebsite As System.Windows.Forms.LinkLabel
End Class
