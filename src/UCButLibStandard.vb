''' <summary>
''' A user control that relays changes from two colour combos and two drop-down lists to its host
''' through its own events. Changes in each colour combo raise separate numbered events, while
''' either drop-down raises the shared SettingChanged. SetKernel hands one kernel object to both
''' colour combos.
''' </summary>
Public Class UCButLibStandard

    Private m_kernel As LMHypKernelWrp9.CLMKernel
    Private m_srcmask As SrcMask
    Public Event SettingChanged()
    Public Event Setting1Changed()
    Public Event Setting2Changed()
    Public Event BeginPalette1Changed()
    Public Event EndPalette1Changed()
    Public Event BeginPalette2Changed()
    Public Event EndPalette2Changed()

    ''' <summary>
    ''' Default primary colour string; the property setter stores any value unchanged, with no
    ''' format check.
    ''' </summary>
    Private m_primaryColor As String = "B4B4B4"

    Public Property PrimaryColor() As String
        Get
            Return m_primaryColor
        End Get
        Set(ByVal value As String)
            m_primaryColor = value
        End Set
    End Property

    ''' <summary>
    ''' The same kernel reference is kept here and passed to both colour combos, so all three share
    ''' it.
    ''' </summary>
    Public Sub SetKernel(ByVal kernel As LMHypKernelWrp9.CLMKernel)
        m_kernel = kernel
        UcLibColorCombo1.Init(kernel)
        UcLibColorCombo2.Init(kernel)
    End Sub

    ''' <summary>
    ''' Combo 1 always maps to the events ending in 1 and combo 2 to those ending in 2, so the host
    ''' can tell which combo changed.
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
    ''' <summary>
    ''' Both this list and cboEffect raise the same event, so the host cannot tell which one
    ''' changed.
    ''' </summary>
    Private Sub cboColoration_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboColoration.SelectedIndexChanged
        RaiseEvent SettingChanged()
    End Sub

    ''' <summary>
    ''' Only the reference is stored; nothing else happens here.
    ''' </summary>
    Public Sub SetPreviewData(ByVal srcmask As SrcMask)
        m_srcmask = srcmask
    End Sub

    Private Sub cboEffect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEffect.SelectedIndexChanged
        RaiseEvent SettingChanged()
    End Sub
End Class
