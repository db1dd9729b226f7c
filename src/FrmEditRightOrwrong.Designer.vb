<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditRightOrwrong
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

    Private Sub InitializeComponent()
        Me.Btn_Ok = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.QuestionText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.IsCorrect = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Btn_Ok.Location = New System.Drawing.Point(296, 82)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(179, 33)
        Me.Btn_Ok.TabIndex = 3
        Me.Btn_Ok.Text = "موافق"
        Me.Btn_Ok.UseVisualStyleBackColor = True
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Btn_Cancel.Location = New System.Drawing.Point(111, 82)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(179, 33)
        Me.Btn_Cancel.TabIndex = 4
        Me.Btn_Cancel.Text = "إلغاء الأمر"
        Me.Btn_Cancel.UseVisualStyleBackColor = True
        '
        'QuestionText
        '
        Me.QuestionText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.QuestionText.Location = New System.Drawing.Point(12, 24)
        Me.QuestionText.Name = "QuestionText"
        Me.QuestionText.Size = New System.Drawing.Size(565, 20)
        Me.QuestionText.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(485, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "نص عبارة السؤال :"
        '
        'IsCorrect
        '
        Me.IsCorrect.AutoSize = True
        Me.IsCorrect.Location = New System.Drawing.Point(435, 50)
        Me.IsCorrect.Name = "IsCorrect"
        Me.IsCorrect.Size = New System.Drawing.Size(139, 17)
        Me.IsCorrect.TabIndex = 1
        Me.IsCorrect.Text = "هل هذة العبارة صحيحة ؟"
        Me.IsCorrect.UseVisualStyleBackColor = True
        '
        'FrmEditRightOrwrong
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 127)
        Me.ControlBox = False
        Me.Controls.Add(Me.IsCorrect)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.QuestionText)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_Ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmEditMultiChoice4444"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سؤال صح أو خطأ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents QuestionText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents IsCorrect As System.Windows.Forms.CheckBox
End Class
