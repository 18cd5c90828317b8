Partial Class FrmH1280QFA_変更
    Inherits System.Windows.Forms.Form

    Friend WithEvents ChkT101 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM103 As System.Windows.Forms.Label
    Friend WithEvents lblM102 As System.Windows.Forms.Label
    Friend WithEvents lblM101 As System.Windows.Forms.Label
    Friend WithEvents TxtC104 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM104 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT104 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM104 As System.Windows.Forms.Label
    Friend WithEvents txtC105 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM105 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT105 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM105 As System.Windows.Forms.Label
    Friend WithEvents txtC106 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM106 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT106 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM106 As System.Windows.Forms.Label
    Friend WithEvents TxtC107 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM107 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT107 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM107 As System.Windows.Forms.Label
    Friend WithEvents TxtC108 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM108 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT108 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM108 As System.Windows.Forms.Label
    Friend WithEvents txtC109 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM109 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT109 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM109 As System.Windows.Forms.Label
    Friend WithEvents txtC110 As NnsTextBox.NnsTextBox
    Friend WithEvents ChkM110 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkT110 As System.Windows.Forms.CheckBox
    Friend WithEvents lblM110 As System.Windows.Forms.Label
End Class
