<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmMain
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
        Me.ChkBeepSound = New System.Windows.Forms.CheckBox()
        Me.ChkCmSearch = New System.Windows.Forms.CheckBox()
        Me.ChkStandard = New System.Windows.Forms.CheckBox()
        Me.ChkDisableRotation = New System.Windows.Forms.CheckBox()
        Me.BtnTest = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ChkBeepSound
        '
        Me.ChkBeepSound.AutoSize = True
        Me.ChkBeepSound.Location = New System.Drawing.Point(12, 12)
        Me.ChkBeepSound.Name = "ChkBeepSound"
        Me.ChkBeepSound.Size = New System.Drawing.Size(75, 22)
        Me.ChkBeepSound.TabIndex = 0
        Me.ChkBeepSound.Text = "ビープ音"
        Me.ChkBeepSound.UseVisualStyleBackColor = True
        '
        'ChkCmSearch
        '
        Me.ChkCmSearch.AutoSize = True
        Me.ChkCmSearch.Location = New System.Drawing.Point(12, 38)
        Me.ChkCmSearch.Name = "ChkCmSearch"
        Me.ChkCmSearch.Size = New System.Drawing.Size(87, 22)
        Me.ChkCmSearch.TabIndex = 1
        Me.ChkCmSearch.Text = "サイズ確認"
        Me.ChkCmSearch.UseVisualStyleBackColor = True
        '
        'ChkStandard
        '
        Me.ChkStandard.AutoSize = True
        Me.ChkStandard.Location = New System.Drawing.Point(12, 64)
        Me.ChkStandard.Name = "ChkStandard"
        Me.ChkStandard.Size = New System.Drawing.Size(87, 22)
        Me.ChkStandard.TabIndex = 2
        Me.ChkStandard.Text = "標準サイズ"
        Me.ChkStandard.UseVisualStyleBackColor = True
        '
        'ChkDisableRotation
        '
        Me.ChkDisableRotation.AutoSize = True
        Me.ChkDisableRotation.Location = New System.Drawing.Point(12, 90)
        Me.ChkDisableRotation.Name = "ChkDisableRotation"
        Me.ChkDisableRotation.Size = New System.Drawing.Size(99, 22)
        Me.ChkDisableRotation.TabIndex = 3
        Me.ChkDisableRotation.Text = "回転操作無効"
        Me.ChkDisableRotation.UseVisualStyleBackColor = True
        '
        'BtnTest
        '
        Me.BtnTest.Location = New System.Drawing.Point(135, 86)
        Me.BtnTest.Name = "BtnTest"
        Me.BtnTest.Size = New System.Drawing.Size(75, 28)
        Me.BtnTest.TabIndex = 4
        Me.BtnTest.Text = "試験"
        Me.BtnTest.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(222, 124)
        Me.Controls.Add(Me.BtnTest)
        Me.Controls.Add(Me.ChkDisableRotation)
        Me.Controls.Add(Me.ChkStandard)
        Me.Controls.Add(Me.ChkCmSearch)
        Me.Controls.Add(Me.ChkBeepSound)
        Me.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ぐるぐるスキッパー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ChkBeepSound As CheckBox
    Friend WithEvents ChkCmSearch As CheckBox
    Friend WithEvents ChkStandard As CheckBox
    Friend WithEvents ChkDisableRotation As CheckBox
    Friend WithEvents BtnTest As Button
End Class
