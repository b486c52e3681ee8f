' Declares the main window's controls, one serial port and the private fields that hold received
' text and clock time, sync and drift values. All of these live at form level and are shared by
' the form's methods. The SerialPort object is created by its field initializer, so it exists as
' soon as the form is constructed. Its DataReceived, ErrorReceived and PinChanged events are
' raised on a thread-pool thread rather than the UI thread, so any handler attached to it must
' marshal back, for example through Invoke, before touching these controls. Dispose then runs the
' disposal chain when the form closes. This part also holds the port list's timer handler and the
' log list's Listview_NoFlicker type.
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared Friend WithEvents. Friend gives any code in the assembly access to
    ''' it, and WithEvents lets methods attach through Handles clauses. Assigning a new object to
    ''' one of these fields detaches the old object's Handles bindings and attaches the new one's.
    ''' Assigning Nothing silently drops the bindings.
    ''' </summary>
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Data_TX_RX_Textbox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The log list uses the nested Listview_NoFlicker type rather than the stock ListView. Code
    ''' that builds or replaces this control must create that type, or the field assignment will not
    ''' compile.
    ''' </summary>
    Friend WithEvents Log_Listview As Home_Form.Listview_NoFlicker
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop. Its
    ''' handler may update controls directly, but a slow handler freezes the window, and ticks
    ''' cannot overlap while one is still running.
    ''' </summary>
    Friend WithEvents Minutes_Events_Timer As System.Windows.Forms.Timer
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    ''' <summary>
    ''' With a BackgroundWorker, DoWork runs on a thread-pool thread and must not touch controls.
    ''' ProgressChanged and RunWorkerCompleted come back on the UI thread when RunWorkerAsync was
    ''' called from it. Calling RunWorkerAsync again while IsBusy is True throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents E_Mail_Backgroundworker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Status_Listview_SubMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Status_Listview_SubMenu_Item_Smooth_Aan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Smooth_Uit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Request_Status As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Toggle_LS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Opdr_Buffer_Listview_SubMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Opdr_Buffer_Listview_SubMenu_Clear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Status_Listview_SubMenu_Item_Chart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Log_Listview_Submenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Program_Button As System.Windows.Forms.Button
    Friend WithEvents Read_Clock_Time_Button As System.Windows.Forms.Button
    Friend WithEvents Read_Offset_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' This second worker follows the same threading rules as E_Mail_Backgroundworker. Each worker
    ''' has its own IsBusy state, so the two can run at the same time.
    ''' </summary>
    Friend WithEvents BackgroundWorker_2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Clocky_Sec_Passed_Since_Last_Sync_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents PPM_Correction_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Diff_Sec_Day_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Aging_Offset_Textbox As System.Windows.Forms.TextBox
    Friend WithEvents Write_Offset_Button As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Synchronize_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Time_Date_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Output_Tab As System.Windows.Forms.TabPage
    Friend WithEvents Led_Tube_Tab As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Night_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Day_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Level_Day_Night_CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Change_Custom_Color_2_Button As System.Windows.Forms.Button
    Friend WithEvents Change_Custom_Color_1_Button As System.Windows.Forms.Button
    Friend WithEvents Change_Custom_Color_3_Button As System.Windows.Forms.Button
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Firmware_File_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Upload_Firmware_Button As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label

    'Object variables
    Private WithEvents SerialPort As System.IO.Ports.SerialPort = New System.IO.Ports.SerialPort()
    ''' <summary>
    ''' The two String fields start as Nothing, not as an empty string. VB's = operator treats
    ''' Nothing and "" as equal, but calling .Length or another member on Nothing throws
    ''' NullReferenceException. Code that reads them before the first assignment must allow for
    ''' that.
    ''' </summary>
    Dim Data_Ontvangen As String
    Dim Data_Ontvangen_Voorgaand As String
    ''' <summary>
    ''' This flag is False until set. A reader that checks it before any data has been stored sees
    ''' False.
    ''' </summary>
    Dim Data_Time_Date_Ontvangen As Boolean
    ''' <summary>
    ''' Both Date fields hold Date.MinValue until assigned. Subtracting one Date from another yields
    ''' a TimeSpan. For example, 10:00:00 subtracted from 10:01:30 gives TotalSeconds of 90 but a
    ''' Seconds component of 30, so code must pick the right property.
    ''' </summary>
    Dim Clocky_DateTime As Date
    Dim Clocky_LastSync As Date
    ''' <summary>
    ''' The TimeSpan fields start at TimeSpan.Zero and keep their sign. An earlier time minus a
    ''' later one is negative, so a caller that wants only the size of a gap must use Duration().
    ''' </summary>
    Dim Time_Diff_Clocky_LastSync_Now As TimeSpan
    Dim Time_Diff_Google_System As TimeSpan
    Dim Time_Diff_Google_Clocky As TimeSpan
    ''' <summary>
    ''' Decimal stores base-10 fractions such as 0.1 exactly, where Double would not. CDec and
    ''' Decimal.Parse read text with the current culture's decimal separator, so "1.5" and "1,5"
    ''' parse differently depending on regional settings.
    ''' </summary>
    Dim Clocky_PPM_Difference As Decimal
    ''' <summary>
    ''' An Integer holds -2,147,483,648 to 2,147,483,647 and defaults to 0. Assigning a Decimal to
    ''' it with CInt uses banker's rounding, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim Clocky_Aging_Offset As Integer
    ''' <summary>
    ''' A Byte holds only 0 to 255. With VB's default integer overflow checking, adding 1 to 255
    ''' throws OverflowException instead of wrapping to 0. Storing a count larger than 255 fails the
    ''' same way.
    ''' </summary>
    Dim Aantal_Serial_Poort As Byte

    ''' <summary>
    ''' VB runs field initializers, including the one that creates the SerialPort, after the base
    ''' Form constructor and before this body. The port object therefore already exists when
    ''' InitializeComponent runs. Anything placed before InitializeComponent here would see every
    ''' control field still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Form disposal run even if disposing the component container
        ' throws. Without it, the window handle and child controls could be left undisposed.
        Try
            ' disposing is False only when called from the finalizer. In that case other managed
            ' objects may already be finalized and must not be touched, so the container is
            ' disposed only on an explicit Dispose. The Nothing check covers a form whose
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form.Dispose destroys the window handle. It also disposes every control
            ' still in the form's Controls collection, so the child controls are released here
            ' rather than one by one.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the port list current: when the number or the names of the system's serial ports
    ''' differ from the list, the count is stored and cbbCOMPorts is refilled with their names. The
    ''' chosen port stays chosen while it is still there.
    ''' </summary>
    Private Sub Com_Check_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Com_Check_Timer.Tick
        Dim Poorten As String() = System.IO.Ports.SerialPort.GetPortNames()
        If Poorten.Length <> Aantal_Serial_Poort OrElse Not Poorten.SequenceEqual(cbbCOMPorts.Items.Cast(Of String)()) Then
            Dim Gekozen As Object = cbbCOMPorts.SelectedItem
            Aantal_Serial_Poort = Poorten.Length
            cbbCOMPorts.Items.Clear()
            cbbCOMPorts.Items.AddRange(Poorten)
            cbbCOMPorts.SelectedItem = Gekozen
        End If
    End Sub

    ''' <summary>
    ''' A ListView that paints through a back buffer, so the log list does not flicker as rows are
    ''' added.
    ''' </summary>
    Public Class Listview_NoFlicker
        Inherits System.Windows.Forms.ListView

        Public Sub New()
            Me.DoubleBuffered = True
        End Sub
    End Class

End Class
