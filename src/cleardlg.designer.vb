<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cleardlg
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.bhistory = New System.Windows.Forms.CheckBox
        Me.dhistory = New System.Windows.Forms.CheckBox
        Me.Shitory = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.cookis = New System.Windows.Forms.CheckBox
        Me.password = New System.Windows.Forms.CheckBox
        Me.discourse = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(59, 253)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(184, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(86, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "立即清理记录"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(104, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "立即清空以下项目："
        '
        'bhistory
        '
        Me.bhistory.AutoSize = True
        Me.bhistory.Location = New System.Drawing.Point(0, 20)
        Me.bhistory.Name = "bhistory"
        Me.bhistory.Size = New System.Drawing.Size(90, 16)
        Me.bhistory.TabIndex = 2
        Me.bhistory.Text = "浏览历史(&B)"
        Me.bhistory.UseVisualStyleBackColor = True
        '
        'dhistory
        '
        Me.dhistory.AutoSize = True
        Me.dhistory.Location = New System.Drawing.Point(0, 42)
        Me.dhistory.Name = "dhistory"
        Me.dhistory.Size = New System.Drawing.Size(90, 16)
        Me.dhistory.TabIndex = 3
        Me.dhistory.Text = "下载历史(&D)"
        Me.dhistory.UseVisualStyleBackColor = True
        '
        'Shitory
        '
        Me.Shitory.AutoSize = True
        Me.Shitory.Location = New System.Drawing.Point(0, 64)
        Me.Shitory.Name = "Shitory"
        Me.Shitory.Size = New System.Drawing.Size(174, 16)
        Me.Shitory.TabIndex = 4
        Me.Shitory.Text = "已保存的表单和搜索历史(&F)"
        Me.Shitory.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(0, 86)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(90, 16)
        Me.CheckBox4.TabIndex = 5
        Me.CheckBox4.Text = "高速缓存(&A)"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'cookis
        '
        Me.cookis.AutoSize = True
        Me.cookis.Location = New System.Drawing.Point(0, 108)
        Me.cookis.Name = "cookis"
        Me.cookis.Size = New System.Drawing.Size(66, 16)
        Me.cookis.TabIndex = 6
        Me.cookis.Text = "ccookis"
        Me.cookis.UseVisualStyleBackColor = True
        '
        'password
        '
        Me.password.AutoSize = True
        Me.password.Location = New System.Drawing.Point(0, 130)
        Me.password.Name = "password"
        Me.password.Size = New System.Drawing.Size(114, 16)
        Me.password.TabIndex = 7
        Me.password.Text = "已保存的密码(&P)"
        Me.password.UseVisualStyleBackColor = True
        '
        'discourse
        '
        Me.discourse.AutoSize = True
        Me.discourse.Location = New System.Drawing.Point(0, 152)
        Me.discourse.Name = "discourse"
        Me.discourse.Size = New System.Drawing.Size(138, 16)
        Me.discourse.TabIndex = 8
        Me.discourse.Text = "已通过验证的会话(&S)"
        Me.discourse.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.discourse)
        Me.GroupBox1.Controls.Add(Me.bhistory)
        Me.GroupBox1.Controls.Add(Me.dhistory)
        Me.GroupBox1.Controls.Add(Me.password)
        Me.GroupBox1.Controls.Add(Me.Shitory)
        Me.GroupBox1.Controls.Add(Me.cookis)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(39, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(177, 171)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(4, 223)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox1.TabIndex = 10
        Me.CheckBox1.Text = "退出时清理浏览器记录"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'cleardlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(255, 291)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cleardlg"
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "清理浏览器记录"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bhistory As System.Windows.Forms.CheckBox
    Friend WithEvents dhistory As System.Windows.Forms.CheckBox
    Friend WithEvents Shitory As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents cookis As System.Windows.Forms.CheckBox
    Friend WithEvents password As System.Windows.Forms.CheckBox
    Friend WithEvents discourse As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox

End Class
