Imports System.Threading
Imports System.Web
Imports oziTarget

''' <summary>
''' Live tracking through Main's TrackingTimer and BWSendData handlers, with Main set as a
''' valid tracking subscription leaves it (ext2), the host stand-in's fix, and the tracking stand-in
''' on 127.0.0.1.
''' </summary>
Public Class TrackingTests

    Private ReadOnly m As Main = Global.oziTarget.My.MyProject.Forms.Main
    Private ReadOnly s As Global.oziTarget.My.MySettings = Global.oziTarget.My.MySettings.Default

    ' One TrackingTimer tick, then the worker's outcome on T_light.
    Private Sub Tick()
        UI.Raise(m.TrackingTimer, "OnTick", EventArgs.Empty)
        Dim until As Date = Now.AddSeconds(10)
        While m.T_light.BackColor = Color.Orange And Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub SendsThePositionEveryULrateTicksOnlyWhileULdataIsOn()
        Dim url As String = s.OTL_url
        Main.ext2 = True
        Main.OTL_Id = "12"
        Main.OTL_Key = "a b&c"
        Main.resumeMM()
        OziDotNet.oziStandInInput("fix 51.5 -0.25 300 20 90")
        Try
            Using server As New TrackingServer.TrackingServer(18765)
                s.OTL_url = server.Url
                s.ULrate = 2
                s.ULdata = False
                Tick()
                Tick()
                Assert.Empty(server.Received)
                Assert.Equal(Color.Gainsboro, m.T_light.BackColor)

                s.ULdata = True
                Tick()
                Assert.Empty(server.Received)
                Tick()
                Assert.Equal(Color.LimeGreen, m.T_light.BackColor)
                Dim got = HttpUtility.ParseQueryString(server.Received.Single)
                Assert.Equal({"P0012", "a b&c", "1", "51.5", "-0.25", "300", "20", "90"},
                             {got("id"), got("key"), got("session"), got("lat"), got("lon"), got("alt"), got("speed"), got("track")})
                Assert.InRange(Date.Parse(got("time")), Now.AddMinutes(-1), Now)
            End Using
            ' The server is gone: the send fails and T_light says so.
            Tick()
            Tick()
            Assert.Equal(Color.Red, m.T_light.BackColor)
        Finally
            Main.pauseMM()
            Main.ext2 = False
            s.ULdata = False
            s.ULrate = 1
            s.OTL_url = url
        End Try
    End Sub
End Class
