Public Class StartTests
    Public Sub New()
        ' xUnit creates a new instance for each test, so every test starts from the shipped files.
        ResetCfg()
    End Sub

    <Fact>
    Public Sub FormShowsTheValuesOfConfigIni()
        SetConfigLine(1, "1280")
        SetConfigLine(2, "1024")
        SetConfigLine(3, "D:\emu\mame\")
        SetConfigLine(14, "18")
        Dim f As ultraconfig = StartForm()
        Assert.Equal("1280", f.Wbox.Text)
        Assert.Equal("1024", f.Hbox.Text)
        Assert.True(f.RB4.Checked)
        Assert.Equal("D:\emu\mame\", f.TextBox1.Text)
        Assert.Equal("18", f.TextBox8.Text)
        f.Close()
    End Sub
End Class
