''' <summary>
''' Checks the picto panel against a fresh kernel, since xUnit builds a new instance for each test.
''' The constructor attaches every panel event to a handler that appends its name, plus the index
''' where one is passed, to log, so each test compares the exact ordered sequence. The substitute
''' field lets the UseRaisedIcon handler overwrite the panel's ByRef index. Tests cover item counts,
''' event order from list picks, the raised-icon lock, both colour rows and the owner-drawn icon
''' list.
''' </summary>
Public Class PictoPanelTests
    Private ReadOnly log As New List(Of String)
    Private ReadOnly kernel As New LMHypKernelWrp11.CLMKernel()
    Private ReadOnly panel As New UCButLibPicto()
    ''' <summary>
    ''' Nothing leaves the raised index alone; a value is written back into the ByRef argument.
    ''' </summary>
    Private substitute As Integer?

    Public Sub New()
        panel.SetKernel(kernel)
        AddHandler panel.SettingChanged, Sub() log.Add("SettingChanged")
        AddHandler panel.IconChanged, Sub(idx As Integer) log.Add("IconChanged " & idx)
        AddHandler panel.UseRaisedIcon, Sub(ByRef idx As Integer)
                                            log.Add("UseRaisedIcon " & idx)
                                            If substitute.HasValue Then idx = substitute.Value
                                        End Sub
        AddHandler panel.Setting1Changed, Sub() log.Add("Setting1Changed")
        AddHandler panel.Setting2Changed, Sub() log.Add("Setting2Changed")
        AddHandler panel.BeginPalette1Changed, Sub() log.Add("BeginPalette1Changed")
        AddHandler panel.BeginPalette2Changed, Sub() log.Add("BeginPalette2Changed")
        AddHandler panel.EndPalette1Changed, Sub() log.Add("EndPalette1Changed")
        AddHandler panel.EndPalette2Changed, Sub() log.Add("EndPalette2Changed")
    End Sub

    <Fact>
    Public Sub OpensWithItemsPreviewsAndRowsListThePalette()
        Assert.Equal(18, panel.cboIcon.Items.Count)
        Assert.Equal(18, panel.ImageListPicto.Images.Count)
        Assert.Equal(3, panel.cboEffect.Items.Count)
        Assert.Equal(kernel.Palette.Keys.ToArray(), Names(panel.UcLibColorCombo1))
        Assert.Equal(kernel.Palette.Keys.ToArray(), Names(panel.UcLibColorCombo2))
        ' Filling the lists and the colour rows through SetKernel must raise no event.
        Assert.Empty(log)
    End Sub

    <Fact>
    Public Sub IconRaisesSettingChangedThenIconChangedAndEffectSettingChanged()
        panel.cboIcon.SelectedIndex = 4
        panel.cboEffect.SelectedIndex = 1
        ' An icon pick raises SettingChanged and then IconChanged with its index; an effect pick
        ' raises only SettingChanged.
        Assert.Equal({"SettingChanged", "IconChanged 4", "SettingChanged"}, log)
    End Sub

    <Theory>
    <InlineData(Nothing, New String() {"UseRaisedIcon 2"})>
    <InlineData(7, New String() {"UseRaisedIcon 2", "SettingChanged", "IconChanged 7"})>
    Public Sub UseRaisedSelectsTheHandlersIndexAndLocksTheIconList(ByVal substituted As Integer?, ByVal expected As String())
        panel.cboIcon.SelectedIndex = 2
        log.Clear()
        substitute = substituted
        panel.chkUseRaised.Checked = True
        Assert.Equal(expected, log)
        ' With 7, the handler rewrites idx from 2 to 7, and selecting 7 adds SettingChanged and
        ' IconChanged 7; with Nothing, If falls back to 2 and nothing follows.
        Assert.Equal(If(substituted, 2), panel.cboIcon.SelectedIndex)
        Assert.False(panel.cboIcon.Enabled)
        Assert.False(panel.Label40.Enabled)

        log.Clear()
        ' Unchecking raises no event but re-enables the list and its label.
        panel.chkUseRaised.Checked = False
        Assert.Empty(log)
        Assert.True(panel.cboIcon.Enabled)
        Assert.True(panel.Label40.Enabled)
    End Sub

    <Fact>
    Public Sub ColourRowsAreHandedOnByNumber()
        AssertHandsOn(panel.UcLibColorCombo1, panel.UcLibColorCombo2, log)
    End Sub

    <Theory>
    <InlineData(3, True, False, KnownColor.WindowText)>
    <InlineData(3, True, True, KnownColor.HighlightText)>
    <InlineData(3, False, False, KnownColor.Silver)>
    <InlineData(-1, True, False, KnownColor.Window)>
    Public Sub IconListDrawsTextBesidePreviewInStateColour(ByVal index As Integer, ByVal enabled As Boolean, ByVal focused As Boolean, ByVal text As KnownColor)
        ' A red image at slot 3 makes pixel (10, 10) show whether the selected item's preview is
        ' drawn.
        Dim red As New Bitmap(16, 16)
        Graphics.FromImage(red).Clear(Color.Red)
        panel.ImageListPicto.Images(3) = red
        panel.cboIcon.SelectedIndex = index
        panel.Enabled = enabled
        Dim host As New Form
        host.Controls.Add(panel)
        ' Focus only takes on a shown form, and only the focused case expects HighlightText.
        If focused Then
            host.Show()
            panel.cboIcon.Focus()
        End If
        Dim bmp As New Bitmap(panel.cboIcon.Width, panel.cboIcon.Height)
        panel.cboIcon.DrawToBitmap(bmp, New Rectangle(Point.Empty, bmp.Size))
        host.Dispose()

        Assert.Equal(index = 3, bmp.GetPixel(10, 10).ToArgb() = Color.Red.ToArgb())
        Dim pixels As New List(Of Integer)
        ' Scans from x = 30 to 25 pixels short of the right edge, 3 pixels in from top and bottom,
        ' where the text colour is sought.
        For x = 30 To bmp.Width - 25
            For y = 3 To bmp.Height - 3
                pixels.Add(bmp.GetPixel(x, y).ToArgb())
            Next
        Next
        ' Expected colours: WindowText when enabled, HighlightText when focused, Silver when
        ' disabled, and Window when nothing is selected.
        Assert.Contains(Color.FromKnownColor(text).ToArgb(), pixels)
        ' Grey replaces the text colour, and index -1 leaves the background alone.
        If Not enabled OrElse index = -1 Then Assert.All(pixels, Sub(p) Assert.True(Color.FromArgb(p).R >= Color.FromKnownColor(text).R))
    End Sub
End Class
