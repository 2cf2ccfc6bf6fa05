''' <summary>
''' Checks the standard panel against a fresh kernel, with every event appending its name to log so
''' tests compare exact ordered sequences. It expects three items in each list, both colour rows
''' listing the palette keys, no event on opening, one SettingChanged per coloration or effect pick,
''' and each row mapped to its numbered events.
''' </summary>
Public Class StandardPanelTests
    Private ReadOnly log As New List(Of String)
    Private ReadOnly kernel As New LMHypKernelWrp11.CLMKernel()
    Private ReadOnly panel As New UCButLibStandard()

    Public Sub New()
        panel.SetKernel(kernel)
        AddHandler panel.SettingChanged, Sub() log.Add("SettingChanged")
        AddHandler panel.Setting1Changed, Sub() log.Add("Setting1Changed")
        AddHandler panel.Setting2Changed, Sub() log.Add("Setting2Changed")
        AddHandler panel.BeginPalette1Changed, Sub() log.Add("BeginPalette1Changed")
        AddHandler panel.BeginPalette2Changed, Sub() log.Add("BeginPalette2Changed")
        AddHandler panel.EndPalette1Changed, Sub() log.Add("EndPalette1Changed")
        AddHandler panel.EndPalette2Changed, Sub() log.Add("EndPalette2Changed")
    End Sub

    <Fact>
    Public Sub OpensWithItemsAndRowsListThePalette()
        Assert.Equal(3, panel.cboColoration.Items.Count)
        Assert.Equal(3, panel.cboEffect.Items.Count)
        Assert.Equal(kernel.Palette.Keys.ToArray(), Names(panel.UcLibColorCombo1))
        Assert.Equal(kernel.Palette.Keys.ToArray(), Names(panel.UcLibColorCombo2))
        Assert.Empty(log)
    End Sub

    <Fact>
    Public Sub ColorationAndEffectRaiseSettingChanged()
        panel.cboColoration.SelectedIndex = 1
        panel.cboEffect.SelectedIndex = 2
        Assert.Equal({"SettingChanged", "SettingChanged"}, log)
    End Sub

    <Fact>
    Public Sub ColourRowsAreHandedOnByNumber()
        AssertHandsOn(panel.UcLibColorCombo1, panel.UcLibColorCombo2, log)
    End Sub
End Class
