<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransit
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtChar = New System.Windows.Forms.TextBox
        Me.btn2Code = New System.Windows.Forms.Button
        Me.btn2Char = New System.Windows.Forms.Button
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "漢字"
        '
        'txtChar
        '
        Me.txtChar.Location = New System.Drawing.Point(15, 41)
        Me.txtChar.Multiline = True
        Me.txtChar.Name = "txtChar"
        Me.txtChar.Size = New System.Drawing.Size(200, 300)
        Me.txtChar.TabIndex = 1
        '
        'btn2Code
        '
        Me.btn2Code.Location = New System.Drawing.Point(140, 12)
        Me.btn2Code.Name = "btn2Code"
        Me.btn2Code.Size = New System.Drawing.Size(75, 23)
        Me.btn2Code.TabIndex = 2
        Me.btn2Code.Text = "轉換"
        Me.btn2Code.UseVisualStyleBackColor = True
        '
        'btn2Char
        '
        Me.btn2Char.Location = New System.Drawing.Point(346, 12)
        Me.btn2Char.Name = "btn2Char"
        Me.btn2Char.Size = New System.Drawing.Size(75, 23)
        Me.btn2Char.TabIndex = 5
        Me.btn2Char.Text = "轉換"
        Me.btn2Char.UseVisualStyleBackColor = True
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(221, 41)
        Me.txtCode.Multiline = True
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(200, 300)
        Me.txtCode.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(221, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "編碼"
        '
        'frmTransit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 356)
        Me.Controls.Add(Me.btn2Char)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn2Code)
        Me.Controls.Add(Me.txtChar)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTransit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "編碼轉換"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtChar As System.Windows.Forms.TextBox
    Friend WithEvents btn2Code As System.Windows.Forms.Button
    Friend WithEvents btn2Char As System.Windows.Forms.Button
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
