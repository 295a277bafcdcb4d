' Shows the UTC system time, read through the Windows GetSystemTime call, on a label at each timer
' tick in a topmost form, with a message-box readout and a seconds adjustment. Closing the form
' saves the application settings.
Imports System.Globalization

Public Class form1
    Public Declare Function GetSystemTime Lib "Kernel32.dll" (ByRef lpSystemTime As SYSTEMTIME) As UInteger

    ''' <summary>
    ''' Field order and 16-bit widths follow the Windows SYSTEMTIME layout that GetSystemTime writes
    ''' into.
    ''' </summary>
    Public Structure SYSTEMTIME
        Public wYear As UInt16
        Public wMonth As UInt16
        Public wDayOfWeek As UInt16
        Public wDay As UInt16
        Public wHour As UInt16
        Public wMinute As UInt16
        Public wSecond As UInt16
        Public wMilliseconds As UInt16
    End Structure

    ''' <summary>
    ''' The tick handler fills and shows this field; the locals named st in Load and GetTime
    ''' shadow it.
    ''' </summary>
    Private st As SYSTEMTIME

    Private Sub form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        System.Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("En", True)
        Me.Icon = Main.Icon
        Me.TopMost = True

        Me.Width = 300
        Me.Height = 650

        Dim st As SYSTEMTIME
        st = New SYSTEMTIME()
        GetSystemTime(st)

    End Sub

    Private Sub form1_FormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' Persists My.Settings changes made during the session.
        My.Settings.Save()
    End Sub

    Sub GetTime()
        Dim st As SYSTEMTIME
        st = New SYSTEMTIME()
        GetSystemTime(st)
        ' The parts aren't zero-padded, so 9:05 shows as 9:5.
        MessageBox.Show("Current Time: " + st.wHour.ToString + ":" + st.wMinute.ToString)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        GetSystemTime(st)
        ' Also unpadded, so 14:03:07 shows as 14:3:7.
        systime.Text = st.wHour.ToString + ":" & st.wMinute.ToString + ":" & st.wSecond.ToString

    End Sub

    ''' <summary>
    ''' Adding 60 before Mod keeps the dividend non-negative, since VB's Mod keeps the dividend's
    ''' sign.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim stSystem As SYSTEMTIME
        stSystem = New SYSTEMTIME()
        GetSystemTime(stSystem)
        ' adjSec spans -30 to 30. The sum wraps into 0 to 59, e.g. 50 + 30 gives 20 and 10 - 30
        ' gives 40.
        stSystem.wSecond = CUShort((stSystem.wSecond + adjSec.Value + 60) Mod 60)

    End Sub
End Class
