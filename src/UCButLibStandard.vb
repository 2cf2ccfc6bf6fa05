''' <summary>
''' Relays changes from two embedded colour combos and two drop-down lists to the hosting form as
''' this control's own events, and hands the kernel to both combos. Each combo event is raised again
''' under a name ending in 1 or 2, so the host can tell which combo fired. A selection change in
''' either list raises the single SettingChanged event. The kernel and preview mask passed in are
''' kept in fields.
''' </summary>
Public Class UCButLibStandard

    Public Event SettingChanged()
    Public Event Setting1Changed()
    Public Event Setting2Changed()
    Public Event BeginPalette1Changed()
    Public Event BeginPalette2Changed()
    Public Event EndPalette1Changed()
    Public Event EndPalette2Changed()

    Private m_primaryColor As String = "B4B4B4" ' par defaut : gris



    ''' <summary>
    ''' Keeps the kernel, then initialises both combos with that same instance.
    ''' </summary>
    Public Sub SetKernel(ByVal kernel As LMHypKernelWrp11.CLMKernel)
        m_kernel = kernel
        UcLibColorCombo1.Init(kernel)
        UcLibColorCombo2.Init(kernel)
    End Sub

    Public Property PrimaryColor() As String
        Get
            Return m_primaryColor
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no format or null check.
            m_primaryColor = value
        End Set
    End Property


    ''''''''''''''
    'Evenements   :
    'UC Color 1
    Private Sub UcLibColorCombo1_SettingChanged() Handles UcLibColorCombo1.SettingChanged
        ' Combo 1 maps only to the events numbered 1 and combo 2 to those numbered 2, so swapping
        ' handlers would misroute the host's reaction.
        RaiseEvent Setting1Changed()
    End Sub
    Private Sub UcLibColorCombo2_SettingChanged() Handles UcLibColorCombo2.SettingChanged
        RaiseEvent Setting2Changed()
    End Sub

    Private Sub UcLibColorCombo1_BeginPaletteChanged() Handles UcLibColorCombo1.BeginPaletteChanged
        RaiseEvent BeginPalette1Changed()
    End Sub
    Private Sub UcLibColorCombo2_BeginPaletteChanged() Handles UcLibColorCombo2.BeginPaletteChanged
        RaiseEvent BeginPalette2Changed()
    End Sub

    Private Sub UcLibColorCombo1_EndPaletteChanged() Handles UcLibColorCombo1.EndPaletteChanged
        RaiseEvent EndPalette1Changed()
    End Sub
    Private Sub UcLibColorCombo2_EndPaletteChanged() Handles UcLibColorCombo2.EndPaletteChanged
        RaiseEvent EndPalette2Changed()
    End Sub

    Private Sub cboColoration_SelectedIndexChanged(ByVal sender As Object,
                                                   ByVal e As System.EventArgs) _
     Handles cboColoration.SelectedIndexChanged
        ' This list and cboEffect raise the same unnumbered event, so the host cannot tell from
        ' the event alone which list changed.
        RaiseEvent SettingChanged()

    End Sub

    Private m_srcmask As LMWebCreatorKernelRes11.SrcMask
    Private m_kernel As LMHypKernelWrp11.CLMKernel


    Public Sub SetPreviewData(ByVal srcmask As LMWebCreatorKernelRes11.SrcMask)

        m_srcmask = srcmask
    End Sub
    Private Sub cboEffect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEffect.SelectedIndexChanged
        RaiseEvent SettingChanged()
    End Sub
End Class
