Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents lstbLG As System.Windows.Forms.ListBox
    Friend WithEvents p1lg As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents p2lg As System.Windows.Forms.Panel
    Friend WithEvents lbllg3 As System.Windows.Forms.Label
    Friend WithEvents CBSelModLG As System.Windows.Forms.ComboBox
    Friend WithEvents btnLGSearch As System.Windows.Forms.Button
    Friend WithEvents lbllg2 As System.Windows.Forms.Label
    Friend WithEvents lbllg1 As System.Windows.Forms.Label
    Friend WithEvents TBKeywordLG As System.Windows.Forms.TextBox
    Friend WithEvents CBProblemLG As System.Windows.Forms.ComboBox
    Friend WithEvents PBLG As System.Windows.Forms.PictureBox
    Friend WithEvents btn1LG As System.Windows.Forms.Button
    Friend WithEvents btn2lg As System.Windows.Forms.Button
    Friend WithEvents btn3lg As System.Windows.Forms.Button
    Friend WithEvents btn4lg As System.Windows.Forms.Button
    Friend WithEvents btn5lg As System.Windows.Forms.Button
    Friend WithEvents btn6lg As System.Windows.Forms.Button
    Friend WithEvents btn7lg As System.Windows.Forms.Button
    Friend WithEvents btn8lg As System.Windows.Forms.Button
    Friend WithEvents btnalllg As System.Windows.Forms.Button
    Friend WithEvents btnFSLG As System.Windows.Forms.Button
    Friend WithEvents BtnIOLG As System.Windows.Forms.Button
    Friend WithEvents LGPanel As System.Windows.Forms.Panel
    'Samsung
    Friend WithEvents p0 As System.Windows.Forms.Panel
    Friend WithEvents lstbSamsung As System.Windows.Forms.ListBox
    Friend WithEvents p2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents p1 As System.Windows.Forms.Panel
    Friend WithEvents Lblsam3 As System.Windows.Forms.Label
    Friend WithEvents CBSelModSam As System.Windows.Forms.ComboBox
    Friend WithEvents btnsamsearch As System.Windows.Forms.Button
    Friend WithEvents lblsam2 As System.Windows.Forms.Label
    Friend WithEvents lblsam1 As System.Windows.Forms.Label
    Friend WithEvents TBKeywordSam As System.Windows.Forms.TextBox
    Friend WithEvents CBProblemSam As System.Windows.Forms.ComboBox
    Friend WithEvents PBSam As System.Windows.Forms.PictureBox
    Friend WithEvents btnd As System.Windows.Forms.Button
    Friend WithEvents btne As System.Windows.Forms.Button
    Friend WithEvents btnsamC As System.Windows.Forms.Button
    Friend WithEvents btnsamZ As System.Windows.Forms.Button
    Friend WithEvents btnSamJ As System.Windows.Forms.Button
    Friend WithEvents BtnsamP As System.Windows.Forms.Button
    Friend WithEvents BtnSamB As System.Windows.Forms.Button
    Friend WithEvents btnsamall As System.Windows.Forms.Button
End Class
