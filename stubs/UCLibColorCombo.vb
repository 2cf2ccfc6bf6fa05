' Stand-in for the kernel assembly (LMWebCreatorKernelRes11): a colour row that lists the kernel's
' palette, with a transparency box and a button that edits the selected palette colour.
Namespace LMWebCreatorKernelRes11
    Public Class UCLibColorCombo
        Inherits UserControl

        Public Event SettingChanged()
        Public Event BeginPaletteChanged()
        Public Event EndPaletteChanged()

        Private ReadOnly lblText As New Label With {.AutoSize = True, .Top = 4}
        Private WithEvents cboColor As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 120}
        Private WithEvents chkTrans As New CheckBox With {.Width = 18}
        Private WithEvents btnPalette As New Button With {.Width = 24, .Height = 22, .Text = "..."}
        Private m_kernel As LMHypKernelWrp11.CLMKernel
        Private m_filling As Boolean
        Private m_hideTrans As Boolean
        Private m_noPalette As Boolean

        Public Property Couleur As String

        Public Sub New()
            Controls.AddRange(New Control() {lblText, cboColor, chkTrans, btnPalette})
            ComboOffsetX = 0
        End Sub

        Public Property LabelOffsetX As Integer
            Get
                Return lblText.Left
            End Get
            Set(ByVal value As Integer)
                lblText.Left = value
            End Set
        End Property

        Public Property ComboOffsetX As Integer
            Get
                Return cboColor.Left
            End Get
            Set(ByVal value As Integer)
                cboColor.Left = value
                chkTrans.Left = cboColor.Right + 4
                btnPalette.Left = chkTrans.Right + 2
            End Set
        End Property

        Public Property CheckBoxTrans As Boolean
            Get
                Return chkTrans.Checked
            End Get
            Set(ByVal value As Boolean)
                chkTrans.Checked = value
            End Set
        End Property

        Public Property HideTrans As Boolean
            Get
                Return m_hideTrans
            End Get
            Set(ByVal value As Boolean)
                m_hideTrans = value
                chkTrans.Visible = Not value
            End Set
        End Property

        Public Property NoPalette As Boolean
            Get
                Return m_noPalette
            End Get
            Set(ByVal value As Boolean)
                m_noPalette = value
                btnPalette.Visible = Not value
            End Set
        End Property

        Public Sub Init(ByVal kernel As LMHypKernelWrp11.CLMKernel)
            m_kernel = kernel
            m_filling = True
            cboColor.Items.Clear()
            cboColor.Items.AddRange(kernel.Palette.Keys.ToArray())
            cboColor.SelectedItem = Couleur
            m_filling = False
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            lblText.Text = Text
            MyBase.OnTextChanged(e)
        End Sub

        Private Sub cboColor_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cboColor.SelectedIndexChanged
            If m_filling Then Exit Sub
            Couleur = CStr(cboColor.SelectedItem)
            RaiseEvent SettingChanged()
        End Sub

        Private Sub chkTrans_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTrans.CheckedChanged
            RaiseEvent SettingChanged()
        End Sub

        Private Sub btnPalette_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPalette.Click
            If m_kernel Is Nothing OrElse Not m_kernel.Palette.ContainsKey(Couleur) Then Exit Sub
            RaiseEvent BeginPaletteChanged()
            Using dlg As New ColorDialog With {.Color = m_kernel.Palette(Couleur)}
                If dlg.ShowDialog(Me) = DialogResult.OK Then m_kernel.Palette(Couleur) = dlg.Color
            End Using
            RaiseEvent EndPaletteChanged()
        End Sub
    End Class
End Namespace
