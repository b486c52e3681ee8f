' Starts the application through its generated My.MyApplication and checks that its main form is
' the home form, with the expected title, tab order and placement of controls. It then checks that
' closing that form ends Run and disposes the form. An Application.Idle handler reads the form
' once the message loop is running and then closes it.
Imports System.Windows.Forms
Imports Microsoft.VisualBasic.ApplicationServices
Imports Xunit

' The forms under test share one UI thread's state, so the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub Start_OpensHomeFormAndEndsWhenItCloses()
        ' The True argument allows a non-public constructor.
        Dim app = CType(Activator.CreateInstance(GetType(IxneRel.Home_Form).Assembly.GetType("IxneRel.My.MyApplication"), True), WindowsFormsApplicationBase)
        Dim shown As Form = Nothing
        Dim tabs As String() = Nothing
        Dim logInOutputTab, portsOnForm As Boolean
        Dim onIdle As EventHandler =
            Sub(s, e)
                ' Idle fires repeatedly, and this guard makes the handler act only once, after the
                ' first form is open.
                If shown IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                shown = Application.OpenForms(0)
                Dim home = TryCast(shown, IxneRel.Home_Form)
                If home IsNot Nothing Then
                    ' Values are copied out before Close, because the form is disposed afterward.
                    tabs = home.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray()
                    logInOutputTab = home.Output_Tab.Controls.Contains(home.Log_Listview)
                    portsOnForm = home.Controls.Contains(home.cbbCOMPorts)
                End If
                ' Closing the main form ends the message loop, so Run returns.
                shown.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            app.Run(New String() {})
        Finally
            ' Removing the handler keeps it from firing in later tests on this thread.
            RemoveHandler Application.Idle, onIdle
        End Try

        Assert.IsType(Of IxneRel.Home_Form)(shown)
        Assert.Equal("Model One V1.003 Utility", shown.Text)
        Assert.Equal(New String() {"Synchronize", "Time/Date", "Led/Tube", "Advanced", "About", "Manual", "Output"}, tabs)
        Assert.True(logInOutputTab)
        Assert.True(portsOnForm)
        ' A form shown modelessly is disposed when it closes.
        Assert.True(shown.IsDisposed)
    End Sub

End Class
