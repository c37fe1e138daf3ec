' A user control that bundles two color combos, an owner-drawn icon picker, an effect picker and a
' raised-icon checkbox, and re-raises their changes as its own events for a host. SetKernel passes
' one kernel to both combos' Init. Each combo's setting, palette-begin and palette-end events come
' back out with a 1 or 2 suffix. The checkbox lets the host rewrite the icon index through a ByRef
' event, then locks the icon picker.
Imports LMHypKernelWrp9
Imports System.Drawing

Public Class UCButLibPicto

    Private m_kernel As CLMKernel
    Private m_srcmask As SrcMask


    ''' <summary>
    ''' ByRef lets a handler replace the index; chkUseRaised_CheckedChanged writes the returned
    ''' value back into cboIcon.
    ''' </summary>
    Public Event UseRaisedIcon(ByRef idx As Integer)
    Public Event IconChanged(ByVal idx As Integer)

    Public Event SettingChanged()
    Public Event Setting1Changed()
    Public Event Setting2Changed()

    Public Event BeginPalette1Changed()
    Public Event EndPalette1Changed()
    Public Event BeginPalette2Changed()
    Public Event EndPalette2Changed()

    ''' <summary>
    ''' Hex digits with no leading '#'.
    ''' </summary>
    Private m_primaryColor As String = "B4B4B4"

    Public Property PrimaryColor() As String
        Get
            Return Me.m_primaryColor
        End Get
        Set(ByVal Value As String)
            Me.m_primaryColor = Value
        End Set
    End Property

    Public Sub SetKernel(ByVal kernel As CLMKernel)
        Me.m_kernel = kernel

        Me.UcLibColorCombo1.Init(kernel)
        Me.UcLibColorCombo2.Init(kernel)
    End Sub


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
        Me.m_srcmask = srcmask
    End Sub

    ''' <summary>
    ''' Each row shows a 22x22 picture at offset (2,2) and text 30 px right and 7 px down. The
    ''' picture comes from ImageListPicto at the same index, so list items and images must stay in
    ''' the same order.
    ''' </summary>
    Private Sub cboIcon_DrawItem(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cboIcon.DrawItem

        Dim g As Graphics = e.Graphics
        Dim text_brush As System.Drawing.SolidBrush


        e.DrawBackground()


        ' Do not draw the no-selection entry.
        If e.Index = -1 Then Return

        ' Get the brush to use for drawing.
        If (e.State And DrawItemState.Selected) > 0 Then
            text_brush = SystemBrushes.HighlightText
        Else
            text_brush = SystemBrushes.WindowText
        End If

        If Me.Enabled = False Then
            ' A disabled control draws its text in silver whatever the selection state.
            text_brush = New SolidBrush(System.Drawing.Color.Silver)
        End If

        ' Draw the text.
        g.DrawString(Me.cboIcon.Items(e.Index), Me.cboIcon.Font, text_brush, e.Bounds.X + 30, e.Bounds.Y + 7)
        ' Only the silver brush is created here, so only it is disposed; the SystemBrushes are
        ' shared and must not be disposed.
        If Me.Enabled = False Then text_brush.Dispose()

        ' Draw the picture.
        Try
            ' If the image list has fewer images than items, the error is swallowed and the row
            ' keeps only its text.
            g.DrawImage(Me.ImageListPicto.Images.Item(e.Index), e.Bounds.X + 2, e.Bounds.Y + 2, 22, 22)

        Catch
        End Try

    End Sub

  

    Private Sub cboEffect_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEffect.SelectedIndexChanged
        RaiseEvent SettingChanged()
    End Sub

    

    Private Sub cboIcon_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboIcon.SelectedIndexChanged

        RaiseEvent SettingChanged()
        RaiseEvent IconChanged(Me.cboIcon.SelectedIndex)
    End Sub

 

    ''' <summary>
    ''' Example: icon 3 is selected and a handler sets idx to 5; cboIcon moves to 5, which fires
    ''' SettingChanged and IconChanged, then it is disabled. Unchecking re-enables it but keeps the
    ''' index.
    ''' </summary>
    Private Sub chkUseRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseRaised.CheckedChanged
        If Me.chkUseRaised.Checked = True Then
            Dim idx As Integer = Me.cboIcon.SelectedIndex
            RaiseEvent UseRaisedIcon(idx)
            Me.cboIcon.SelectedIndex = idx
            Me.cboIcon.Enabled = False
            Me.Label40.Enabled = False
        Else
            Me.cboIcon.Enabled = True
            Me.Label40.Enabled = True
        End If
    End Sub
End Class
