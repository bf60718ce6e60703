Public Class BoardTests

    <Fact>
    Public Sub ReadDeviceIdShowsThePartAndChoosesIt()
        Ui.Run(Sub()
                   Dim Window As Form1 = OnSerial()
                   Window.Device_ID.PerformClick()
                   Assert.Equal("Read Part ID Successfully", Window.StatusBarLabel.Text)
                   Assert.Equal("67305253", Window.PartID.Text)
                   Assert.Equal("2.12", Window.Loader_ID.Text)
                   Assert.Equal("LPC2148", Window.Device.Text)
                   Assert.False(Window.Device.Enabled)
               End Sub)
    End Sub

End Class
