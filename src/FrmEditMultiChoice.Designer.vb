<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditMultiChoice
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
        Me.Right_Anser = New System.Windows.Forms.TextBox()
        Me.Wrong_Anser = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Btn_Ok.Location = New System.Drawing.Point(296, 138)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(179, 33)
        Me.Btn_Ok.TabIndex = 4
        Me.Btn_Ok.Text = "موافق"
        Me.Btn_Ok.UseVisualStyleBackColor = True
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Btn_Cancel.Location = New System.Drawing.Point(111, 138)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(179, 33)
        Me.Btn_Cancel.TabIndex = 5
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
        Me.QuestionText.TabIndex = 1
        '
        'Right_Anser
        '
        Me.Right_Anser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Right_Anser.Location = New System.Drawing.Point(12, 65)
        Me.Right_Anser.Name = "Right_Anser"
        Me.Right_Anser.Size = New System.Drawing.Size(565, 20)
        Me.Right_Anser.TabIndex = 2
        '
        'Wrong_Anser
        '
        Me.Wrong_Anser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Wrong_Anser.Location = New System.Drawing.Point(12, 106)
        Me.Wrong_Anser.Name = "Wrong_Anser"
        Me.Wrong_Anser.Size = New System.Drawing.Size(565, 20)
        Me.Wrong_Anser.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(511, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "نص السؤال :"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(492, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "الإجابة الصحيحة :"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(507, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 13)
        Me.Label3.TabIndex = 50
        Me.Label3.Text = "الإجابة الخطأ :"
        '
        'FrmEditMultiChoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(589, 183)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Wrong_Anser)
        Me.Controls.Add(Me.Right_Anser)
        Me.Controls.Add(Me.QuestionText)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.Controls.Add(Me.Btn_Ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FrmEditMultiChoice"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سؤال متعدد الخيارات"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents QuestionText As System.Windows.Forms.TextBox
    Friend WithEvents Right_Anser As System.Windows.Forms.TextBox
    Friend WithEvents Wrong_Anser As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
