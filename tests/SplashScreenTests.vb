' The window as the program creates it, with the shipped App.config and the dongle stand-in
' built beside it.
Public Class SplashScreenTests

    <Fact>
    Public Sub ShownWindowHasTheCustomersTitleAndPicture()
        Using form As New SplashScreen
            form.Show()
            Assert.Equal("Fabricam Serial Number", form.Text)
            Assert.Same(CType(form.Controls("PictureBoxFABRICAM"), PictureBox).Image, form.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub GetSerialNumberShowsThePluggedDonglesNumber()
        Environment.SetEnvironmentVariable("DONGLE_SERNR", "SN-4711")
        Using form As New SplashScreen
            form.Show()
            CType(form.Controls("BtnSerialNumber"), Button).PerformClick()
            Assert.Equal("SN-4711", form.Controls("TxtSerialNumber").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutDongleTheWarningOpensAndTheTextStays()
        Environment.SetEnvironmentVariable("DONGLE_SERNR", Nothing)
        ' A Windows Forms timer ticks on the UI thread, so it still fires while the click below
        ' waits on a window that the click opened.
        Using form As New SplashScreen, timer As New Timer With {.Interval = 300}
            form.Show()
            form.Controls("TxtSerialNumber").Text = "SN-1"
            Dim warning As Form = Nothing
            ' Every 300 ms, any open form other than the splash screen is taken as the warning and
            ' closed, so the click can return.
            AddHandler timer.Tick, Sub()
                                       For Each open As Form In Application.OpenForms
                                           If open IsNot form Then warning = open
                                       Next
                                       If warning IsNot Nothing Then warning.Close()
                                   End Sub
            timer.Start()
            CType(form.Controls("BtnSerialNumber"), Button).PerformClick()
            Assert.NotNull(warning)
            ' The earlier text must survive the failed read.
            Assert.Equal("SN-1", form.Controls("TxtSerialNumber").Text)
        End Using
    End Sub

End Class
