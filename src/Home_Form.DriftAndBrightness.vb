' Declares the labels and the total-difference box of the Data group's drift readings, and the
' Led/Tube tab's day and night brightness boxes with their labels, trigger labels, "Dim at Night"
' label and colour-interval "Minutes" label. All are Protected Friend WithEvents fields. This part
' holds no logic and assigns no values.
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Threading

Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Protected Friend widens access beyond Friend: these fields are reachable from the same
    ''' assembly and also from any class derived from this form.
    ''' </summary>
    Protected Friend WithEvents Label11 As System.Windows.Forms.Label
    Protected Friend WithEvents Totaal_Verschil_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Label12 As System.Windows.Forms.Label
    Protected Friend WithEvents Label13 As System.Windows.Forms.Label
    Protected Friend WithEvents Label14 As System.Windows.Forms.Label
    Protected Friend WithEvents Start_Night_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Tube_Brightness_Night_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Tube_Brightness_Night_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Led_Brightness_Night_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led_Brightness_Night_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Start_Day_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Tube_Brightness_Day_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Tube_Brightness_Day_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Led_Brightness_Day_Textbox As System.Windows.Forms.TextBox
    Protected Friend WithEvents Led_Brightness_Day_Label As System.Windows.Forms.Label
    Protected Friend WithEvents Label24 As System.Windows.Forms.Label
    Protected Friend WithEvents Interval_Minutes_Label As System.Windows.Forms.Label

End Class
