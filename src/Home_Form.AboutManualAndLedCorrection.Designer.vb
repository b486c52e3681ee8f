Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    Protected Friend WithEvents FIRMWARE_REQUIREMENT As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Website_Link As System.Windows.Forms.LinkLabel
    Protected Friend WithEvents Label7 As System.Windows.Forms.Label
    Protected Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Mail_Link As System.Windows.Forms.LinkLabel
    Protected Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Protected Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Write_Settings_Button2 As System.Windows.Forms.Button
    Friend WithEvents Manual_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Manual_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Firmware_Button As System.Windows.Forms.Button
    Protected Friend WithEvents Label8 As System.Windows.Forms.Label
    Protected Friend WithEvents Label31 As System.Windows.Forms.Label
    Protected Friend WithEvents Label29 As System.Windows.Forms.Label
    Protected Friend WithEvents Label25 As System.Windows.Forms.Label
    Protected Friend WithEvents Label23 As System.Windows.Forms.Label
    Protected Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Advanced_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Advanced_GroupBox As System.Windows.Forms.GroupBox
    Protected Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Led5_Cor_B_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Led5_Cor_G_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led5_Cor_R_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Led4_Cor_B_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Led4_Cor_G_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led4_Cor_R_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Led3_Cor_B_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Led3_Cor_G_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led3_Cor_R_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Led2_Cor_B_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Led2_Cor_G_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led2_Cor_R_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label33 As System.Windows.Forms.Label
    Protected Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Led1_Cor_B_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Led1_Cor_G_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led1_Cor_R_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label35 As System.Windows.Forms.Label
    Protected Friend WithEvents Label43 As System.Windows.Forms.Label
    Protected Friend WithEvents Label42 As System.Windows.Forms.Label
    Protected Friend WithEvents Label41 As System.Windows.Forms.Label
    Protected Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Led6_Cor_B_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Led6_Cor_G_TextBox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led6_Cor_R_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Write_Settings_Button3 As System.Windows.Forms.Button
    Friend WithEvents Programmer_Filepath_Textbox As System.Windows.Forms.TextBox

End Class
