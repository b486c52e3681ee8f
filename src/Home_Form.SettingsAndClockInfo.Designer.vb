Partial Class Home_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents Color_Change_CheckBox As System.Windows.Forms.CheckBox
    Protected Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Custom_Color_3_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label27 As System.Windows.Forms.Label
    Protected Friend WithEvents Color_Interval As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label28 As System.Windows.Forms.Label
    Protected Friend WithEvents Interval_Label As System.Windows.Forms.Label
    Friend WithEvents Custom_Color_2_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Custom_Color_1_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Manual_Date_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Synchroniz_Manual_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Synchroniz_System_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Synchroniz_Server_RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Manual_Time_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Protected Friend WithEvents Progress_Label As System.Windows.Forms.Label
    Friend WithEvents Read_Parameters_Button As System.Windows.Forms.Button
    Friend WithEvents Date_Time_Panel As System.Windows.Forms.Panel
    Friend WithEvents Alarm1_Label As System.Windows.Forms.Label
    Friend WithEvents DaylightSaving_Backward_Date_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Alarm_1_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DaylightSaving_Backward_Date_Label As System.Windows.Forms.Label
    Friend WithEvents Alarm2_Label As System.Windows.Forms.Label
    Friend WithEvents DaylightSaving_Forward_Date_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Alarm_2_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DaylightSaving_Forward_Date_Label As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Daylight_Saving_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Time_Format_ComboBox As System.Windows.Forms.ComboBox
    Protected Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Protected Friend WithEvents Time_Date_Interval_Minutes_Label As System.Windows.Forms.Label
    Friend WithEvents Date_Format_ComboBox As System.Windows.Forms.ComboBox
    Protected Friend WithEvents Show_What_Interval_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Protected Friend WithEvents Time_Date_Interval_Label As System.Windows.Forms.Label
    Friend WithEvents Show_What_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Alarm_1_On_Off_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Alarm_2_On_Off_CheckBox As System.Windows.Forms.CheckBox
    Protected Friend WithEvents Led_Color_Label As System.Windows.Forms.Label
    Friend WithEvents Color_Selected_ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Read_Settings_Button As System.Windows.Forms.Button
    Friend WithEvents Write_Settings_Button As System.Windows.Forms.Button
    Friend WithEvents About_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Com_Check_Timer As System.Windows.Forms.Timer
    Friend WithEvents cbbCOMPorts As System.Windows.Forms.ComboBox
    Friend WithEvents Temp_Button As System.Windows.Forms.Button
    Protected Friend WithEvents Clock_Connected_Label As System.Windows.Forms.Label

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Protected Friend WithEvents Firmware_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Version_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Model_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Firmware_Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents Model_Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents Version_Label2 As System.Windows.Forms.Label
    Protected Friend WithEvents MODEL_REQUIREMENT As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label4 As System.Windows.Forms.Label
    Protected Friend WithEvents VERSION_REQUIREMENT As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
