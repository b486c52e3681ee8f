' Checks that each tick of the home form's port timer refills the COM-port combo box to match
' SerialPort.GetPortNames, and that it keeps the user's selection when a port is added. AddPort
' starts a socat process and waits for its link to appear. RemovePort kills that process and
' deletes the link. Tick raises the timer's Tick directly between these steps, so every check runs
' on the test thread without a message loop. Each test cleans up its socat processes in Finally.
Imports System.Diagnostics
Imports System.IO
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading
Imports Xunit

Public Class ComPortTests

    Private Const Link As String = "/dev/ttyUSB8"

    ' Raises Com_Check_Timer's Tick as the timer itself does.
    Private Shared Sub Tick(form As IxneRel.Home_Form)
        ' OnTick is protected, so it is reached through reflection, and its handlers run
        ' synchronously before Invoke returns.
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Com_Check_Timer, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function ListedPorts(form As IxneRel.Home_Form) As String()
        Return form.cbbCOMPorts.Items.Cast(Of String)().ToArray()
    End Function

    ' A socat pty link stands in for the clock's serial device.
    Private Shared Function AddPort(Optional path As String = Link) As Process
        ' socat opens two linked ptys and exposes the first one under path, where GetPortNames can
        ' list it.
        Dim socat = Process.Start("socat", "pty,raw,echo=0,link=" & path & " pty,raw,echo=0")
        Dim waited = 0
        ' socat creates the link asynchronously, so this polls every 50 ms for up to 5000 ms.
        While Not File.Exists(path) AndAlso waited < 5000
            Thread.Sleep(50)
            waited += 50
        End While
        ' If the link never appeared, the test fails here rather than at a later, less clear
        ' assertion.
        Assert.True(File.Exists(path))
        Return socat
    End Function

    Private Shared Sub RemovePort(socat As Process, Optional path As String = Link)
        ' An exited process means the port was already removed, which lets Finally call this again
        ' after the test body removed it.
        If socat.HasExited Then Return
        socat.Kill()
        socat.WaitForExit()
        ' The link is deleted so that File.Exists and GetPortNames stop reporting it once socat is
        ' gone.
        File.Delete(path)
    End Sub

    <Fact>
    Public Sub Tick_ListsSystemPorts_AndFollowsAnAddedAndRemovedPort()
        Dim socat = AddPort()
        Try
            Using form As New IxneRel.Home_Form()
                Tick(form)
                Assert.Contains(Link, ListedPorts(form))
                ' The comparison is order-sensitive, so the combo box must hold exactly the
                ' system's names in the same order.
                Assert.Equal(SerialPort.GetPortNames(), ListedPorts(form))

                RemovePort(socat)
                Tick(form)
                Assert.DoesNotContain(Link, ListedPorts(form))
                Assert.Equal(SerialPort.GetPortNames(), ListedPorts(form))

                socat = AddPort()
                Tick(form)
                Assert.Contains(Link, ListedPorts(form))
            End Using
        Finally
            ' socat holds whichever process was started last, and it may already have exited.
            RemovePort(socat)
        End Try
    End Sub

    ' One port swapped for another between two ticks leaves the count as it was; a port plugged in
    ' beside the chosen one must not drop the user's choice.
    <Fact>
    Public Sub Tick_FollowsASwappedPort_AndKeepsTheChosenPort()
        Const Other As String = "/dev/ttyUSB7"
        Dim socat = AddPort()
        Dim otherSocat As Process = Nothing
        Try
            Using form As New IxneRel.Home_Form()
                Tick(form)
                RemovePort(socat)
                otherSocat = AddPort(Other)
                Tick(form)
                ' The count stayed the same, so only a comparison by name can reveal that the old
                ' link is gone.
                Assert.DoesNotContain(Link, ListedPorts(form))
                Assert.Equal(SerialPort.GetPortNames(), ListedPorts(form))

                form.cbbCOMPorts.SelectedItem = Other
                socat = AddPort()
                Tick(form)
                Assert.Contains(Link, ListedPorts(form))
                ' The port added beside the chosen one must not reset SelectedItem.
                Assert.Equal(Other, form.cbbCOMPorts.SelectedItem)
            End Using
        Finally
            RemovePort(socat)
            ' otherSocat stays Nothing if AddPort(Other) failed before it returned.
            If otherSocat IsNot Nothing Then RemovePort(otherSocat, Other)
        End Try
    End Sub

End Class
