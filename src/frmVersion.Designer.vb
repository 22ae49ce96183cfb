<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVersion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVersion))
        Me.lbMailAddress = New System.Windows.Forms.Label()
        Me.llbHomePage = New System.Windows.Forms.LinkLabel()
        Me.btClose = New System.Windows.Forms.Button()
        Me.lbLine = New System.Windows.Forms.Label()
        Me.lbCopyright = New System.Windows.Forms.Label()
        Me.lbAppName = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbMailAddress
        '
        Me.lbMailAddress.AutoSize = True
        Me.lbMailAddress.Location = New System.Drawing.Point(16, 132)
        Me.lbMailAddress.Name = "lbMailAddress"
        Me.lbMailAddress.Size = New System.Drawing.Size(115, 12)
        Me.lbMailAddress.TabIndex = 17
        Me.lbMailAddress.Text = "author@mail.example"
        '
        'llbHomePage
        '
        Me.llbHomePage.AutoSize = True
        Me.llbHomePage.Location = New System.Drawing.Point(16, 113)
        Me.llbHomePage.Name = "llbHomePage"
        Me.llbHomePage.Size = New System.Drawing.Size(178, 12)
        Me.llbHomePage.TabIndex = 13
        Me.llbHomePage.TabStop = True
        Me.llbHomePage.Text = "http://www.homepage.example/"
        '
        'btClose
        '
        Me.btClose.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btClose.Location = New System.Drawing.Point(214, 115)
        Me.btClose.Name = "btClose"
        Me.btClose.Size = New System.Drawing.Size(57, 30)
        Me.btClose.TabIndex = 12
        Me.btClose.Text = "閉じる"
        Me.btClose.UseVisualStyleBackColor = True
        '
        'lbLine
        '
        Me.lbLine.AutoSize = True
        Me.lbLine.Location = New System.Drawing.Point(19, 96)
        Me.lbLine.Name = "lbLine"
        Me.lbLine.Size = New System.Drawing.Size(251, 12)
        Me.lbLine.TabIndex = 16
        Me.lbLine.Text = "-----------------------------------------"
        '
        'lbCopyright
        '
        Me.lbCopyright.AutoSize = True
        Me.lbCopyright.Font = New System.Drawing.Font("メイリオ", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbCopyright.Location = New System.Drawing.Point(60, 71)
        Me.lbCopyright.Name = "lbCopyright"
        Me.lbCopyright.Size = New System.Drawing.Size(169, 17)
        Me.lbCopyright.TabIndex = 15
        Me.lbCopyright.Text = "Copyright (C) 2021　山田太郎"
        '
        'lbAppName
        '
        Me.lbAppName.AutoSize = True
        Me.lbAppName.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbAppName.Location = New System.Drawing.Point(109, 26)
        Me.lbAppName.Name = "lbAppName"
        Me.lbAppName.Size = New System.Drawing.Size(103, 23)
        Me.lbAppName.TabIndex = 14
        Me.lbAppName.Text = "IVS検索 4.10"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(62, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(40, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'frmVersion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(291, 163)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lbMailAddress)
        Me.Controls.Add(Me.llbHomePage)
        Me.Controls.Add(Me.btClose)
        Me.Controls.Add(Me.lbLine)
        Me.Controls.Add(Me.lbCopyright)
        Me.Controls.Add(Me.lbAppName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVersion"
        Me.Text = "IVS検索 4.10 について"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbMailAddress As System.Windows.Forms.Label
    Friend WithEvents llbHomePage As System.Windows.Forms.LinkLabel
    Friend WithEvents btClose As System.Windows.Forms.Button
    Friend WithEvents lbLine As System.Windows.Forms.Label
    Friend WithEvents lbCopyright As System.Windows.Forms.Label
    Friend WithEvents lbAppName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
