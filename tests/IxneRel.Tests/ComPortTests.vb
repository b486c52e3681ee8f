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
        GetType(System.Windows.Forms.Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.Com_Check_Timer, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Function ListedPorts(form As IxneRel.Home_Form) As String()
        Return form.cbbCOMPorts.Items.Cast(Of String)().ToArray()
    End Function

    ' A socat pty link stands in for the clock's serial device.
    Private Shared Function AddPort() As Process
        Dim socat = Process.Start("socat", "pty,raw,echo=0,link=" & Link & " pty,raw,echo=0")
        Dim waited = 0
        While Not File.Exists(Link) AndAlso waited < 5000
            Thread.Sleep(50)
            waited += 50
        End While
        Assert.True(File.Exists(Link))
        Return socat
    End Function

    Private Shared Sub RemovePort(socat As Process)
        socat.Kill()
        socat.WaitForExit()
        File.Delete(Link)
    End Sub

    <Fact>
    Public Sub Tick_ListsSystemPorts_AndFollowsAnAddedAndRemovedPort()
        Dim socat = AddPort()
        Try
            Using form As New IxneRel.Home_Form()
                Tick(form)
                Assert.Contains(Link, ListedPorts(form))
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
            If Not socat.HasExited Then RemovePort(socat)
        End Try
    End Sub

    <Fact>
    Public Sub Tick_WithTheSameNumberOfPorts_LeavesTheList()
        Using form As New IxneRel.Home_Form()
            Tick(form)
            form.cbbCOMPorts.Items.Clear()
            form.cbbCOMPorts.Items.Add("kept")
            Tick(form)
            Assert.Equal(New String() {"kept"}, ListedPorts(form))
        End Using
    End Sub

End Class
