Partial Class MainForm

    Friend WithEvents btn_sony As System.Windows.Forms.Button
    Friend WithEvents btn_sam As System.Windows.Forms.Button
    Friend WithEvents Btn_LG As System.Windows.Forms.Button
    Friend WithEvents btn_Mot As System.Windows.Forms.Button
    Friend WithEvents btn_iphone As System.Windows.Forms.Button
    Friend WithEvents btn_RIM As System.Windows.Forms.Button
    Friend WithEvents btn_china As System.Windows.Forms.Button
    Friend WithEvents btn_ppc As System.Windows.Forms.Button
    Friend WithEvents btn_user As System.Windows.Forms.Button
    Friend WithEvents pbSidePanel As System.Windows.Forms.PictureBox
    Friend WithEvents lblnokiafilter As System.Windows.Forms.Label
    Friend WithEvents btn_nokia As System.Windows.Forms.Button
    Friend WithEvents lblsonyfilter As System.Windows.Forms.Label
    Friend WithEvents lblsamfilter As System.Windows.Forms.Label
    Friend WithEvents lbllgfilter As System.Windows.Forms.Label
    Friend WithEvents lblmotFilter As System.Windows.Forms.Label
    Friend WithEvents PBorder As System.Windows.Forms.Panel
    Friend WithEvents lblFS As System.Windows.Forms.Label
    Friend WithEvents closebtn As System.Windows.Forms.Button
    Friend WithEvents FadingIN As System.Windows.Forms.Timer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ChinaPanel As System.Windows.Forms.Panel

    'Motorola panel
    Friend WithEvents pmot3 As System.Windows.Forms.Panel
    Friend WithEvents lstbMot As System.Windows.Forms.ListBox
    Friend WithEvents PBMot As System.Windows.Forms.PictureBox
    Friend WithEvents btnlmot As System.Windows.Forms.Button
    Friend WithEvents btnVmot As System.Windows.Forms.Button
    Friend WithEvents btnWMot As System.Windows.Forms.Button
    Friend WithEvents BtnCMod As System.Windows.Forms.Button
    Friend WithEvents btnEmot As System.Windows.Forms.Button
    Friend WithEvents btnAmot As System.Windows.Forms.Button
    Friend WithEvents btnallmot As System.Windows.Forms.Button
    Friend WithEvents btnFSmot As System.Windows.Forms.Button
    Friend WithEvents btnOIMOT As System.Windows.Forms.Button
    Friend WithEvents btnIMot As System.Windows.Forms.Button
    Friend WithEvents pmot2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents pmot1 As System.Windows.Forms.Panel
    Friend WithEvents lblmot3 As System.Windows.Forms.Label
    Friend WithEvents CBSelModMot As System.Windows.Forms.ComboBox
    Friend WithEvents btnMotSearch As System.Windows.Forms.Button
    Friend WithEvents lblmot2 As System.Windows.Forms.Label
    Friend WithEvents lblmot1 As System.Windows.Forms.Label
    Friend WithEvents TBKeywordMot As System.Windows.Forms.TextBox
    Friend WithEvents CBProblemMot As System.Windows.Forms.ComboBox
    Friend WithEvents MotorolaPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
End Class
