' Defines a Windows Forms window for a question screen. Its fields hold panels, layout panels,
' picture boxes and a button, including five star images, three true and three false marks, and
' percentage images. Every control field is declared WithEvents, so event handlers can attach to
' them through Handles clauses. The form also carries an untyped reference to another object and
' an integer counter. Its Dispose override releases the component container before the base form
' cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class QuestionForm
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach these controls directly.
    ''' </summary>
    Friend WithEvents Border_D_Panel As System.Windows.Forms.Panel
    Friend WithEvents Border_R_Panel As System.Windows.Forms.Panel
    Friend WithEvents PanelCcontrols As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Exit_Button_Panle As System.Windows.Forms.Panel
    Friend WithEvents Numbers_FlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Percentage_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Figure3_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ResultContainerPanel As System.Windows.Forms.Panel
    Friend WithEvents Figure1_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PercentageInfo_TableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Smile_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Figure2_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Stars_FlowLayoutPanel As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Star1_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Star2_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Star3_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Star4_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Star5_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TruePictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FalsePictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents FalsePictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents FalsePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TruePictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents TruePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Typed as Object, so member calls on it are late-bound and checked only at run time.
    ''' </summary>
    Friend ParentClass As Object
    ''' <summary>
    ''' Starts at zero, as every Integer field does, until code assigns it.
    ''' </summary>
    Private Counter As Integer

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, not from finalization,
            ' and only if it was ever created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form still runs its own cleanup even when disposing
            ' the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
