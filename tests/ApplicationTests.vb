''' <summary>
''' Starts the application through its own startup path and checks that the main form lists 30
''' items, each with an image under its key, and that settings save on exit.
''' </summary>
Public Class ApplicationTests

    <Fact>
    Public Sub RunOpensTheMainWindowWithTheImagesAndSavesSettingsOnClose()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        Dim shown As Form1 = Nothing
        ' Run blocks until its forms close, so this timer, ticking inside that message loop,
        ' captures the form and then closes them all.
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub(sender, e)
                timer.Stop()
                shown = System.Windows.Forms.Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                For Each form In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form)().ToList()
                    form.Close()
                Next
            End Sub
        timer.Start()
        My.Application.Run(New String() {})
        Assert.NotNull(shown)
        Assert.Equal(30, shown.ListView1.Items.Count)
        Assert.Equal(30, shown.ImageList1.Images.Count)
        Assert.All(shown.ListView1.Items.Cast(Of System.Windows.Forms.ListViewItem)(), Sub(item) Assert.True(shown.ImageList1.Images.ContainsKey(item.ImageKey), item.Text))
        Assert.True(saved)
    End Sub
End Class
