<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.lnkVersion = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCopyRight = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lnkSupport = New System.Windows.Forms.LinkLabel()
        Me.lblProgramName = New System.Windows.Forms.Label()
        Me.cmdQuit = New System.Windows.Forms.Button()
        Me.LabelCompanyName = New System.Windows.Forms.Label()
        Me.lnkMail = New System.Windows.Forms.LinkLabel()
        Me.lnkSoftDiary = New System.Windows.Forms.LinkLabel()
        Me.lnkWeblog = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'lnkVersion
        '
        Me.lnkVersion.AutoSize = True
        Me.lnkVersion.Location = New System.Drawing.Point(84, 47)
        Me.lnkVersion.Name = "lnkVersion"
        Me.lnkVersion.Size = New System.Drawing.Size(27, 12)
        Me.lnkVersion.TabIndex = 30
        Me.lnkVersion.TabStop = True
        Me.lnkVersion.Text = "1.0.0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(126, 12)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "柔らかい手帳プロジェクト："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 12)
        Me.Label6.TabIndex = 28
        Me.Label6.Text = "Version："
        '
        'lblCopyRight
        '
        Me.lblCopyRight.AutoSize = True
        Me.lblCopyRight.Location = New System.Drawing.Point(84, 70)
        Me.lblCopyRight.Name = "lblCopyRight"
        Me.lblCopyRight.Size = New System.Drawing.Size(121, 12)
        Me.lblCopyRight.TabIndex = 27
        Me.lblCopyRight.Text = "EXAMPLE SOFT 2009-2010"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 12)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Copyright："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 12)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Weblog："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(49, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 12)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Mail："
        '
        'lnkSupport
        '
        Me.lnkSupport.AutoSize = True
        Me.lnkSupport.Location = New System.Drawing.Point(84, 91)
        Me.lnkSupport.Name = "lnkSupport"
        Me.lnkSupport.Size = New System.Drawing.Size(142, 12)
        Me.lnkSupport.TabIndex = 23
        Me.lnkSupport.TabStop = True
        Me.lnkSupport.Text = "http://support.example"
        '
        'lblProgramName
        '
        Me.lblProgramName.AutoSize = True
        Me.lblProgramName.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProgramName.Location = New System.Drawing.Point(9, 12)
        Me.lblProgramName.Name = "lblProgramName"
        Me.lblProgramName.Size = New System.Drawing.Size(156, 22)
        Me.lblProgramName.TabIndex = 22
        Me.lblProgramName.Text = "プログラム名称"
        '
        'cmdQuit
        '
        Me.cmdQuit.Location = New System.Drawing.Point(325, 208)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(75, 23)
        Me.cmdQuit.TabIndex = 21
        Me.cmdQuit.Text = "OK"
        Me.cmdQuit.UseVisualStyleBackColor = True
        '
        'LabelCompanyName
        '
        Me.LabelCompanyName.AutoSize = True
        Me.LabelCompanyName.Location = New System.Drawing.Point(31, 91)
        Me.LabelCompanyName.Name = "LabelCompanyName"
        Me.LabelCompanyName.Size = New System.Drawing.Size(50, 12)
        Me.LabelCompanyName.TabIndex = 20
        Me.LabelCompanyName.Text = "Support："
        '
        'lnkMail
        '
        Me.lnkMail.AutoSize = True
        Me.lnkMail.Location = New System.Drawing.Point(84, 114)
        Me.lnkMail.Name = "lnkMail"
        Me.lnkMail.Size = New System.Drawing.Size(125, 12)
        Me.lnkMail.TabIndex = 19
        Me.lnkMail.TabStop = True
        Me.lnkMail.Text = "support@mail.example"
        '
        'lnkSoftDiary
        '
        Me.lnkSoftDiary.AutoSize = True
        Me.lnkSoftDiary.Location = New System.Drawing.Point(84, 178)
        Me.lnkSoftDiary.Name = "lnkSoftDiary"
        Me.lnkSoftDiary.Size = New System.Drawing.Size(314, 12)
        Me.lnkSoftDiary.TabIndex = 18
        Me.lnkSoftDiary.TabStop = True
        Me.lnkSoftDiary.Text = "http://diary.example/blog.html"
        '
        'lnkWeblog
        '
        Me.lnkWeblog.AutoSize = True
        Me.lnkWeblog.Location = New System.Drawing.Point(84, 135)
        Me.lnkWeblog.Name = "lnkWeblog"
        Me.lnkWeblog.Size = New System.Drawing.Size(157, 12)
        Me.lnkWeblog.TabIndex = 17
        Me.lnkWeblog.TabStop = True
        Me.lnkWeblog.Text = "http://weblog.example"
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(413, 242)
        Me.Controls.Add(Me.lnkVersion)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblCopyRight)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lnkSupport)
        Me.Controls.Add(Me.lblProgramName)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.LabelCompanyName)
        Me.Controls.Add(Me.lnkMail)
        Me.Controls.Add(Me.lnkSoftDiary)
        Me.Controls.Add(Me.lnkWeblog)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAbout"
        Me.Text = "バージョン情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lnkVersion As System.Windows.Forms.LinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCopyRight As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnkSupport As System.Windows.Forms.LinkLabel
    Friend WithEvents lblProgramName As System.Windows.Forms.Label
    Friend WithEvents cmdQuit As System.Windows.Forms.Button
    Friend WithEvents LabelCompanyName As System.Windows.Forms.Label
    Friend WithEvents lnkMail As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkSoftDiary As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWeblog As System.Windows.Forms.LinkLabel

End Class
