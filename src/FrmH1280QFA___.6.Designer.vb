Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    Friend WithEvents TagCheckBox101 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel103 As System.Windows.Forms.Label
    Friend WithEvents MarkLabel102 As System.Windows.Forms.Label
    Friend WithEvents MarkLabel101 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox104 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox104 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel104 As System.Windows.Forms.Label
    Friend WithEvents txtC105 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox105 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel105 As System.Windows.Forms.Label
    Friend WithEvents txtC106 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox106 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel106 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox107 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox107 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel107 As System.Windows.Forms.Label
    Friend WithEvents CodeTextBox108 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox108 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel108 As System.Windows.Forms.Label
    Friend WithEvents txtC109 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox109 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel109 As System.Windows.Forms.Label
    Friend WithEvents txtC110 As NnsTextBox.NnsTextBox
    Friend WithEvents MarkCheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents TagCheckBox110 As System.Windows.Forms.CheckBox
    Friend WithEvents MarkLabel110 As System.Windows.Forms.Label
End Class
