<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmTest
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTest))
        Me.lbK = New System.Windows.Forms.Label()
        Me.txtAnswer = New System.Windows.Forms.TextBox()
        Me.lbE = New System.Windows.Forms.Label()
        Me.btnAnswer = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Tm = New System.Windows.Forms.Timer(Me.components)
        Me.Pic1 = New System.Windows.Forms.PictureBox()
        Me.Pic2 = New System.Windows.Forms.PictureBox()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbK
        '
        Me.lbK.AutoSize = True
        Me.lbK.Location = New System.Drawing.Point(24, 34)
        Me.lbK.Name = "lbK"
        Me.lbK.Size = New System.Drawing.Size(38, 12)
        Me.lbK.TabIndex = 0
        Me.lbK.Text = "Label1"
        '
        'txtAnswer
        '
        Me.txtAnswer.Location = New System.Drawing.Point(110, 31)
        Me.txtAnswer.Name = "txtAnswer"
        Me.txtAnswer.Size = New System.Drawing.Size(125, 19)
        Me.txtAnswer.TabIndex = 1
        '
        'lbE
        '
        Me.lbE.AutoSize = True
        Me.lbE.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbE.ForeColor = System.Drawing.Color.Red
        Me.lbE.Location = New System.Drawing.Point(25, 13)
        Me.lbE.Name = "lbE"
        Me.lbE.Size = New System.Drawing.Size(39, 12)
        Me.lbE.TabIndex = 2
        Me.lbE.Text = "Oops!"
        Me.lbE.Visible = False
        '
        'btnAnswer
        '
        Me.btnAnswer.BackColor = System.Drawing.SystemColors.Control
        Me.btnAnswer.Location = New System.Drawing.Point(24, 64)
        Me.btnAnswer.Name = "btnAnswer"
        Me.btnAnswer.Size = New System.Drawing.Size(86, 24)
        Me.btnAnswer.TabIndex = 3
        Me.btnAnswer.Text = "解答"
        Me.btnAnswer.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(141, 64)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 24)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "やめる"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Tm
        '
        Me.Tm.Interval = 20000
        '
        'Pic1
        '
        Me.Pic1.Image = Global.漢検2級読み.My.Resources.Resources.ok
        Me.Pic1.Location = New System.Drawing.Point(24, 15)
        Me.Pic1.Name = "Pic1"
        Me.Pic1.Size = New System.Drawing.Size(126, 73)
        Me.Pic1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic1.TabIndex = 5
        Me.Pic1.TabStop = False
        Me.Pic1.Visible = False
        '
        'Pic2
        '
        Me.Pic2.Image = Global.漢検2級読み.My.Resources.Resources.ng1
        Me.Pic2.Location = New System.Drawing.Point(172, 2)
        Me.Pic2.Name = "Pic2"
        Me.Pic2.Size = New System.Drawing.Size(128, 115)
        Me.Pic2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pic2.TabIndex = 6
        Me.Pic2.TabStop = False
        Me.Pic2.Visible = False
        '
        'frmTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lime
        Me.ClientSize = New System.Drawing.Size(259, 118)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAnswer)
        Me.Controls.Add(Me.lbE)
        Me.Controls.Add(Me.txtAnswer)
        Me.Controls.Add(Me.lbK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTest"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "検定"
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbK As System.Windows.Forms.Label
    Friend WithEvents txtAnswer As System.Windows.Forms.TextBox
    Friend WithEvents lbE As System.Windows.Forms.Label
    Friend WithEvents btnAnswer As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Tm As System.Windows.Forms.Timer
    Friend WithEvents Pic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic2 As System.Windows.Forms.PictureBox

End Class
