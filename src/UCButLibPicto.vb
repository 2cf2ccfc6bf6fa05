' A user control for choosing a pictogram icon from an owner-drawn combo box, an effect and two
' colour settings, which passes changes from its child controls on to its host as events.
' SetKernel hands the host's kernel to both colour combos. Ticking the raised-icon box lets the
' host pick the icon index through a ByRef event argument, then locks the icon list until it is
' unticked.
Imports LMWebCreatorKernelRes11

Public Class UCButLibPicto


#Region "Attributes"

    Private m_kernel As LMHypKernelWrp11.CLMKernel
    Private m_srcmask As SrcMask

#End Region

#Region "Events"

    ''' <summary>
    ''' Declared ByRef so a handler can replace the index; chkUseRaised_CheckedChanged selects
    ''' whatever value comes back.
    ''' </summary>
    Event UseRaisedIcon(ByRef idx As Integer)
    Event IconChanged(ByVal idx As Integer)
    Event SettingChanged()
    Event Setting1Changed()
    Event Setting2Changed()
    Event BeginPalette1Changed()
    Event BeginPalette2Changed()
    Event EndPalette1Changed()
    Event EndPalette2Changed()

#End Region

#Region "Propriétés"

    Private m_primaryColor As String = "B4B4B4"

    Public Property PrimaryColor() As String
        Get
            Return m_primaryColor
        End Get
        Set(ByVal value As String)
            m_primaryColor = value
        End Set
    End Property

#End Region

#Region "Methods"

    ''' <summary>
    ''' Both colour combos are initialised with the same kernel instance.
    ''' </summary>
    Sub SetKernel(ByVal kernel As LMHypKernelWrp11.CLMKernel)
        m_kernel = kernel

        UcLibColorCombo1.Init(kernel)
        UcLibColorCombo2.Init(kernel)
    End Sub

    ''' <summary>
    ''' Events from the first combo are re-raised with a 1 in the name and those from the second
    ''' with a 2, so the host can tell the two combos apart.
    ''' </summary>
    Private Sub UcLibColorCombo1_SettingChanged() Handles UcLibColorCombo1.SettingChanged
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

    Public Sub SetPreviewData(ByVal srcmask As SrcMask)
        m_srcmask = srcmask
    End Sub

    Private Sub cboIcon_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cboIcon.DrawItem
        Dim g As Graphics = e.Graphics
        e.DrawBackground()

        ' An index of -1 means there is no item to draw, so only the background is painted.
        If e.Index = -1 Then Exit Sub

        Dim brush As SolidBrush

        If (e.State And DrawItemState.Selected) <> 0 Then
            brush = SystemBrushes.HighlightText
        Else
            brush = SystemBrushes.WindowText

        End If

        If Me.Enabled = False Then
            brush = New SolidBrush(Color.FromArgb(255, 192, 192, 192))
        End If

        ' The text starts 30 pixels in, leaving room for the 22x22 icon drawn 2 pixels from the
        ' left edge.
        g.DrawString(CStr(cboIcon.Items(e.Index)), cboIcon.Font, brush, e.Bounds.X + 30, e.Bounds.Y + 7)
        If Me.Enabled = False Then brush.Dispose()

        Try
            ' Images are matched to items by index; the empty Catch lets an item with no matching
            ' image show as text only.
            g.DrawImage(ImageListPicto.Images(e.Index), e.Bounds.X + 2, e.Bounds.Y + 2, 22, 22)

        Catch
        End Try

    End Sub

    Private Sub cboEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEffect.SelectedIndexChanged
        RaiseEvent SettingChanged()
    End Sub

    ''' <summary>
    ''' SettingChanged is raised before IconChanged, so handlers see the general change first.
    ''' </summary>
    Private Sub cboIcon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIcon.SelectedIndexChanged
        RaiseEvent SettingChanged()
        RaiseEvent IconChanged(Me.cboIcon.SelectedIndex)
    End Sub

    Private Sub chkUseRaised_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseRaised.CheckedChanged
        If Me.chkUseRaised.Checked Then
            Dim idx As Integer = Me.cboIcon.SelectedIndex

            RaiseEvent UseRaisedIcon(idx)
            ' If the host changed idx, this selection raises SelectedIndexChanged and its events
            ' again before the list is disabled.
            Me.cboIcon.SelectedIndex = idx
            Me.cboIcon.Enabled = False
            Me.Label40.Enabled = False
        Else
            Me.cboIcon.Enabled = True
            Me.Label40.Enabled = True
        End If
    End Sub

#End Region


End Class
