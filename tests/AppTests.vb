''' <summary>
''' Checks the resource logos by reflection, then runs the real application and closes its main form
''' from a timer to check the logo grid and the settings save.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub EachStationLogoIsABitmap()
        ' Generated resource properties are Shared Friend members, hence Static Or NonPublic; the
        ' Bitmap filter skips other resource types.
        Dim logos = GetType(Form1).Assembly.GetType("My.Resources.Resources").GetProperties(BindingFlags.Static Or BindingFlags.NonPublic).
            Where(Function(p) p.PropertyType Is GetType(Bitmap)).ToList()
        Assert.Equal(21, logos.Count)
        For Each logo In logos
            Assert.IsType(Of Bitmap)(logo.GetValue(Nothing))
        Next
    End Sub

    <Fact>
    Public Sub RunShowsTheLogosAndSavesTheSettingsWhenTheMainFormCloses()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim main As Form1 = Nothing
        Dim logos = 0
        Dim closer As New Timer With {.Interval = 500, .Enabled = True}
        ' The Tick handler runs on the UI loop once Run has started, and Stop makes it fire only
        ' once.
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    main = My.Application.OpenForms.OfType(Of Form1)().Single()
                                    logos = main.FlowLayoutPanel1.Controls.OfType(Of PictureBox)().Count(Function(p) TypeOf p.Image Is Bitmap)
                                    main.Close()
                                End Sub
        ' Blocks until the main form closes, so the asserts below see the timer's results.
        My.Application.Run(New String() {})
        Assert.Equal(21, logos)
        Assert.True(main.IsDisposed)
        Assert.True(saved)
    End Sub
End Class
