<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.grpKind = New System.Windows.Forms.GroupBox()
        Me.rdoRight = New System.Windows.Forms.RadioButton()
        Me.rdoLeft = New System.Windows.Forms.RadioButton()
        Me.rdoMid = New System.Windows.Forms.RadioButton()
        Me.lblString = New System.Windows.Forms.Label()
        Me.txtString = New System.Windows.Forms.TextBox()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.txtStart = New System.Windows.Forms.TextBox()
        Me.lblLen = New System.Windows.Forms.Label()
        Me.txtLen = New System.Windows.Forms.TextBox()
        Me.btnExe = New System.Windows.Forms.Button()
        Me.lblAftString = New System.Windows.Forms.Label()
        Me.txtAftString = New System.Windows.Forms.TextBox()
        Me.grpKind.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(150, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(259, 33)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "文字切り出しテスト"
        '
        'grpKind
        '
        Me.grpKind.Controls.Add(Me.rdoRight)
        Me.grpKind.Controls.Add(Me.rdoLeft)
        Me.grpKind.Controls.Add(Me.rdoMid)
        Me.grpKind.Location = New System.Drawing.Point(88, 63)
        Me.grpKind.Name = "grpKind"
        Me.grpKind.Size = New System.Drawing.Size(392, 48)
        Me.grpKind.TabIndex = 1
        Me.grpKind.TabStop = False
        Me.grpKind.Text = "切り出し方式"
        '
        'rdoRight
        '
        Me.rdoRight.AutoSize = True
        Me.rdoRight.Location = New System.Drawing.Point(279, 21)
        Me.rdoRight.Name = "rdoRight"
        Me.rdoRight.Size = New System.Drawing.Size(67, 16)
        Me.rdoRight.TabIndex = 2
        Me.rdoRight.Text = "RightBin"
        Me.rdoRight.UseVisualStyleBackColor = True
        '
        'rdoLeft
        '
        Me.rdoLeft.AutoSize = True
        Me.rdoLeft.Checked = True
        Me.rdoLeft.Location = New System.Drawing.Point(16, 20)
        Me.rdoLeft.Name = "rdoLeft"
        Me.rdoLeft.Size = New System.Drawing.Size(60, 16)
        Me.rdoLeft.TabIndex = 1
        Me.rdoLeft.TabStop = True
        Me.rdoLeft.Text = "LeftBin"
        Me.rdoLeft.UseVisualStyleBackColor = True
        '
        'rdoMid
        '
        Me.rdoMid.AutoSize = True
        Me.rdoMid.Location = New System.Drawing.Point(155, 20)
        Me.rdoMid.Name = "rdoMid"
        Me.rdoMid.Size = New System.Drawing.Size(58, 16)
        Me.rdoMid.TabIndex = 0
        Me.rdoMid.Text = "MidBin"
        Me.rdoMid.UseVisualStyleBackColor = True
        '
        'lblString
        '
        Me.lblString.AutoSize = True
        Me.lblString.Location = New System.Drawing.Point(89, 133)
        Me.lblString.Name = "lblString"
        Me.lblString.Size = New System.Drawing.Size(41, 12)
        Me.lblString.TabIndex = 2
        Me.lblString.Text = "文字列"
        '
        'txtString
        '
        Me.txtString.Location = New System.Drawing.Point(90, 152)
        Me.txtString.Name = "txtString"
        Me.txtString.Size = New System.Drawing.Size(153, 19)
        Me.txtString.TabIndex = 3
        '
        'lblStart
        '
        Me.lblStart.AutoSize = True
        Me.lblStart.Location = New System.Drawing.Point(258, 133)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.Size = New System.Drawing.Size(70, 12)
        Me.lblStart.TabIndex = 4
        Me.lblStart.Text = "切り出し開始"
        '
        'txtStart
        '
        Me.txtStart.Location = New System.Drawing.Point(260, 152)
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(46, 19)
        Me.txtStart.TabIndex = 5
        '
        'lblLen
        '
        Me.lblLen.AutoSize = True
        Me.lblLen.Location = New System.Drawing.Point(343, 133)
        Me.lblLen.Name = "lblLen"
        Me.lblLen.Size = New System.Drawing.Size(66, 12)
        Me.lblLen.TabIndex = 6
        Me.lblLen.Text = "切り出し長さ"
        '
        'txtLen
        '
        Me.txtLen.Location = New System.Drawing.Point(345, 152)
        Me.txtLen.Name = "txtLen"
        Me.txtLen.Size = New System.Drawing.Size(42, 19)
        Me.txtLen.TabIndex = 7
        '
        'btnExe
        '
        Me.btnExe.Location = New System.Drawing.Point(439, 151)
        Me.btnExe.Name = "btnExe"
        Me.btnExe.Size = New System.Drawing.Size(74, 19)
        Me.btnExe.TabIndex = 8
        Me.btnExe.Text = "切り出し"
        Me.btnExe.UseVisualStyleBackColor = True
        '
        'lblAftString
        '
        Me.lblAftString.AutoSize = True
        Me.lblAftString.Location = New System.Drawing.Point(90, 180)
        Me.lblAftString.Name = "lblAftString"
        Me.lblAftString.Size = New System.Drawing.Size(94, 12)
        Me.lblAftString.TabIndex = 9
        Me.lblAftString.Text = "切り出し後文字列"
        '
        'txtAftString
        '
        Me.txtAftString.Location = New System.Drawing.Point(89, 196)
        Me.txtAftString.Name = "txtAftString"
        Me.txtAftString.Size = New System.Drawing.Size(154, 19)
        Me.txtAftString.TabIndex = 10
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 224)
        Me.Controls.Add(Me.txtAftString)
        Me.Controls.Add(Me.lblAftString)
        Me.Controls.Add(Me.btnExe)
        Me.Controls.Add(Me.txtLen)
        Me.Controls.Add(Me.lblLen)
        Me.Controls.Add(Me.txtStart)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.txtString)
        Me.Controls.Add(Me.lblString)
        Me.Controls.Add(Me.grpKind)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmMain"
        Me.Text = "Test"
        Me.grpKind.ResumeLayout(False)
        Me.grpKind.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpKind As System.Windows.Forms.GroupBox
    Friend WithEvents rdoLeft As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMid As System.Windows.Forms.RadioButton
    Friend WithEvents rdoRight As System.Windows.Forms.RadioButton
    Friend WithEvents lblString As System.Windows.Forms.Label
    Friend WithEvents txtString As System.Windows.Forms.TextBox
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents txtStart As System.Windows.Forms.TextBox
    Friend WithEvents lblLen As System.Windows.Forms.Label
    Friend WithEvents txtLen As System.Windows.Forms.TextBox
    Friend WithEvents btnExe As System.Windows.Forms.Button
    Friend WithEvents lblAftString As System.Windows.Forms.Label
    Friend WithEvents txtAftString As System.Windows.Forms.TextBox

End Class
