Partial Class QuestionForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Multi_Choice_Panel As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Multi_Choice_Question_Label As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RightOrwrong_Panel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RightOrwrong_Question_Label As System.Windows.Forms.Label
    Friend WithEvents Results_Info_Panel As System.Windows.Forms.Panel
    Friend WithEvents resultNote_Label As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ProgInfoPanel As System.Windows.Forms.Panel
    Friend WithEvents ProgressConPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalQ_Label As System.Windows.Forms.Label
    Friend WithEvents CurrentQ_Label As System.Windows.Forms.Label
    Friend WithEvents ProgressBarPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Right_Anser_S_Back_Panel As System.Windows.Forms.Panel
    Friend WithEvents Right_Anser_Label As System.Windows.Forms.Label
    Friend WithEvents Right_Anser_PictureBox_R As System.Windows.Forms.PictureBox
    Friend WithEvents Right_Anser_PictureBox_L As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Wrong_Anser_S_Back_Panel As System.Windows.Forms.Panel
    Friend WithEvents Wrong_Anser_Label As System.Windows.Forms.Label
    Friend WithEvents Wrong_Anser_PictureBox_R As System.Windows.Forms.PictureBox
    Friend WithEvents Wrong_Anser_PictureBox_L As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents First_choice_S_Back_Panel As System.Windows.Forms.Panel
    Friend WithEvents First_choice_Label As System.Windows.Forms.Label
    Friend WithEvents First_choice_CharLabel As System.Windows.Forms.Label
    Friend WithEvents First_choice_PictureBox_R As System.Windows.Forms.PictureBox
    Friend WithEvents First_choice_PictureBox_L As System.Windows.Forms.PictureBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Second_choice_S_Back_Panel As System.Windows.Forms.Panel
    Friend WithEvents Second_choice_Label As System.Windows.Forms.Label
    Friend WithEvents Second_choice_CharLabel As System.Windows.Forms.Label
    Friend WithEvents Second_choice_PictureBox_R As System.Windows.Forms.PictureBox
    Friend WithEvents Second_choice_PictureBox_L As System.Windows.Forms.PictureBox
    Friend WithEvents Border_T_Panel As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Corner_TL_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Corner_DL_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Corner_DR_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Corner_TR_PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents Border_L_Panel As System.Windows.Forms.Panel

End Class
