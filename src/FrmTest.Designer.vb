<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmTest
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTest))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSee = New System.Windows.Forms.Label()
        Me.lblRes = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblNow = New System.Windows.Forms.Label()
        Me.lblPre = New System.Windows.Forms.Label()
        Me.LblLastSize = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LblTargetSize = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblAutoPos = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblRestart1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblRestart2 = New System.Windows.Forms.Label()
        Me.LblRestart3 = New System.Windows.Forms.Label()
        Me.LblRestart4 = New System.Windows.Forms.Label()
        Me.LblRestart5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 18)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "現在カーソル"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 18)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "前回カーソル"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "監視状態"
        '
        'lblSee
        '
        Me.lblSee.AutoSize = True
        Me.lblSee.Location = New System.Drawing.Point(98, 25)
        Me.lblSee.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblSee.Name = "lblSee"
        Me.lblSee.Size = New System.Drawing.Size(13, 18)
        Me.lblSee.TabIndex = 5
        Me.lblSee.Text = "-"
        '
        'lblRes
        '
        Me.lblRes.AutoSize = True
        Me.lblRes.Location = New System.Drawing.Point(98, 7)
        Me.lblRes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRes.Name = "lblRes"
        Me.lblRes.Size = New System.Drawing.Size(13, 18)
        Me.lblRes.TabIndex = 7
        Me.lblRes.Text = "-"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 7)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "再開可否"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 18)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "自動クリック"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(98, 45)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(13, 18)
        Me.lblTime.TabIndex = 8
        Me.lblTime.Text = "-"
        '
        'lblNow
        '
        Me.lblNow.AutoSize = True
        Me.lblNow.Location = New System.Drawing.Point(98, 64)
        Me.lblNow.Name = "lblNow"
        Me.lblNow.Size = New System.Drawing.Size(13, 18)
        Me.lblNow.TabIndex = 16
        Me.lblNow.Text = "-"
        '
        'lblPre
        '
        Me.lblPre.AutoSize = True
        Me.lblPre.Location = New System.Drawing.Point(98, 82)
        Me.lblPre.Name = "lblPre"
        Me.lblPre.Size = New System.Drawing.Size(13, 18)
        Me.lblPre.TabIndex = 17
        Me.lblPre.Text = "-"
        '
        'LblLastSize
        '
        Me.LblLastSize.AutoSize = True
        Me.LblLastSize.Location = New System.Drawing.Point(98, 100)
        Me.LblLastSize.Name = "LblLastSize"
        Me.LblLastSize.Size = New System.Drawing.Size(13, 18)
        Me.LblLastSize.TabIndex = 19
        Me.LblLastSize.Text = "-"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 18)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "直近サイズ"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 118)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 18)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "指定サイズ"
        '
        'LblTargetSize
        '
        Me.LblTargetSize.AutoSize = True
        Me.LblTargetSize.Location = New System.Drawing.Point(98, 118)
        Me.LblTargetSize.Name = "LblTargetSize"
        Me.LblTargetSize.Size = New System.Drawing.Size(13, 18)
        Me.LblTargetSize.TabIndex = 21
        Me.LblTargetSize.Text = "-"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(10, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 18)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "自動位置"
        '
        'LblAutoPos
        '
        Me.LblAutoPos.AutoSize = True
        Me.LblAutoPos.Location = New System.Drawing.Point(98, 136)
        Me.LblAutoPos.Name = "LblAutoPos"
        Me.LblAutoPos.Size = New System.Drawing.Size(13, 18)
        Me.LblAutoPos.TabIndex = 23
        Me.LblAutoPos.Text = "-"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(68, 18)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "再開位置①"
        '
        'LblRestart1
        '
        Me.LblRestart1.AutoSize = True
        Me.LblRestart1.Location = New System.Drawing.Point(98, 154)
        Me.LblRestart1.Name = "LblRestart1"
        Me.LblRestart1.Size = New System.Drawing.Size(13, 18)
        Me.LblRestart1.TabIndex = 25
        Me.LblRestart1.Text = "-"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 172)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 18)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "再開位置②"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(10, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 18)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "再開位置③"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 208)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(68, 18)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "再開位置④"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 225)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 18)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "再開位置⑤"
        '
        'LblRestart2
        '
        Me.LblRestart2.AutoSize = True
        Me.LblRestart2.Location = New System.Drawing.Point(98, 172)
        Me.LblRestart2.Name = "LblRestart2"
        Me.LblRestart2.Size = New System.Drawing.Size(13, 18)
        Me.LblRestart2.TabIndex = 30
        Me.LblRestart2.Text = "-"
        '
        'LblRestart3
        '
        Me.LblRestart3.AutoSize = True
        Me.LblRestart3.Location = New System.Drawing.Point(98, 190)
        Me.LblRestart3.Name = "LblRestart3"
        Me.LblRestart3.Size = New System.Drawing.Size(13, 18)
        Me.LblRestart3.TabIndex = 31
        Me.LblRestart3.Text = "-"
        '
        'LblRestart4
        '
        Me.LblRestart4.AutoSize = True
        Me.LblRestart4.Location = New System.Drawing.Point(98, 208)
        Me.LblRestart4.Name = "LblRestart4"
        Me.LblRestart4.Size = New System.Drawing.Size(13, 18)
        Me.LblRestart4.TabIndex = 32
        Me.LblRestart4.Text = "-"
        '
        'LblRestart5
        '
        Me.LblRestart5.AutoSize = True
        Me.LblRestart5.Location = New System.Drawing.Point(98, 226)
        Me.LblRestart5.Name = "LblRestart5"
        Me.LblRestart5.Size = New System.Drawing.Size(13, 18)
        Me.LblRestart5.TabIndex = 33
        Me.LblRestart5.Text = "-"
        '
        'FrmTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(222, 250)
        Me.Controls.Add(Me.LblRestart5)
        Me.Controls.Add(Me.LblRestart4)
        Me.Controls.Add(Me.LblRestart3)
        Me.Controls.Add(Me.LblRestart2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LblRestart1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LblAutoPos)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LblTargetSize)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LblLastSize)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblPre)
        Me.Controls.Add(Me.lblNow)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblRes)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblSee)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ぐるぐるスキッパー [試験]"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents lblSee As Label
    Friend WithEvents lblRes As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents lblTime As Label
    Friend WithEvents lblNow As Label
    Friend WithEvents lblPre As Label
    Friend WithEvents LblLastSize As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents LblTargetSize As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LblAutoPos As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents LblRestart1 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LblRestart2 As Label
    Friend WithEvents LblRestart3 As Label
    Friend WithEvents LblRestart4 As Label
    Friend WithEvents LblRestart5 As Label
End Class
