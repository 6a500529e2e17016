<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtboxLen = New System.Windows.Forms.TextBox()
        Me.lblShow = New System.Windows.Forms.Label()
        Me.grpboxTurn = New System.Windows.Forms.GroupBox()
        Me.radbtnyard = New System.Windows.Forms.RadioButton()
        Me.radbtnfoot = New System.Windows.Forms.RadioButton()
        Me.radbtninch = New System.Windows.Forms.RadioButton()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.grpboxTurn.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("新細明體", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(74, 9)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(225, 35)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "長度單位換算"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "請輸入長度：(單位公分Cm)"
        '
        'txtboxLen
        '
        Me.txtboxLen.Location = New System.Drawing.Point(86, 92)
        Me.txtboxLen.Name = "txtboxLen"
        Me.txtboxLen.Size = New System.Drawing.Size(137, 22)
        Me.txtboxLen.TabIndex = 2
        '
        'lblShow
        '
        Me.lblShow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShow.Location = New System.Drawing.Point(14, 140)
        Me.lblShow.Name = "lblShow"
        Me.lblShow.Size = New System.Drawing.Size(209, 39)
        Me.lblShow.TabIndex = 3
        Me.lblShow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpboxTurn
        '
        Me.grpboxTurn.Controls.Add(Me.radbtnyard)
        Me.grpboxTurn.Controls.Add(Me.radbtnfoot)
        Me.grpboxTurn.Controls.Add(Me.radbtninch)
        Me.grpboxTurn.Location = New System.Drawing.Point(244, 66)
        Me.grpboxTurn.Name = "grpboxTurn"
        Me.grpboxTurn.Size = New System.Drawing.Size(119, 113)
        Me.grpboxTurn.TabIndex = 4
        Me.grpboxTurn.TabStop = False
        Me.grpboxTurn.Text = "轉換成"
        '
        'radbtnyard
        '
        Me.radbtnyard.AutoSize = True
        Me.radbtnyard.Location = New System.Drawing.Point(16, 85)
        Me.radbtnyard.Name = "radbtnyard"
        Me.radbtnyard.Size = New System.Drawing.Size(66, 16)
        Me.radbtnyard.TabIndex = 8
        Me.radbtnyard.TabStop = True
        Me.radbtnyard.Text = "碼(Yard)"
        Me.radbtnyard.UseVisualStyleBackColor = True
        '
        'radbtnfoot
        '
        Me.radbtnfoot.AutoSize = True
        Me.radbtnfoot.Location = New System.Drawing.Point(16, 52)
        Me.radbtnfoot.Name = "radbtnfoot"
        Me.radbtnfoot.Size = New System.Drawing.Size(76, 16)
        Me.radbtnfoot.TabIndex = 7
        Me.radbtnfoot.TabStop = True
        Me.radbtnfoot.Text = "英呎(Foot)"
        Me.radbtnfoot.UseVisualStyleBackColor = True
        '
        'radbtninch
        '
        Me.radbtninch.AutoSize = True
        Me.radbtninch.Location = New System.Drawing.Point(16, 19)
        Me.radbtninch.Name = "radbtninch"
        Me.radbtninch.Size = New System.Drawing.Size(76, 16)
        Me.radbtninch.TabIndex = 6
        Me.radbtninch.TabStop = True
        Me.radbtninch.Text = "英吋(Inch)"
        Me.radbtninch.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(276, 194)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(87, 24)
        Me.btnEnd.TabIndex = 5
        Me.btnEnd.Text = "結束"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 235)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.grpboxTurn)
        Me.Controls.Add(Me.lblShow)
        Me.Controls.Add(Me.txtboxLen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.grpboxTurn.ResumeLayout(False)
        Me.grpboxTurn.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtboxLen As System.Windows.Forms.TextBox
    Friend WithEvents lblShow As System.Windows.Forms.Label
    Friend WithEvents grpboxTurn As System.Windows.Forms.GroupBox
    Friend WithEvents radbtnyard As System.Windows.Forms.RadioButton
    Friend WithEvents radbtnfoot As System.Windows.Forms.RadioButton
    Friend WithEvents radbtninch As System.Windows.Forms.RadioButton
    Friend WithEvents btnEnd As System.Windows.Forms.Button

End Class
